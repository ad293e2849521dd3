''' <summary>
''' Lets the user confirm or change the number of one check, loaded by its ID, and then print it.
''' The constructor builds the Check object from the ID, the load handler shows its number, and
''' leaving the number box checks and saves any change. Printing hides the form, hands the form
''' itself to the Check's Print method, refreshes the check register when that form exists, and then
''' closes. The signature option stays ticked only while login is enforced, because the signature
''' image is loaded for the current login's record.
''' </summary>
Public Class frmCheckPreferences
    Dim m_PrtAgencyNameAddress As Boolean
    ''' <summary>
    ''' Set in the constructor and then read by the load, leave and print handlers, so each of them
    ''' relies on New having run first.
    ''' </summary>
    Private PrtCheck As Check = Nothing
    Public checkID As Integer
    Property PrtLandscape() As Boolean
        Get
            Return m_PrtLandscape
        End Get
        Set(Value As Boolean)
            m_PrtLandscape = Value
        End Set
    End Property
    Private m_PrtLandscape As Boolean
    Property PrtOptStyle() As Short
        Get
            Return m_PrtOptStyle
        End Get
        Set(Value As Short)
            m_PrtOptStyle = Value
        End Set
    End Property
    Private m_PrtOptStyle As Short

    Private Sub lblPrn_Click(sender As Object, e As EventArgs) Handles lblPrn.Click
        Me.Hide()
        PrtCheck.Print(Me)
        If frmChkRegister IsNot Nothing Then
            frmChkRegister.RefreshView()
        End If
        Me.Close()
    End Sub

    Public Sub New(selCheckID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.checkID = selCheckID
        PrtCheck = New Check(checkID)
    End Sub

    Private Sub chkPrtSignature_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrtSignature.CheckedChanged
        If chkPrtSignature.Checked Then
            If Not UserOptions.RequireLogin Then
                ' Unticking fires CheckedChanged again, but Checked is now False, so that second
                ' call does nothing.
                chkPrtSignature.Checked = False
                If MsgBox("Sorry, you must have the login enforced for this feature to work." & vbCrLf & vbCrLf & "Would you like to turn the enforce login feature on now?", vbYesNo + MsgBoxStyle.Critical, "Cannot print signature") = MsgBoxResult.Yes Then
                    frmAgency.Show()
                End If
            Else
                LoadSignature(picSign, currentLogin.RecordID)
            End If
        End If
    End Sub

    Private Sub frmCheckPreferences_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtChkN.Text = PrtCheck.CheckNumber
    End Sub

    Private Sub txtChkN_Leave(sender As Object, e As EventArgs) Handles txtChkN.Leave
        Dim answer As Short
        Dim res As Boolean
        ' Answering No puts the stored number back, so the box and the Check agree again.
        If txtChkN.Text <> PrtCheck.CheckNumber Then
            answer = MsgBox("You have changed the Check Number!" & vbCrLf & "Are you sure you want to make this change?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Change Check #")
            If answer = vbNo Then
                txtChkN.Text = PrtCheck.CheckNumber
            Else
                ' The text "DEBIT" and any non-numeric text skip the duplicate check and the save.
                If txtChkN.Text.ToUpper <> "DEBIT" And IsNumeric(txtChkN.Text) Then
                    res = ValidateCheckNum(CInt(txtChkN.Text), PrtCheck.BankId, PrtCheck.Id)
                    If res = False Then
                        Dim result As DialogResult = MsgBox("The check number on the check has already been used. Get the next available number? ", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Change Check Number")
                        If result = DialogResult.Yes Then
                            ' Accepting replaces the typed number, so the save below stores the
                            ' next free number; declining exits and saves nothing.
                            PrtCheck.CheckNumber = GetNextCheckNum(PrtCheck.BankId).ToString.Trim
                            txtChkN.Text = PrtCheck.CheckNumber
                        Else
                            Exit Sub
                        End If
                    End If
                    PrtCheck.CheckNumber = txtChkN.Text.Trim
                    PrtCheck.Save()
                End If
            End If
        End If
    End Sub

    Private Sub lblCanc_Click(sender As Object, e As EventArgs) Handles lblCanc.Click
        Me.Close()
    End Sub
End Class
