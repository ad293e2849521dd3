Partial Friend Class frmQAuto
    Inherits InsurancePro.frmLegacyACORDForm

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub
    Friend WithEvents datLoad As New InsurancePro.IPDataControls.IPDataSet
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            DisposeShapeContainer(Me.ShapeContainer1)
        End If
        If Disposing Then
            If Not (components Is Nothing) Then components.Dispose()
            If PrintForm1 IsNot Nothing Then PrintForm1.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Protected Sub DisposeShapeContainer(ByVal AShapeContainer As PowerPacks.ShapeContainer)
        If AShapeContainer IsNot Nothing Then
            If Not AShapeContainer.IsDisposed Then
                If AShapeContainer.Shapes IsNot Nothing Then
                    Dim MyList As New List(Of PowerPacks.Shape)
                    For Each I As PowerPacks.Shape In AShapeContainer.Shapes
                        MyList.Add(I)
                    Next
                    AShapeContainer.Shapes.Clear()
                    AShapeContainer.Shapes.Dispose()
                    For Each I As PowerPacks.Shape In MyList
                        I.Dispose()
                    Next
                End If
                AShapeContainer.Dispose()
            End If
        End If
    End Sub
    Public WithEvents _TextBox_112 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_111 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_110 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_109 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_96 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_107 As System.Windows.Forms.TextBox
    Public WithEvents _Check_0 As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_106 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_108 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_105 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_104 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_103 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_102 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_101 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_100 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_99 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_98 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_97 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_95 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_94 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_93 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_45 As System.Windows.Forms.TextBox
    Public WithEvents chkLogo As System.Windows.Forms.CheckBox
    Public WithEvents _TextBox_0 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_6 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_8 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_9 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_10 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_11 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_12 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_13 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_14 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_15 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_16 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_17 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_18 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_19 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_20 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_21 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_22 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_23 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_24 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_25 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_26 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_27 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_28 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_29 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_30 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_31 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_32 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_33 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_34 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_35 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_36 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_37 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_38 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_39 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_40 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_41 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_42 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_43 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_44 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_46 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_47 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_48 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_49 As System.Windows.Forms.TextBox
    Public WithEvents _TextBox_50 As System.Windows.Forms.TextBox
End Class
