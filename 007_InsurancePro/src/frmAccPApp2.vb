' Fills one of two certificate slots with a lienholder's name, loan number and address from the
' certInfo table. The select buttons record the slot in selCert and open frmLien with lienForm set
' to this form. gotLienInfo then reads the row for selLienID and uses selCert to choose which text
' boxes to write. Load sets up location, size, menus, the connection and printing, and the Enter
' handler moves the focus highlight using LastFocus.
Option Strict Off
Option Explicit On

Imports ACORD
Imports PRISATRO.Insurance.AU
Imports Microsoft.Reporting.WinForms
Imports PdfSharp.Drawing

Partial Friend Class frmAccPApp2
	Inherits InsurancePro.frmLegacyACORDForm

    Friend WithEvents Panel1 As System.Windows.Forms.Panel

	''' <summary>
	''' Slot the next lien pick fills: 1 writes boxes 84, 86 and 88, and any other value writes 85,
	''' 87 and 89.
	''' </summary>
	Private selCert As Short
	Private Sub cmdSel1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSel1.Click
		' Show is not modal, so selCert is set on the next line before the user can pick a lien.
		lienForm = Me
		frmLien.Show()
		selCert = 1
	End Sub

	Private Sub cmdSel2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSel2.Click
		lienForm = Me
		frmLien.Show()
		selCert = 2
	End Sub

	Private Sub frmAccPApp2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        Me.Size = New System.Drawing.Size(800, 650)
        AddHandler Me.mnuSaveAs.Click, New EventHandler(AddressOf Me.SaveAsHandler)
        AddHandler Me.mnuClose.Click, New EventHandler(AddressOf Me.CloseClickHandler)

        ClosingForm = False
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

		' Tells the shared printing code which control to show, which box to focus and which panel
		' to scroll.
		PrintingControlToView = ctlLine(1)
		PrintingFocusControl = TextBox(1)
        PrintingScrollingControl = Panel1
        AddHandler Me.mnuPrint.Click, AddressOf Me.PrintHandler
    End Sub

    Public Sub mnuP1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuP1.Click
        MultiPageForm.ShowNextPage()
    End Sub

    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
        Dim Index As Short = TextBox.GetIndex(eventSender)
        ' Keeps LastFocus at 1 or above so the previous box can be indexed when focus first
        ' arrives.
        If LastFocus <= 0 Then LastFocus = 1
        ' The previous box goes back to yellow and the entered box turns lime, then its whole text
        ' is selected so typing replaces it.
        TextBox(LastFocus).BackColor = System.Drawing.Color.Yellow
        TextBox(Index).BackColor = System.Drawing.Color.Lime
        LastFocus = Index
        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = Len(TextBox(Index).Text)
    End Sub

    Private Sub frmAccPApp2_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' With LastFocus reset to 1, the next Enter paints box 1 yellow before highlighting the
        ' entered box.
        LastFocus = 1
        Me.Location = FORM_LOC
        TextBox(1).Focus()
    End Sub

    Public Sub gotLienInfo()
        Using a As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM certInfo WITH (NOLOCK) WHERE lienID = @lid", New SqlClient.SqlParameter("lid", selLienID))
            ' Only the first matching row is used.
            a.Read()
            If selCert = 1 Then
                ' Name and loan number are joined with a colon, for example "First Bank:12345".
                TextBox(84).Text = String.Format("{0}:{1}", DataConvert.ToString(a("lienName"), String.Empty), DataConvert.ToString(a("loanNum"), String.Empty))
            Else
                TextBox(85).Text = String.Format("{0}:{1}", DataConvert.ToString(a("lienName"), String.Empty), DataConvert.ToString(a("loanNum"), String.Empty))
            End If

            If Len(Trim(DataConvert.ToString(a("lienAddress"), String.Empty))) > 0 Then
                ' Two lines map to street and city. With three lines, the first two are joined
                ' with "/" as the street and the third is the city.
                Dim vAddress() As String = System.Text.RegularExpressions.Regex.Split(DataConvert.ToString(a("lienAddress"), String.Empty), Environment.NewLine)
                ' One line, or more than three, shows the message and leaves the address boxes
                ' unchanged, although the name box was already filled.
                If (vAddress.Length <= 1) OrElse (vAddress.Length > 3) Then
                    MessageBox.Show("The address of the lienholder should have the street address on a line separate of" & vbCrLf & "the line that contains the city, state, and zip code. For example:" & vbCrLf & vbCrLf & "100 Sample Street" & vbCrLf & "Anytown, CA 90000")
                    Exit Sub
                End If

                If selCert = 1 Then
                    If vAddress.Length = 3 Then
                        ' Example: "Suite 5", "100 Sample Street", "Anytown, CA 90000" gives
                        ' "Suite 5/100 Sample Street" here.
                        TextBox(86).Text = vAddress(0) & "/" & vAddress(1)
                    Else
                        TextBox(86).Text = vAddress(0)
                    End If
                Else
                    If vAddress.Length = 3 Then
                        TextBox(87).Text = vAddress(0) & "/" & vAddress(1)
                    Else
                        TextBox(87).Text = vAddress(0)
                    End If
                End If

                If selCert = 1 Then
                    If vAddress.Length = 3 Then
                        ' The city, state and zip line is always the last line, index 2 or 1.
                        TextBox(88).Text = vAddress(2)
                    Else
                        TextBox(88).Text = vAddress(1)
                    End If
                Else
                    If vAddress.Length = 3 Then
                        TextBox(89).Text = vAddress(2)
                    Else
                        TextBox(89).Text = vAddress(1)
                    End If
                End If
            End If

        End Using

    End Sub

End Class
