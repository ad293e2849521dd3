''' <summary>
''' Shows each policy record sent by a Bridge in a grid and recolours its progress cell as the
''' bridge reports updates. Loading the form binds the grid to the bridge's sending data, subscribes
''' to updates, and only then starts sending. Clicking a row's link cell opens an http or https
''' address or shows the status text in a panel that fills the form, and clicking the save cell asks
''' the bridge to save that record's output.
''' </summary>
Public Class frmBridgeProgress

    ''' <summary>
    ''' Far off-screen point where the status panel is parked while hidden.
    ''' </summary>
    Private HideLocation As New Point(5000, 5000)
    Private ShowLocation As New Point(0, 0)

    Private _Bridge As Bridge
    Public Property Bridge() As Bridge
        Get
            Return _Bridge
        End Get
        Set(ByVal value As Bridge)
            _Bridge = value
        End Set
    End Property

    Public Sub New(ByVal b As Bridge)
        InitializeComponent()
        _Bridge = b
    End Sub

    Private Sub frmBridgeProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dgvBridgeProgress.AutoGenerateColumns = False
        dgvBridgeProgress.DataSource = _Bridge.SendingData

        ' Subscribing before Send ensures no progress report is missed.
        AddHandler _Bridge.DataUpdated, AddressOf DataUpdated

        Me._Bridge.Send()

    End Sub

    Private Sub DataUpdated(sender As Object, e As Bridge.DataUpdatedArgs)

        Dim row As DataGridViewRow = Nothing
        For Each r As DataGridViewRow In dgvBridgeProgress.Rows
            ' Rows are matched by policy record ID, and an update for a record not in the grid is
            ' ignored.
            If r.Cells("PolicyRecordID").Value = e.data("RecordID") Then
                row = r
                Exit For
            End If
        Next
        If row Is Nothing Then Exit Sub

        ' The progress arrives as a name and is parsed to the enum; Complete and Failed turn the
        ' text green or firebrick and offer Save, while Working stays gray without it.
        Select Case CType(System.Enum.Parse(GetType(Bridge.BridgeProgress), e.data("Progress")), Bridge.BridgeProgress)
            Case Bridge.BridgeProgress.Complete
                row.Cells("Progress").Style.ForeColor = Color.Green
                row.Cells("SaveOutputToFile").Value = "Save"

            Case Bridge.BridgeProgress.Failed
                row.Cells("Progress").Style.ForeColor = Color.Firebrick
                row.Cells("SaveOutputToFile").Value = "Save"

            Case Bridge.BridgeProgress.Working
                row.Cells("Progress").Style.ForeColor = Color.Gray

            Case Else
                row.Cells("Progress").Style.ForeColor = Color.Gray
                row.Cells("SaveOutputToFile").Value = "Save"

        End Select

    End Sub

    Private Sub dgvBridgeProgress_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBridgeProgress.CellContentClick
        ' Header clicks give negative indices and are ignored.
        If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Exit Sub
        Select Case dgvBridgeProgress.Columns(e.ColumnIndex).Name
            Case "URLLink"
                ' Only a link cell reading "Click here", in any case, may open a browser, and only
                ' for an absolute http or https address; anything else is shown as text.
                If dgvBridgeProgress.Rows(e.RowIndex).Cells("URLLink").Value.ToString.ToUpper = "CLICK HERE" Then
                    Dim link As Uri = Nothing
                    If Uri.TryCreate(Convert.ToString(dgvBridgeProgress.Rows(e.RowIndex).Cells("StatusInfo").Value), UriKind.Absolute, link) AndAlso
                        (link.Scheme = Uri.UriSchemeHttp OrElse link.Scheme = Uri.UriSchemeHttps) Then
                        Process.Start(link.AbsoluteUri)
                    Else
                        ShowStatusPanel(dgvBridgeProgress.Rows(e.RowIndex).Cells("StatusInfo").Value)
                    End If
                Else
                    ShowStatusPanel(dgvBridgeProgress.Rows(e.RowIndex).Cells("StatusInfo").Value)
                End If
            Case "SaveOutputToFile"
                _Bridge.SaveOutput(dgvBridgeProgress.Rows(e.RowIndex).Cells("PolicyRecordID").Value)
        End Select
    End Sub

    Private Sub btnDoneStatusView_Click(sender As System.Object, e As System.EventArgs) Handles btnDoneStatusView.Click
        HideStatusPanel()
    End Sub

    Private Sub ShowStatusPanel(ByVal txt As String)
        pnlStatus.Visible = True
        pnlStatus.Location = ShowLocation
        pnlStatus.Dock = DockStyle.Fill
        ' Lone line feeds become CR LF so the text box shows the line breaks.
        txtStatus.Text = txt.Replace(vbLf, vbCrLf)
    End Sub

    Private Sub HideStatusPanel()
        ' Undocking first lets the new Location take effect.
        pnlStatus.Dock = DockStyle.None
        pnlStatus.Visible = False
        pnlStatus.Location = HideLocation
        txtStatus.Text = String.Empty
    End Sub

End Class
