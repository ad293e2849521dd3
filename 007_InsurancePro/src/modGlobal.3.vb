' Renders one or more Windows Forms onto the VB6-compatibility Printer so that a filled-in form
' can be printed as a sheet. PrintAccFormList walks the main form, then any extra forms, control
' by control. Each control whose Left is at most 820 and whose Top is at most 1100 pixels has its
' position converted to twips with PixelsToTwipsX and PixelsToTwipsY. Lines and boxes are drawn,
' label and text box text is printed, checked boxes get an X and pictures are painted. Direct
' children of top-level panels also get PowerPacks shape handling, and EndDoc is called once,
' after every form has been drawn.
Imports InsurancePro.AU
Imports BusinessObjects
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.VisualBasic.PowerPacks
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Data
Imports Telerik.WinControls.UI.Export
Imports Telerik.WinControls.UI.Export.GridViewDocumentConverters
Imports Telerik.WinControls.UI.Export.ExportToExcelML
Imports PRISATRO.IP.Service.BL.Common
Imports PRISATRO.IP.Service.Common
Imports System.Xml.Serialization
Partial Module modGlobal
#Region "USB SCANNER"

    ''' <summary>
    ''' frm supplies the job name and is printed first, followed by each form in secondFrm.
    ''' drawLines underlines text boxes inside panels. breakWordsToLines passes text box text
    ''' through InsertLineBreaks with 700 before printing.
    ''' </summary>
    Sub PrintAccFormList(ByRef frm As Form, Optional ByRef secondFrm As List(Of Form) = Nothing, Optional drawLines As Boolean = False, Optional breakWordsToLines As Boolean = False)
        Dim ctrle As Control
        Dim XDiffPerLabel As Double
        Dim YDiffPerLabel As Double
        Dim redLines As Single = 0
        ' Small nudges applied only to text and pictures: X moves right and Y moves up by the twip
        ' equivalent of 0.03 pixel. For example, at 15 twips per pixel, a label at Left 100 starts
        ' at 100.1 × 15 + 0.45 = 1501.95 twips.
        XDiffPerLabel = modGlobal.PixelsToTwipsX(0.03)
        YDiffPerLabel = -modGlobal.PixelsToTwipsY(0.03)
        ' Pixel offset added to every X before conversion, for shapes and text alike; Y gets no
        ' shift because YDiffPerShape stays 0.
        Dim XDiffPerShape As Double = 0.1
        Dim YDiffPerShape As Double = 0.0
        ' When no Printer object exists yet, frmPrtDlg is shown modally first; PrintCancelled,
        ' checked next, then decides whether anything is printed.
        If Printer Is Nothing Then
            frmPrtDlg.ShowDialog()
        End If
        If Not PrintCancelled Then
            ' The main form's caption becomes the print job's document name.
            Printer.DocumentName = frm.Text
            ' Forms are printed in list order, with frm first; a Nothing secondFrm leaves only frm
            ' in the list.
            Dim frmList As New List(Of Form)
            frmList.Add(frm)
            If secondFrm IsNot Nothing Then frmList.AddRange(secondFrm)
            For Each itemForm In frmList
                ' Only the form's own Controls collection is walked here; panels are opened one
                ' level down below, and the children of other containers are not visited.
                For Each ctrle In itemForm.Controls
                    If TypeOf ctrle Is Panel Then
                        For Each ctrl As Control In ctrle.Controls
                            ' Panel children are positioned by their own Left and Top, and any
                            ' child past 820 pixels across or 1100 pixels down is skipped
                            ' entirely.
                            If ctrl.Left <= 820 And ctrl.Top <= 1100 Then
                                If TypeOf ctrl Is Label And ctrl.Height = 1 Or ctrl.Width = 1 Then
                                    If ctrl.Visible = True Then
                                        ' A one-pixel-high control becomes a horizontal rule
                                        ' across its width; otherwise it is drawn as a vertical
                                        ' rule running down its height from its top-left corner.
                                        If ctrl.Height = 1 Then  'a line
                                            Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(ctrl.Left + ctrl.Width + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape)))
                                        Else
                                            Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape)), _
                                                CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape + ctrl.Height)))
                                        End If
                                    End If
                                End If
                                ' Labels whose names start with Shape stand for rectangles; the
                                ' trailing True is Line's box flag, so the two corners outline a
                                ' box instead of a diagonal.
                                If TypeOf ctrl Is Label And ctrl.Name.StartsWith("Shape") Then
                                    Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape + ctrl.Width)), _
                                    CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape + ctrl.Height)), , True)
                                End If
                                ' Only LineShape and RectangleShape inside a ShapeContainer are
                                ' printed; any other shape type is passed over.
                                If TypeOf ctrl Is ShapeContainer Then
                                    For Each shape As Shape In CType(ctrl, ShapeContainer).Shapes
                                        ' A line shape keeps its own endpoints, so it is drawn
                                        ' from (X1,Y1) to (X2,Y2) rather than from a bounding box.
                                        If TypeOf shape Is LineShape Then
                                            Dim line As LineShape = shape
                                            Printer.Line(CSng(modGlobal.PixelsToTwipsX(line.X1 + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(line.Y1 + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(line.X2 + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(line.Y2 + YDiffPerShape)))

                                        End If
                                        ' Rectangles are outlined with the box flag, from the
                                        ' top-left corner to the corner found by adding Width and
                                        ' Height.
                                        If TypeOf shape Is RectangleShape Then
                                            Dim rect As RectangleShape = shape 'RectShape in shape container generates rectangle shape when added
                                            Printer.Line(CSng(modGlobal.PixelsToTwipsX(rect.Left + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(rect.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(rect.Left + XDiffPerShape + rect.Width)), _
                                            CSng(modGlobal.PixelsToTwipsY(rect.Top + YDiffPerShape + rect.Height)), , True)
                                        End If
                                    Next
                                End If
                                ' Text labels are those not marked as lines or shapes by name;
                                ' each prints in the label's own font name, size, bold and italic
                                ' so the sheet matches the screen.
                                If TypeOf ctrl Is Label And Not ctrl.Name.Contains("Line") And Not ctrl.Name.StartsWith("Shape") Then
                                    If ctrl.Visible = True Then   'text
                                        ' CurrentX and CurrentY place the text's top-left corner
                                        ' at the label's converted position plus the small text
                                        ' nudges.
                                        Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                        Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape) + YDiffPerLabel)
                                        Printer.FontName = ctrl.Font.Name
                                        Printer.FontSize = ctrl.Font.Size
                                        Printer.FontBold = ctrl.Font.Bold
                                        Printer.FontItalic = ctrl.Font.Italic
                                        ' With mnemonic handling on, a label whose whole text is
                                        ' && shows a single ampersand on screen, so only one is
                                        ' printed.
                                        If CType(ctrl, Label).Text = "&&" Then
                                            Printer.Print("&")
                                        ElseIf ctrl.Text.Contains(vbCrLf) Then  'one label in 2 lines and break the address to 3 lines
                                            ' Splitting on CR leaves a leading LF on each piece
                                            ' after the first, which Replace strips. For example,
                                            ' "Line A" CRLF "Line B" gives "Line A" and LF "Line
                                            ' B", printed as two lines. CurrentX is reset before
                                            ' each Print so every line starts at the label's left
                                            ' edge.
                                            Dim arrAddrtext() As String = ctrl.Text.Split(vbCr)
                                            For Each itemname In arrAddrtext
                                                Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                                Printer.Print(itemname.Replace(vbLf, String.Empty))
                                            Next
                                        Else
                                            Printer.Print(CType(ctrl, Label).Text)
                                        End If
                                    End If
                                End If
                                If TypeOf ctrl Is TextBox Then
                                    If ctrl.Visible = True Then
                                        Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                        Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape) + YDiffPerLabel)
                                        ' Text boxes print in non-bold Arial whatever font the box
                                        ' uses on screen.
                                        Printer.FontName = "Arial"
                                        ' Dates, numbers and text that becomes numeric once
                                        ' RemovePhoneFormat has processed it always print at 10
                                        ' point.
                                        If IsDate(ctrl.Text) Or IsNumeric(ctrl.Text) Or IsNumeric(RemovePhoneFormat(ctrl.Text)) Then
                                            Printer.FontSize = 10
                                        Else
                                            ' Inside a panel, only all-caps text longer than 20
                                            ' characters drops to 7 point; for example, a
                                            ' 25-character all-caps value prints at 7 and a
                                            ' 15-character one at 10.
                                            If IsAllCaps(ctrl.Text) And ctrl.Text.Length > 20 Then
                                                Printer.FontSize = 7
                                            Else
                                                Printer.FontSize = 10
                                            End If
                                        End If
                                        Printer.FontBold = False
                                        Dim txt As String = ctrl.Text
                                        ' InsertLineBreaks may add CRLFs, which sends the text
                                        ' down the multi-line path below.
                                        If breakWordsToLines Then
                                            txt = InsertLineBreaks(ctrl.Text, 700)
                                        End If
                                        If txt.Contains(vbCrLf) Then
                                            Dim arrAddrtext() As String = txt.Split(vbCr)
                                            ' Multi-line text is always printed at 7 point,
                                            ' overriding the size chosen above, and each line is
                                            ' realigned to the box's left edge.
                                            Printer.FontSize = 7
                                            For Each itemname In arrAddrtext
                                                Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                                Printer.Print(itemname.Replace(vbLf, String.Empty))
                                            Next
                                        Else
                                            Printer.Print(txt)
                                        End If
                                        ' The underline sits 50 twips above the box's bottom edge
                                        ' in colour 0, running from the box's left edge to its
                                        ' right edge.
                                        If drawLines Then
                                            Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + ctrl.Height) - 50), CSng(modGlobal.PixelsToTwipsX(ctrl.Left + ctrl.Width)), CSng(modGlobal.PixelsToTwipsY(ctrl.Top + ctrl.Height) - 50), 0)
                                        End If
                                    End If
                                End If
                                ' A checked box prints an X at its position, and an unchecked box
                                ' prints nothing; the X uses whatever font the previously printed
                                ' control left set.
                                If TypeOf ctrl Is CheckBox Then
                                    If ctrl.Visible = True Then
                                        Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                        Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape) + YDiffPerLabel)
                                        If CType(ctrl, CheckBox).Checked Then
                                            Printer.Print("X")
                                        End If
                                    End If
                                End If
                                If TypeOf ctrl Is PictureBox Then
                                    If ctrl.Visible = True Then
                                        Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrl.Left + XDiffPerShape) + XDiffPerLabel)
                                        Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrl.Top + YDiffPerShape) + YDiffPerLabel)
                                        If CType(ctrl, PictureBox).Image IsNot Nothing Then
                                            With CType(ctrl, PictureBox)
                                                ' The image is scaled to the picture box's on-screen
                                                ' size in twips and placed at the position just set.
                                                Dim h As Double = modGlobal.PixelsToTwipsY(.Height)
                                                Dim w As Double = modGlobal.PixelsToTwipsX(.Width)
                                                Printer.PaintPicture(.Image, Printer.CurrentX, Printer.CurrentY, CSng(w), CSng(h), 0, 0, Single.NaN, Single.NaN)
                                            End With
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If 'is panel
                    ' Top-level controls follow the same 820 by 1100 pixel limit and mostly the
                    ' same rules, with Location.X as the left edge.
                    If ctrle.Left <= 820 And ctrle.Top <= 1100 Then
                        ' The same rule applies as inside panels: a horizontal rule for a
                        ' one-pixel height, a vertical rule otherwise.
                        If TypeOf ctrle Is Label And ctrle.Height = 1 Or ctrle.Width = 1 Then
                            If ctrle.Visible = True Then
                                If ctrle.Height = 1 Then  'a line
                                    Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape + ctrle.Width)), CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape)))
                                Else
                                    Printer.Line(CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape)), CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape)), CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape)), _
                                        CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape + ctrle.Height)))
                                End If
                            End If
                        End If

                        ' Top-level text labels print like those in panels, with the same && and
                        ' multi-line handling; labels whose names start with Shape are neither
                        ' printed as text nor drawn as boxes at this level.
                        If TypeOf ctrle Is Label And Not ctrle.Name.Contains("line") And Not ctrle.Name.StartsWith("Shape") Then
                            If ctrle.Visible = True Then   'text
                                Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape) + XDiffPerLabel)
                                Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape) + YDiffPerLabel)
                                Printer.FontName = ctrle.Font.Name
                                Printer.FontSize = ctrle.Font.Size
                                Printer.FontBold = ctrle.Font.Bold
                                Printer.FontItalic = ctrle.Font.Italic
                                If CType(ctrle, Label).Text = "&&" Then
                                    Printer.Print("&")
                                ElseIf ctrle.Text.Contains(vbCrLf) Then
                                    Dim arrAddrtext() As String = ctrle.Text.Split(vbCr)
                                    For Each itemname In arrAddrtext
                                        Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape) + XDiffPerLabel)
                                        Printer.Print(itemname.Replace(vbLf, String.Empty))
                                    Next
                                Else
                                    Printer.Print(CType(ctrle, Label).Text)
                                End If
                            End If

                        End If
                        If TypeOf ctrle Is TextBox Then
                            If ctrle.Visible = True Then
                                Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape) + XDiffPerLabel)
                                Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape) + YDiffPerLabel)
                                Printer.FontName = "Arial"
                                If IsDate(ctrle.Text) Or IsNumeric(ctrle.Text) Or IsNumeric(RemovePhoneFormat(ctrle.Text)) Then
                                    Printer.FontSize = 10
                                Else
                                    ' At top level, any all-caps text drops to 7 point regardless
                                    ' of length, whereas the panel rule also needs more than 20
                                    ' characters.
                                    If IsAllCaps(ctrle.Text) Then
                                        Printer.FontSize = 7
                                    Else
                                        Printer.FontSize = 10
                                    End If
                                End If
                                Printer.FontBold = False
                                Dim txt As String = ctrle.Text
                                If breakWordsToLines Then
                                    txt = InsertLineBreaks(ctrle.Text, 700)
                                End If
                                ' Multi-line text here keeps the size chosen above instead of
                                ' switching to 7 point.
                                If txt.Contains(vbCrLf) Then
                                    Dim arrAddrtext() As String = txt.Split(vbCr)
                                    ' The starting X is saved so that each later line returns to
                                    ' the box's left edge after Print moves down a line.
                                    Dim x As Single = Printer.CurrentX
                                    For Each itemName In arrAddrtext
                                        ' Pieces after the first begin with the LF left by the CR
                                        ' split; dropping the first character removes it.
                                        If itemName.StartsWith(vbCrLf) Or itemName.StartsWith(vbLf) Then
                                            itemName = itemName.Substring(1)
                                        End If
                                        Printer.Print(itemName)
                                        Printer.CurrentX = x
                                    Next
                                Else
                                    Printer.Print(txt)
                                End If
                            End If
                        End If
                        If TypeOf ctrle Is CheckBox Then
                            If ctrle.Visible = True Then
                                If CType(ctrle, CheckBox).Checked Then
                                    Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape) + XDiffPerLabel)
                                    Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape) + YDiffPerLabel)
                                    ' Top-level ticks use a fixed, plain Courier 10, so the X does
                                    ' not inherit the previous control's font; the position is
                                    ' only set when the box is checked.
                                    Printer.FontName = "Courier"
                                    Printer.FontSize = "10"
                                    Printer.FontBold = False
                                    Printer.FontItalic = False
                                    Printer.Print("X")
                                End If
                            End If
                        End If
                        ' Top-level pictures are painted exactly as those inside panels, scaled to
                        ' the control's size.
                        If TypeOf ctrle Is PictureBox Then
                            If ctrle.Visible = True Then
                                Printer.CurrentX = CSng(modGlobal.PixelsToTwipsX(ctrle.Location.X + XDiffPerShape) + XDiffPerLabel)
                                Printer.CurrentY = CSng(modGlobal.PixelsToTwipsY(ctrle.Top + YDiffPerShape) + YDiffPerLabel)
                                If CType(ctrle, PictureBox).Image IsNot Nothing Then
                                    With CType(ctrle, PictureBox)
                                        Dim h As Double = modGlobal.PixelsToTwipsY(.Height)
                                        Dim w As Double = modGlobal.PixelsToTwipsX(.Width)
                                        Printer.PaintPicture(.Image, Printer.CurrentX, Printer.CurrentY, CSng(w), CSng(h), 0, 0, Single.NaN, Single.NaN)
                                    End With
                                End If
                            End If
                        End If
                    End If
                Next
                ' When more than one form is printed, every form's output is followed by NewPage
                ' so the forms do not overprint each other; a single form gets no page break.
                If frmList.Count > 1 Then
                    Printer.NewPage()
                End If
            Next
            ' EndDoc closes the job and sends everything drawn above to the printer as one
            ' document.
            Printer.EndDoc()

        End If
    End Sub

#End Region
End Module
