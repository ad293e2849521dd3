''' <summary>
''' Request to add an additional insured, lienholder or loss payee to the insured's policy; Select picks the interest from the client's lienholders.
''' </summary>
Partial Friend Class frmEndLein
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmEndLein_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "Request to Add Additional Insured/Lienholder"

        AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
        AddHandler mnuClose.Click, AddressOf CloseClickHandler
        ' The page is scrolled back to its title before it prints.
        PrintingScrollingControl = Panel1
        PrintingControlToView = lblTitle
        PrintingFocusControl = TextBox(0)
        AddHandler mnuPrint.Click, AddressOf PrintHandler

        ' A new form is filled from the agency and the client record. Otherwise the saved values
        ' are loaded.
        If NewForm Then
            FillEndorsementHeader(TextBox, ClientID)
        Else
            LoadSavedForm()
        End If
    End Sub

    Private Sub cmdSel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSel.Click
        ' frmLien lists the client's lienholders and calls gotLienInfo with the chosen one.
        lienForm = Me
        frmLien.Show()
    End Sub

    ''' <summary>
    ''' Fills the additional interest from the lienholder chosen in frmLien (selLienID).
    ''' </summary>
    Public Sub gotLienInfo()
        Using Reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT lienName, lienAddress, lienPhone, lienFax, loanNum, vehDesc FROM certInfo WITH (NOLOCK) WHERE lienID = @lid", New SqlClient.SqlParameter("@lid", selLienID))
            If Not Reader.Read() Then Exit Sub
            TextBox(15).Text = DataConvert.ToString(Reader("lienName")).Trim
            TextBox(17).Text = DataConvert.ToString(Reader("lienAddress")).Trim
            TextBox(18).Text = DataConvert.ToString(Reader("lienPhone")).Trim
            TextBox(19).Text = DataConvert.ToString(Reader("lienFax")).Trim
            TextBox(16).Text = DataConvert.ToString(Reader("loanNum")).Trim
            TextBox(20).Text = DataConvert.ToString(Reader("vehDesc")).Trim
        End Using
    End Sub

    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
        Dim Index As Short = TextBox.GetIndex(eventSender)
        TextBox(Index).BackColor = System.Drawing.Color.Lime
        LastFocus = Index
        ' All text is selected on entry so that typing replaces a prefilled value.
        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = Len(TextBox(Index).Text)
    End Sub

    Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Leave
        Dim Index As Short = TextBox.GetIndex(eventSender)
        TextBox(Index).BackColor = System.Drawing.Color.White
    End Sub
End Class
