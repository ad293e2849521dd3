Imports System.Data.SqlClient
Imports SqlHelper

Public Class frmNewPolicyDialog

#Region "Private objects"

    ''' <summary>
    ''' Stays Nothing with the parameterless constructor, and then the new policy is not prefilled.
    ''' </summary>
    Private m_oPolicyHolder As PolicyHolder = Nothing

#End Region

#Region "Constructors"

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal pHolder As PolicyHolder)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        'this copy is in case a policyholder exists or has been created before policy creation
        m_oPolicyHolder = pHolder
    End Sub

#End Region

#Region "Form Events"

    Private Sub frmNewPolicyDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Avoid focus steal if new form has error message on load
        Me.TopMost = False
        Me.BringToFront()
    End Sub

    Private Sub frmNewPolicyDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'fill policy type combo
        Dim dr As SqlDataReader
        Dim strSQL As String

        ' The combo is a DropDownList, so the OK handler can only read one of these filtered
        ' types.
        strSQL = "SELECT policyType FROM policyTypes WITH (nolock) " & _
            "WHERE NOT policyType IS NULL AND policyType <> '' AND NOT policyType LIKE '<add A New Type>' ORDER BY policyType"

        dr = ExecuteReader(Setup.ServerConfig.ConnectionString, _
            CommandType.Text, strSQL)
        While dr.Read()
            cboPolicyType.Items.Add(dr("policyType").ToString())
        End While
        dr.Close()
        ' If the query returns no policy types, this throws because index 0 does not exist.
        cboPolicyType.SelectedIndex = 0

    End Sub


#End Region

#Region "Control Events"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim oPolicyHolder As PolicyHolder
        Dim oPolicyHolderPersistence As ObjectSqlDbPersistence

        'create the policyholder object
        oPolicyHolder = New PolicyHolder(-1, cboPolicyType.Text)
        oPolicyHolderPersistence = New ObjectSqlDbPersistence(oPolicyHolder, CurrentIPSystem())
        oPolicyHolderPersistence.LoadObject()
        ' The copy runs after LoadObject, so the existing holder's details are applied on top of
        ' the loaded object.
        If m_oPolicyHolder IsNot Nothing Then
            'populate it by default if we have one
            oPolicyHolder.DuplicateFrom(m_oPolicyHolder)
        End If

        'open the policy screen
        Me.Hide()
        WriteAlfAudit("frmNewPolicy", "btnOkClick", "Added new policy of type " & cboPolicyType.Text)
        OpenPolicyScreen(True, -1, oPolicyHolder)
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmNewPolicyDialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' KeyPreview is on, so F1 reaches this handler even while the combo box has focus.
            e.Handled = True
            OpenHelpByScreenContext(Me.Name)
        End If
    End Sub

#End Region

End Class
