''' <summary>
''' Endorsement request to remove a vehicle from the insured's policy: the vehicle, the reason and the date the change takes effect.
''' </summary>
Partial Friend Class frmEndRemCar
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmEndRemCar_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "Endorsement Request for Removing Vehicle"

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
