' Renders the controls of one or two Windows Forms onto a PDF with PdfSharp, saves it under the
' first form's caption in a PDFTemp folder beside the executable, and opens it. CreateAccFormPDF
' walks each form's top-level controls and the children of any Panel. For labels, textboxes,
' checkboxes, picture boxes and PowerPacks line and rectangle shapes, it converts the control's
' position to page coordinates and draws through DrawStringPDF, DrawlinePdf or XGraphics directly.
' InsertLineBreaks can pre-wrap long textbox text into carriage-return-separated lines, which the
' drawing code then splits and draws piece by piece. The helpers keep no state; everything lives
' in CreateAccFormPDF's local coordinate, pen and font variables, which each control overwrites as
' the loop advances.
Option Explicit On
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Text
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks


Partial Module modGlobal
    


    ''' <summary>
    ''' drawLines adds an underline beneath each visible textbox inside a panel, and
    ''' breakWordsToLines runs textbox text through InsertLineBreaks before drawing. frm is required
    ''' because its caption becomes the file name. When secondFrm is given, it is drawn on a second
    ''' page.
    ''' </summary>
    Public Sub CreateAccFormPDF(ByRef frm As Form, Optional ByRef secondFrm As Form = Nothing, Optional drawLines As Boolean = False, Optional breakWordsToLines As Boolean = False)
        Dim ctrl As Control

        ' These small offsets are added to most text and image positions below; note that
        ' extraTopSpace is added to X values and the negative extraLeftSpace to Y values.
        Dim extraTopSpace As Double = PixelsToTwipsX(0.03)
        Dim extraLeftSpace As Double = -PixelsToTwipsY(0.03)

        ' The margins are added to pixel locations before they are scaled, so they shift positions
        ' by only a fraction of a unit.
        Dim sngLeftMargin As Double = 0.1
        Dim sngTopMargin As Double = 0
        Dim X As Single = sngLeftMargin
        Dim Y As Single = sngTopMargin

        'Create new PDF document
        Dim document As New PdfDocument
        Dim page As PdfPage = document.AddPage
        ' The output folder sits next to the executable and is created on first use;
        ' CreateDirectory does nothing if it already exists.
        Dim strFullPathDocs = Path.Combine(My.Application.Info.DirectoryPath, "PDFTemp")
        ' The caption becomes the file name with spaces replaced, so a form titled "Auto Policy"
        ' is saved as Auto_Policy.pdf.
        Dim strDocName As String = frm.Text.Replace(" ", "_")
        Dim strFileName As String = strDocName & ".pdf"
        Dim strFile As String
        Dim intScreenResolution As Integer

        'Make sure the folder exists
        Directory.CreateDirectory(strFullPathDocs)

        'create path for file
        strFile = System.IO.Path.Combine(strFullPathDocs, strFileName)
        ' Treats the screen as 120 pixels per inch, so dividing by 120 and multiplying by 72
        ' yields PDF points; a LineShape end at X1 = 240 becomes 240 / 120 * 72 = 144 points, two
        ' inches from the left edge.
        intScreenResolution = 120

        ' The list order fixes the page order: frm is drawn first and secondFrm, when present,
        ' after it.
        Dim frmList As New List(Of Form)
        frmList.Add(frm)
        If secondFrm IsNot Nothing Then
            frmList.Add(secondFrm)
        End If

        'Loop through each Form
        For Each frmCurr As Form In frmList
            ' Size and orientation are applied to whichever page is current; the first page comes
            ' from the AddPage at the top, and the second from the AddPage after the control loop.
            page.Size = PageSize.Legal
            page.Orientation = PageOrientation.Portrait
            ' A fresh XGraphics is bound to the current page for each form, so each form's
            ' controls land on its own page.
            Dim gfx As XGraphics = XGraphics.FromPdfPage(page)

            Dim twX1 As Double = 0
            Dim twY1 As Double = 0
            Dim twX2 As Double = 0
            Dim twY2 As Double = 0

            Dim myPen As New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor))
            Dim myBrush As XBrush = XBrushes.Black

            Dim drawPoint As New XPoint(twX1, twY1)
            'Loop through each Control on the Form
            For Each ctrl In frmCurr.Controls

                ' Child locations are relative to the panel, and no panel offset is added below,
                ' so children are placed as if the panel's corner were at the page origin.
                If TypeOf ctrl Is Panel Then

                    For Each childCtrl As Control In ctrl.Controls

                        ' A new black, one-unit, mitered pen is made for each child and is used
                        ' for shape lines and the optional textbox underline.
                        Dim pn As New XPen(XColor.FromKnownColor(KnownColor.Black))

                        pn.Width = 1
                        pn.LineJoin = XLineJoin.Miter

                        If TypeOf childCtrl Is Label Then

                            Dim lbl As Label = DirectCast(childCtrl, Label)

                            If childCtrl.Visible = True Then

                                If lbl.BorderStyle <> Windows.Forms.BorderStyle.None Then

                                End If
                            End If

                            ' Every label child is drawn here at its raw pixel location with its
                            ' own font, whatever its visibility or name; the converted-coordinate
                            ' branch further down may draw the same text a second time.
                            Y += DrawStringPDF(gfx, childCtrl.Text, childCtrl.Location.X, childCtrl.Location.Y, childCtrl.Font)

                        End If


                        ' Labels whose names start with "Shape" are drawn as a line built from the
                        ' panel's location and width (ctrl), not the label's, so it runs
                        ' horizontally along the panel's top edge.
                        If TypeOf childCtrl Is Label And childCtrl.Name.StartsWith("Shape") Then
                            Dim pt1 As New Point(PixelsToTwipsX(ctrl.Location.X + sngLeftMargin), PixelsToTwipsY(ctrl.Location.Y + sngTopMargin))
                            Dim pt2 As New Point(PixelsToTwipsX(ctrl.Location.X + sngLeftMargin + ctrl.Width), PixelsToTwipsY(ctrl.Location.Y + sngTopMargin))
                            Y += DrawlinePdf(gfx, pn, New XPoint(pt1.X, pt1.Y), New XPoint(pt2.X, pt2.Y))
                        End If

                        ' For PowerPacks shapes, line endpoints are scaled to points and then
                        ' truncated to whole numbers by CInt, so the 0.1 margin and any fractional
                        ' part are lost; for example, X1 = 100 gives 60 points.
                        If TypeOf childCtrl Is ShapeContainer Then
                            For Each Shp As Shape In DirectCast(childCtrl, ShapeContainer).Shapes
                                If TypeOf Shp Is LineShape Then
                                    Dim lshp As LineShape = DirectCast(Shp, LineShape)

                                    twX1 = (lshp.X1 / intScreenResolution) * 72
                                    twY1 = (lshp.Y1 / intScreenResolution) * 72
                                    twX2 = (lshp.X2 / intScreenResolution) * 72
                                    twY2 = (lshp.Y2 / intScreenResolution) * 72
                                    Dim sPoint As New Point(CInt(twX1 + sngLeftMargin), CInt(twY1 + sngTopMargin))
                                    Dim ePoint As New Point(CInt(twX2 + sngLeftMargin), CInt(twY2 + sngTopMargin))

                                    Y += DrawlinePdf(g:=gfx, pen:=pn, x:=New XPoint(sPoint.X, sPoint.Y), y:=New XPoint(ePoint.X, ePoint.Y))

                                End If
                                ' A rectangle is rendered as a single line through the integer
                                ' overload, from its top-left corner to its bottom-right corner.
                                If TypeOf Shp Is RectangleShape Then
                                    Dim rshp As RectangleShape = DirectCast(Shp, RectangleShape)
                                    Y += DrawlinePdf(gfx, pn, PixelsToTwipsX(rshp.Left + sngLeftMargin), PixelsToTwipsY(rshp.Top + sngTopMargin), PixelsToTwipsX(rshp.Left + sngLeftMargin + rshp.Width), PixelsToTwipsY(rshp.Top + sngTopMargin + rshp.Height))
                                End If
                            Next
                        End If



                        ''Text Font for Label
                        Dim ft As System.Drawing.Font = childCtrl.Font
                        Dim ftstyle As XFontStyleEx = XFontStyleEx.Regular
                        Dim pdfFontOptions As New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)

                        ' The copy is one size smaller and in World units; a 9-point label font
                        ' becomes an 8-unit font for the drawing calls below.
                        Dim gdiFont As New System.Drawing.Font(ft.FontFamily.Name, ft.Size - 1, ft.Style, GraphicsUnit.World)
                        Dim pdfFont As New XFont(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, pdfFontOptions)

                        ' String tests are case-sensitive: this branch excludes names containing
                        ' "Line", while the top-level branch excludes names containing lowercase
                        ' "line".
                        If TypeOf childCtrl Is Label And Not childCtrl.Name.Contains("Line") And Not childCtrl.Name.StartsWith("Shape") Then
                            If childCtrl.Visible = True Then
                                twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                                twY1 = ((childCtrl.Location.Y + sngTopMargin / intScreenResolution) * 72) + extraLeftSpace

                                ' Only exact single styles match a case; a combined style such as
                                ' Bold Or Italic falls to Case Else and leaves Regular. The
                                ' drawing calls take gdiFont, whose style comes from the control's
                                ' font.
                                Select Case ft.Style
                                    Case FontStyle.Bold

                                        ftstyle = XFontStyleEx.Bold
                                    Case FontStyle.Italic

                                        ftstyle = XFontStyleEx.Italic
                                    Case FontStyle.Regular

                                        ftstyle = XFontStyleEx.Regular
                                    Case FontStyle.Strikeout

                                        ftstyle = XFontStyleEx.Strikeout
                                    Case FontStyle.Underline

                                        ftstyle = XFontStyleEx.Underline
                                    Case Else

                                End Select
                                ' WinForms labels show "&&" as a literal ampersand, so a single
                                ' "&" is printed instead of the doubled one.
                                If childCtrl.Text = "&&" Then
                                    Y += DrawStringPDF(gfx, "&", CSng(twX1), CSng(twY1), gdiFont)

                                ElseIf childCtrl.Text.Contains(vbCrLf) Then
                                    ' Need to adjust line breaks
                                    Dim strText() As String = childCtrl.Text.Split(vbCr)

                                    ' Splitting on vbCr leaves each later piece starting with the
                                    ' line feed of its CrLf pair, which the Replace removes; twY1
                                    ' is not changed in this loop, so every piece is drawn at the
                                    ' same vertical position.
                                    For Each lcText As String In strText
                                        twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                                        Y += DrawStringPDF(g:=gfx, content:=lcText.Replace(vbLf, String.Empty), x:=CSng(twX1), y:=CSng(twY1), f:=gdiFont)
                                    Next

                                Else
                                    Y += DrawStringPDF(gfx, childCtrl.Text, CSng(twX1), CSng(twY1), gdiFont)



                                End If
                            End If
                        End If

                        ' Visible textboxes print their text in Arial, sized by what the text
                        ' looks like, rather than in the textbox's own font.
                        If TypeOf childCtrl Is TextBox Then
                            If childCtrl.Visible = True Then

                                twX1 = PixelsToTwipsX(childCtrl.Left + sngLeftMargin) + extraTopSpace
                                twY1 = PixelsToTwipsY(childCtrl.Top + sngTopMargin) + extraLeftSpace

                                drawPoint = New XPoint(twX1, twY1)


                                'If Textbox contains Text then Print it
                                If IsDate(childCtrl.Text) = True Or IsNumeric(childCtrl.Text) = True Or IsNumeric(RemovePhoneFormat(childCtrl.Text)) = True Then
                                    ' Dates, plain numbers and text that is numeric after
                                    ' RemovePhoneFormat processes it print at 10.
                                    gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                                Else
                                    ' Long all-caps text is shrunk: a 26-character string for
                                    ' which IsAllCaps returns True gets size 7, which the
                                    ' World-unit copy below reduces to 6.
                                    If IsAllCaps(childCtrl.Text) = True And childCtrl.Text.Length > 20 Then
                                        gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 7, FontStyle.Regular)
                                    Else
                                        gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                                    End If
                                End If
                                pdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                                ' Reducing the size by one and switching to World units turns 10
                                ' into 9 and 7 into 6 before DrawStringPDF builds its XFont.
                                gdiFont = New System.Drawing.Font(gdiFont.FontFamily.Name, gdiFont.Size - 1, gdiFont.Style, GraphicsUnit.World)
                                Dim sText As String = childCtrl.Text
                                ' InsertLineBreaks returns text of 200 characters or fewer
                                ' unchanged, but longer text comes back ending in vbCrLf, so it
                                ' always takes the multi-line path below.
                                If breakWordsToLines = True Then
                                    sText = InsertLineBreaks(childCtrl.Text)
                                End If
                                If sText.Contains(vbCrLf) Then
                                    ' Need to adjust line breaks
                                    Dim strText() As String = sText.Split(vbCr)

                                    For Each lcText As String In strText
                                        twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                                        Y += DrawStringPDF(g:=gfx, content:=lcText.Replace(vbLf, String.Empty), x:=CSng(twX1), y:=CSng(twY1), f:=gdiFont)
                                    Next

                                Else
                                    ' Single-line text is placed at the raw pixel location, unlike
                                    ' the converted twX1 used in the multi-line loop above.
                                    Y += DrawStringPDF(gfx, sText, childCtrl.Location.X, childCtrl.Location.Y, gdiFont)


                                End If

                                ' The underline runs along the textbox's bottom edge, and Y is
                                ' overwritten with the line's end Y rather than accumulated.
                                If drawLines Then

                                    twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72)
                                    twY1 = ((childCtrl.Location.Y + childCtrl.Height / intScreenResolution) * 72)
                                    twX2 = ((childCtrl.Location.X + childCtrl.Width / intScreenResolution) * 72)
                                    twY2 = ((childCtrl.Location.Y + childCtrl.Height / intScreenResolution) * 72)
                                    Dim sPoint As New XPoint(twX1, twY1)
                                    Dim ePoint As New XPoint(twX2, twY2)

                                    Y = DrawlinePdf(gfx, pn, sPoint, ePoint)

                                End If

                            End If

                            ''Text Font for TextBox
                            If IsDate(childCtrl.Text) = True Or IsNumeric(childCtrl.Text) = True Or IsNumeric(RemovePhoneFormat(childCtrl.Text)) = True Then
                                gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                            Else
                                If IsAllCaps(childCtrl.Text) = True And childCtrl.Text.Length > 20 Then
                                    gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 7, FontStyle.Regular)
                                Else
                                    gdiFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                                End If
                            End If

                            pdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                            gdiFont = New System.Drawing.Font(gdiFont.FontFamily.Name, gdiFont.Size - 1, gdiFont.Style, GraphicsUnit.World)
                            pdfFont = New XFont(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, pdfFontOptions)

                            ' Y is reset to the top margin after each textbox child.
                            Y = sngTopMargin
                            myPen = New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor))

                            myBrush = XBrushes.Black



                        End If

                        ' The "x" mark uses the pdfFont built at the top of this iteration from
                        ' the checkbox's own font, one size smaller, and is drawn only when the
                        ' box is checked.
                        If TypeOf childCtrl Is CheckBox Then
                            If childCtrl.Visible = True Then
                                twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                                twY1 = ((childCtrl.Location.Y + childCtrl.Height / intScreenResolution) * 72) + extraLeftSpace
                                drawPoint = New XPoint(twX1, twY1)


                                If DirectCast(childCtrl, CheckBox).Checked = True Then
                                    gfx.DrawString("x", pdfFont, myBrush, drawPoint)
                                End If
                            End If
                        End If
                        ' Picture size is scaled to points by 72 / 120; a 240 by 120 pixel box is
                        ' drawn as 144 by 72 points. Its position uses the same formula as the
                        ' label branch.
                        If TypeOf childCtrl Is PictureBox Then
                            If childCtrl.Visible = True Then
                                twX1 = ((childCtrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                                twY1 = ((childCtrl.Location.Y + sngTopMargin / intScreenResolution) * 72) + extraLeftSpace

                                If DirectCast(childCtrl, PictureBox).Image IsNot Nothing Then
                                    Dim pt As PictureBox = DirectCast(childCtrl, PictureBox)
                                    Dim H As Double = ((pt.Height / intScreenResolution) * 72)
                                    Dim W As Double = ((pt.Width / intScreenResolution) * 72)

                                    Dim img As XImage = XImageFromGdiPlusImage(pt.Image)
                                    gfx.DrawImage(img, twX1, twY1, W, H)
                                End If


                            End If
                        End If

                    Next


                End If


                'Drawing Pen for Line Shapes
                Dim linePen As New XPen(XColor.FromKnownColor(KnownColor.Black))

                ''Text Font for Label
                Dim ctlFont As System.Drawing.Font = Nothing
                Dim ctlFontStyle As XFontStyleEx = XFontStyleEx.Regular
                Dim options As New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)

                myPen = New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor))

                ' Only top-level controls whose top-left corner lies within 860 by 1100 pixels are
                ' drawn; panel children were already handled above, without this limit.
                If ctrl.Location.X <= 860 And ctrl.Location.Y <= 1100 Then

                    ' And binds tighter than Or, so this test passes for a label of height 1 or
                    ' for any control of width 1.
                    If TypeOf ctrl Is Label And ctrl.Height = 1 Or ctrl.Width = 1 Then

                        If ctrl.Visible = True Then

                            ' Both branches build the line the same way and differ only in the
                            ' start Y, which uses the height term here and the top margin term in
                            ' the other branch.
                            If ctrl.Height = 1 Then
                                twX1 = ((ctrl.Location.X + sngLeftMargin / intScreenResolution) * 72)
                                twY1 = ((ctrl.Location.Y + ctrl.Height / intScreenResolution) * 72)
                                twX2 = ((ctrl.Location.X + sngLeftMargin + ctrl.Width / intScreenResolution) * 72)
                                twY2 = ((ctrl.Location.Y + sngTopMargin / intScreenResolution) * 72)
                                Y = DrawlinePdf(gfx, linePen, New XPoint(twX1, twY1), New XPoint(twX2, twY2))
                            Else

                                twX1 = ((ctrl.Location.X + sngLeftMargin / intScreenResolution) * 72)
                                twY1 = ((ctrl.Location.Y + sngTopMargin / intScreenResolution) * 72)
                                twX2 = ((ctrl.Location.X + sngLeftMargin + ctrl.Width / intScreenResolution) * 72)
                                twY2 = ((ctrl.Location.Y + sngTopMargin / intScreenResolution) * 72)
                                Y = DrawlinePdf(gfx, linePen, New XPoint(twX1, twY1), New XPoint(twX2, twY2))
                            End If


                        End If
                    End If


                    ' The control's own font is passed to DrawStringPDF unchanged, without the
                    ' one-size reduction the panel branch applies.
                    If TypeOf ctrl Is Label And Not ctrl.Name.Contains("line") And Not ctrl.Name.StartsWith("Shape") Then
                        If ctrl.Visible = True Then

                            twX1 = ((ctrl.Location.X + sngLeftMargin + extraTopSpace / intScreenResolution) * 72)
                            twY1 = ((ctrl.Location.Y + sngTopMargin + extraLeftSpace / intScreenResolution) * 72)
                            ctlFont = ctrl.Font
                            ' "&&" is the label's escaped ampersand, so a single "&" is printed.
                            If ctrl.Text = "&&" Then
                                Y = DrawStringPDF(gfx, "&", CSng(twX1), CSng(twY1), ctlFont)

                            ElseIf ctrl.Text.Contains(vbCrLf) Then
                                ' Need to adjust line breaks
                                Dim strText() As String = ctrl.Text.Split(vbCr)

                                For Each lcText As String In strText
                                    twX1 = ((ctrl.Location.X + sngLeftMargin + extraTopSpace / intScreenResolution) * 72)
                                    Y = DrawStringPDF(g:=gfx, content:=lcText.Replace(vbLf, String.Empty), x:=CSng(twX1), y:=CSng(twY1), f:=ctlFont)
                                Next

                            Else
                                Y = DrawStringPDF(gfx, ctrl.Text, CSng(twX1), CSng(twY1), ctlFont)

                            End If

                        End If


                    End If

                    ' Top-level textboxes are the one text branch that converts the whole location
                    ' from pixels to points, adding the margin afterwards in points.
                    If TypeOf ctrl Is TextBox Then
                        If ctrl.Visible = True Then
                            twX1 = (ctrl.Location.X / intScreenResolution) * 72
                            twY1 = (ctrl.Location.Y / intScreenResolution) * 72

                            drawPoint = New XPoint(twX1 + sngLeftMargin, twY1 + sngTopMargin)


                            'If Textbox contains Text then Print it
                            If IsDate(ctrl.Text) = True Or IsNumeric(ctrl.Text) = True Or IsNumeric(RemovePhoneFormat(ctrl.Text)) = True Then
                                ctlFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                            Else
                                If IsAllCaps(ctrl.Text) = True And ctrl.Text.Length > 20 Then
                                    ctlFont = New System.Drawing.Font(New FontFamily("Arial"), 7, FontStyle.Regular)
                                Else
                                    ctlFont = New System.Drawing.Font(New FontFamily("Arial"), 10, FontStyle.Regular)
                                End If
                            End If
                            options = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                            ' The World-unit copy is one size smaller, so the 10 and 7 chosen
                            ' above become 9 and 6.
                            Dim gdiFont As New System.Drawing.Font(ctlFont.FontFamily.Name, ctlFont.Size - 1, ctlFont.Style, GraphicsUnit.World)
                            Dim pdfFont As New XFont(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, options)
                            myPen = New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor))
                            myBrush = XBrushes.Black
                            Dim sText As String = ctrl.Text
                            If breakWordsToLines = True Then
                                sText = InsertLineBreaks(ctrl.Text)
                            End If
                            ' Each wrapped line is drawn below the previous one, and twY1 advances
                            ' by the font's height plus 2 points each time.
                            If sText.Contains(vbCrLf) Then
                                ' Need to adjust line breaks
                                Dim strText() As String = sText.Split(vbCr)
                                Dim xDraw As Single = twX1
                                For Each lcText As String In strText
                                    ' Removes the leading line feed that splitting on vbCr leaves
                                    ' on every piece after the first.
                                    If lcText.StartsWith(vbCrLf) Or lcText.StartsWith(vbLf) Then
                                        lcText = lcText.Substring(1)
                                    End If
                                    gfx.DrawString(lcText, pdfFont, myBrush, twX1 + sngLeftMargin, twY1 + sngTopMargin)
                                    twY1 += pdfFont.Height + 2
                                Next
                            Else
                                ' Single-line text is drawn at the converted point without adding
                                ' the margins.
                                gfx.DrawString(sText, pdfFont, myBrush, twX1, twY1)
                            End If


                        End If
                    End If

                    ' The mark is a 10-unit Courier "x", not reduced by one, drawn only for
                    ' checked boxes.
                    If TypeOf ctrl Is CheckBox Then
                        If ctrl.Visible = True Then
                            If DirectCast(ctrl, CheckBox).Checked = True Then
                                twX1 = ((ctrl.Location.X + sngTopMargin / intScreenResolution) * 72) + extraTopSpace
                                twY1 = ((ctrl.Location.Y + sngLeftMargin / intScreenResolution) * 72) + extraLeftSpace

                                Dim gdiFont As New System.Drawing.Font(New FontFamily("Courier"), 10, FontStyle.Regular)
                                Dim pdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                                Dim font2 As New System.Drawing.Font(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, GraphicsUnit.World)
                                Dim xFont2 As New XFont(font2.FontFamily.Name, font2.Size, font2.Style, pdfFontOptions)
                                Y = sngTopMargin


                                gfx.DrawString("x", xFont2, myBrush, twX1, twY1)

                            End If
                        End If
                    End If
                    ' Images are drawn at the picture box's size scaled to points, like the panel
                    ' branch.
                    If TypeOf ctrl Is PictureBox Then
                        If ctrl.Visible = True Then
                            twX1 = ((ctrl.Location.X + sngLeftMargin / intScreenResolution) * 72) + extraTopSpace
                            twY1 = ((ctrl.Location.Y + sngTopMargin / intScreenResolution) * 72) + extraLeftSpace

                            If DirectCast(ctrl, PictureBox).Image IsNot Nothing Then
                                Dim pt As PictureBox = DirectCast(ctrl, PictureBox)
                                Dim H As Double = ((pt.Height / intScreenResolution) * 72)
                                Dim W As Double = ((pt.Width / intScreenResolution) * 72)

                                Dim img As XImage = XImageFromGdiPlusImage(pt.Image)
                                gfx.DrawImage(img, twX1, twY1, W, H)
                            End If

                        End If
                    End If

                End If

            Next

            'Add new Page if second form exists
            If frmList.Count > 1 AndAlso frmCurr IsNot frmList(frmList.Count - 1) Then
                page = document.AddPage()

            End If


        Next


        'Save the file
        document.Save(strFile)
        ' Process.Start with a file path hands the PDF to the shell, which opens it in the default
        ' viewer.
        System.Diagnostics.Process.Start(strFile)


    End Sub

    ''' <summary>
    ''' Converts the GDI font to a World-unit XFont and draws the text in black at (x, y). It
    ''' returns the text's measured height, not a coordinate, which is why callers add the result to
    ''' Y.
    ''' </summary>
    Private Function DrawStringPDF(ByVal g As XGraphics, ByVal content As String, ByVal x As Single, ByVal y As Single, ByVal f As Font) As Single
        Dim pdfFontOptions As New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)

        Dim gdiFont As New System.Drawing.Font(f.FontFamily.Name, f.Size, f.Style, GraphicsUnit.World)

        Dim pdfFont As New XFont(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, pdfFontOptions)
        Dim textPen As New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor))
        Dim fontBrush As XBrush = XBrushes.Black

        g.DrawString(content, pdfFont, XBrushes.Black, x, y)

        'calculate/return new Y position
        Return CSng(g.MeasureString(content, pdfFont).Height)
    End Function
    ''' <summary>
    ''' Loads an image from a file path and draws it at (x, y) using the image's own Width and
    ''' Height. It returns that height so a caller can advance Y.
    ''' </summary>
    Private Function DrawImagePDF(ByVal g As XGraphics, ByVal x As Single, ByVal y As Single, ByVal f As Font, imagepath As String) As Single
        Dim pdfFontOptions As New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)

        Dim gdiFont As New System.Drawing.Font(f.FontFamily.Name, f.Size, f.Style, GraphicsUnit.World)
        Dim pdfImage As XImage = XImage.FromFile(imagepath)

        Dim pdfFont As New XFont(gdiFont.FontFamily.Name, gdiFont.Size, gdiFont.Style, pdfFontOptions)

        g.DrawImage(pdfImage, x, y, pdfImage.Width, pdfImage.Height)

        'calculate/return new Y position
        Return pdfImage.Height
    End Function

    ''' <summary>
    ''' Parameters x and y are the start and end points of the line, not coordinates. The return
    ''' value is the end point's Y.
    ''' </summary>
    Private Function DrawlinePdf(ByVal g As XGraphics, ByVal pen As XPen, ByVal x As XPoint, ByVal y As XPoint) As Single

        g.DrawLine(pen, x, y)

        Return CSng(y.Y)

    End Function

    ''' <summary>
    ''' The four integers are start and end coordinates, not a size; (10, 20, 50, 80) draws from
    ''' (10, 20) to (50, 80) and returns 80.
    ''' </summary>
    Private Function DrawlinePdf(ByVal g As XGraphics, ByVal pen As XPen, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer) As Single
        Dim startPoint As New XPoint(x, y)
        Dim endPoint As New XPoint(w, h)
        g.DrawLine(pen, startPoint, endPoint)

        Return CSng(endPoint.Y)

    End Function

    ''' <summary>
    ''' Wraps text word by word so that no line measures wider than lineWidth in 10-point Arial.
    ''' Existing carriage-return breaks are kept, and CrLf is appended after each output line.
    ''' </summary>
    Public Function InsertLineBreaks(ByVal text As String, Optional ByVal lineWidth As Integer = 700) As String
        ' Short text is returned as is, with no trailing CrLf, so callers draw it on a single
        ' line.
        If text.Length <= 200 Then Return text


        ' Break text into words
        Dim words() As String
        Dim modText As New StringBuilder("")
        Dim currText As StringBuilder

        ' Create font to measure text
        Dim tempImage As New Bitmap(1, 1, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Dim gr As Graphics = Graphics.FromImage(DirectCast(tempImage, Image))
        Dim gdiFont As New Font("Arial", 10)

        ' Need to preserve line breaks
        Dim strText() As String = text.Split(vbCr)
        Dim textLength As Single

        For Each lcText As String In strText
            ' Break into words
            words = lcText.Split(" ")
            currText = New StringBuilder("")

            For Each lcWord As String In words
                ' Get length of text
                textLength = gr.MeasureString(currText.ToString & lcWord, gdiFont).Width

                ' Add word until length reaches specified line width
                If textLength > lineWidth Then
                    modText.Append(currText.ToString)
                    modText.Append(vbCrLf)
                    currText = New StringBuilder("")
                End If

                ' Each word is followed by a space, so every output line ends with a trailing
                ' space before its CrLf.
                currText.Append(lcWord)
                currText.Append(" ")
            Next

            ' Every paragraph, including the last, ends with vbCrLf, so wrapped output always
            ' contains CrLf.
            modText.Append(currText.ToString & vbCrLf)
        Next

        Return modText.ToString
    End Function


End Module
