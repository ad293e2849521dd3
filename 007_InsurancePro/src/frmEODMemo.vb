''' <summary>
''' Lets the user edit an end-of-day memo and pick a status, keeping both in public fields that the
''' caller reads after the form closes. The second constructor seeds those fields and the text box.
''' Load fills the status list according to the current login's title. Both buttons copy the memo
''' text back into its field before closing.
''' </summary>
Public Class frmEODMemo
    Public _status As String = String.Empty
    Public _EODMemo As String = String.Empty

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The ByRef arguments are only read, so edits reach the caller through the public fields, not
    ''' these arguments.
    ''' </summary>
    Public Sub New(ByRef memo As String, ByRef status As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        txtEODMemo.Text = memo
        _EODMemo = memo
        _status = status



    End Sub
    Private Sub btnfinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfinish.Click
        _EODMemo = txtEODMemo.Text
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        _EODMemo = txtEODMemo.Text
        Me.Close()
    End Sub

    Private Sub frmEODMemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboStatus.Items.Clear()
        cboStatus.Items.Add("Unverified")
        ' Zone managers get two choices and Accounting gets three; any other title keeps only
        ' "Unverified", with the box disabled.
        Select Case currentlogin.Title
            Case "Zone Manager"
                cboStatus.Items.Add("Verified by ZM")

                cboStatus.Enabled = True
            Case "Accounting"
                cboStatus.Items.Add("Verified by ZM")
                cboStatus.Items.Add("Verified by Accounting")
                cboStatus.Enabled = True
            Case Else
                cboStatus.Enabled = False
        End Select

        ' With no saved status, index 0 is selected, which raises SelectedIndexChanged and sets
        ' _status to "Unverified".
        If _status <> String.Empty Then
            cboStatus.Text = _status

        Else
            cboStatus.SelectedIndex = 0
        End If

    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        _status = cboStatus.SelectedItem.ToString
    End Sub
End Class
