' Renders each Page of form elements onto its own page of a PDFsharp document, then saves the
' document to disk. For every page, label sizes and positions are first resolved against the
' labels or lines they reference. Lines, labels with an optional scaled image, fields and checks
' are then drawn in that order through one XGraphics. Element coordinates are held in pixels and
' converted to points as pixels / PageDPI * 72, and lines, checks and text are all shifted 10 pt
' to the right. Labels and fields share WriteText, which measures text against the control width
' and either draws it directly or hands it to PdfWordWrapper.
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports XFontStyle = PdfSharp.Drawing.XFontStyleEx ' PDFsharp 6 names the style enum XFontStyleEx
Imports System.IO

Partial Public Class PdfViewer
    Inherits Control


#Region "Variables"

    ''' <summary>
    ''' Holds the Graphics created from the label most recently measured in DetermineRelationPos. It
    ''' is replaced for each non-empty label, and that label's text is measured with it.
    ''' </summary>
    Dim labelGraphics As Graphics
#End Region

#Region "Functions..."
    ''' <summary>
    ''' Writes all the labels,lines,fields & checks on the PDF page.
    ''' </summary>
    ''' <param name="c_Pages"></param>
    ''' <param name="Filename"></param>
    ''' <remarks></remarks>
    Public Sub CreatePdf(ByVal c_Pages As Dictionary(Of String, Page), ByVal Filename As String)
        Dim graphic = CreateGraphics()
        Dim eachpair As KeyValuePair(Of String, Page)
        Dim l_Page As Page = Nothing
        ' One PdfDocument collects a page per dictionary entry, in the dictionary's enumeration
        ' order. It is saved once, after all pages are drawn.
        Dim document As New PdfDocument()
        For Each eachpair In c_Pages
            l_Page = eachpair.Value
            ' Label sizes and locations are resolved before anything is drawn, because the drawing
            ' loops below read Location and Size directly. Lines, fields and checks are not moved
            ' by this step.
            DetermineRelationPos(l_Page)
            ' Every conversion below is pixels / PageDPI * 72, so a zero DPI would give infinite
            ' coordinates; 120 is used instead.
            If l_Page.PageDPI = 0 Then
                l_Page.PageDPI = 120
            End If

            Dim pdfPage As PdfPage = document.AddPage()
            ' Only these five names, in any letter case, choose a size. Any other value leaves the
            ' new page at the size it already has.
            Select Case l_Page.PageSize.ToLower()
                Case "legal"
                    pdfPage.Size = PageSize.Legal
                Case "letter"
                    pdfPage.Size = PageSize.Letter
                Case "a4"
                    pdfPage.Size = PageSize.A4
                Case "ledger"
                    pdfPage.Size = PageSize.Ledger
                Case "governmentletter"
                    pdfPage.Size = PageSize.GovernmentLetter
            End Select
            ' A page wider than it is long is marked landscape; equal width and length give
            ' portrait.
            If l_Page.PageWidth > l_Page.PageLength Then
                pdfPage.Orientation = PageOrientation.Landscape
            Else
                pdfPage.Orientation = PageOrientation.Portrait
            End If
            ' All drawing for this page goes through this one XGraphics, which works in points.
            ' That is why every element coordinate is converted from pixels first.
            Dim gfxas As XGraphics = XGraphics.FromPdfPage(pdfPage)

            '' Writing lines on the PDF
            For Each eachline As LineElement In l_Page._Lines.Values

                If eachline.Visible Then

                    '' Specify the color of the pen and the width.
                    Dim l_pen As New XPen(XColor.FromKnownColor(XKnownColor.Black))
                    l_pen.Width = 1
                    l_pen.LineJoin = XLineJoin.Round

                    '' Converting the control size/location from pixels to Points
                    Dim sizeinpointX As Double = (eachline.Size.Width / l_Page.PageDPI) * 72
                    Dim sizeinpointY As Double = (eachline.Size.Height / l_Page.PageDPI) * 72
                    Dim locationinpointX As Double = (eachline.Location.X / l_Page.PageDPI) * 72
                    Dim locationinpointY As Double = (eachline.Location.Y / l_Page.PageDPI) * 72

                    ' The same 10 pt shift is applied to checks and text, so elements keep their
                    ' relative placement. CInt rounds the start point to whole points, giving 154
                    ' in the example.
                    Dim l_Start As Point = New Point(CInt(locationinpointX + 10), CInt(locationinpointY))
                    Dim l_end As Point
                    ' A line runs either horizontally or vertically from its start, along its
                    ' larger dimension; a square size counts as vertical. Continuing the example,
                    ' 154 + 360 - 0.68 rounds to an end X of 513.
                    If eachline.Size.Width > eachline.Size.Height Then
                        l_end = New Point(CInt(l_Start.X + sizeinpointX - 0.68), l_Start.Y)
                    Else
                        l_end = New Point(l_Start.X, CInt(l_Start.Y + sizeinpointY - 0.7))
                    End If

                    gfxas.DrawLine(l_pen, New XPoint(l_Start.X, l_Start.Y), New XPoint(l_end.X, l_end.Y))
                End If

            Next eachline '' End "Write Each line on PDF.


            '' Writing the Labels on the PDF.
            For Each label As LabelElement In l_Page._Labels.Values
                Dim format As New XStringFormat()
                Dim _FontStyle As XFontStyle = XFontStyle.Regular


                If label.Visible Then
                    Select Case label.Font.Style
                        Case System.Drawing.FontStyle.Bold
                            _FontStyle = XFontStyle.Bold
                        Case System.Drawing.FontStyle.Italic
                            _FontStyle = XFontStyle.Italic
                        Case System.Drawing.FontStyle.Regular
                            _FontStyle = XFontStyle.Regular
                        Case System.Drawing.FontStyle.Strikeout
                            _FontStyle = XFontStyle.Strikeout
                        Case System.Drawing.FontStyle.Underline
                            _FontStyle = XFontStyle.Underline
                    End Select

                    Dim option1 As XPdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                    Dim Newfont = New System.Drawing.Font(label.Font.FontFamily.Name, CType(label.Font.Size - 1, Single), label.Font.Style, GraphicsUnit.World)
                    Dim labelFont = New XFont(Newfont.FontFamily.Name, Newfont.Size, Newfont.Style, option1)

                    ' Create an XPen to draw the line
                    Dim pdfpen As New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor()))
                    Dim tbrush As XBrush = XBrushes.Black
                    Dim _imageName As String = String.Empty
                    ' AltimageName takes precedence over imageName. An image is drawn only when
                    ' the page's image dictionary holds the chosen name.
                    If Not label.AltimageName = String.Empty Then
                        _imageName = label.AltimageName
                    ElseIf Not label.imageName = String.Empty Then
                        _imageName = label.imageName
                    End If
                    If l_Page._Images.ContainsKey(_imageName) Then
                        Dim imagetodisplay As Bitmap = New Bitmap(l_Page._Images(_imageName))
                        Dim newBitm As Bitmap
                        Dim newGraph As Graphics
                        Dim newXImage As XImage
                        ' The image is shrunk to fit a 115 by 28 pixel box while keeping its
                        ' aspect ratio; ratios below 1 are raised to 1, so small images are never
                        ' enlarged. Example: a 230 x 28 image gives ratioX 2 and ratioY 1, hence
                        ' ratio 2 and a 115 x 14 bitmap.
                        Dim ratioX As Double = CDbl(imagetodisplay.Width) / 115
                        Dim ratioY As Double = CDbl(imagetodisplay.Height) / 28
                        If ratioX < 1 Then
                            ratioX = 1
                        End If
                        If ratioY < 1 Then
                            ratioY = 1
                        End If
                        Dim ratio As Double
                        If ratioX > ratioY Then
                            ratio = ratioX
                        Else
                            ratio = ratioY
                        End If
                        newBitm = New Bitmap(CInt(imagetodisplay.Width / ratio), CInt(imagetodisplay.Height / ratio))
                        ' Copying the source resolution keeps the resampled bitmap's DPI equal to
                        ' the original's.
                        newBitm.SetResolution(imagetodisplay.HorizontalResolution, imagetodisplay.VerticalResolution)
                        newGraph = Graphics.FromImage(newBitm)
                        newGraph.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

                        newGraph.DrawImage(imagetodisplay, New Rectangle(0, 0, CInt(imagetodisplay.Width / ratio), CInt(imagetodisplay.Height / ratio)), 0, 0, imagetodisplay.Width, imagetodisplay.Height, GraphicsUnit.Pixel)
                        newGraph.Dispose()

                        ' The resampled bitmap reaches PDFsharp as PNG bytes in memory, and the
                        ' XImage is built from that stream.
                        Dim pngStream As New MemoryStream() : newBitm.Save(pngStream, Imaging.ImageFormat.Png)
                        newXImage = XImage.FromStream(pngStream)


                        ' A PDF page has no GDI+ Graphics under PDFsharp 6, so these two hints are left out:
                        'gfxas.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                        'gfxas.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                        ' The image goes to the fixed point (10, 0), not to the label's location,
                        ' and its pixel size is used as points.
                        gfxas.DrawImage(newXImage, 10, 0, newBitm.Width, newBitm.Height)
                    End If
                    ' The label's text is drawn after its image, so it lies on top of it.
                    WriteText(label, gfxas, l_Page.PageDPI)

                End If

            Next label


            '' Writing the Fields on the PDF page.
            For Each field As FieldElement In l_Page._Fields.Values
                ' No visibility check is needed here, because WriteText returns at once for
                ' invisible controls.
                WriteText(field, gfxas, l_Page.PageDPI)
            Next field


            '' Writing the checks on the PDF page.
            For Each chk In l_Page._Checks.Values
                Dim format As New XStringFormat()
                If chk.Visible Then

                    Dim Newfont = chk.Font
                    Dim option1 As XPdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
                    Dim checkFont = New System.Drawing.Font(Newfont.FontFamily.Name, Newfont.Size, Newfont.Style, GraphicsUnit.World)
                    Dim chkXFont = New XFont(checkFont.FontFamily.Name, checkFont.Size, checkFont.Style, option1)


                    Dim pen1 As XPen = New XPen(XColor.FromKnownColor(XKnownColor.Black))
                    pen1.Width = 0.5
                    Dim pdfbrush As XBrush = XBrushes.Black
                    Dim objStringF1 As New XStringFormat()
                    objStringF1.Alignment = XStringAlignment.Center
                    Dim tmpchecks As New CheckBox
                    Dim tmpWidth As Short = CShort(tmpchecks.Height)
                    Dim _checkWidth As Double = 0
                    Dim _checkHeight As Double = 0

                    ' The box side is 18 px when either dimension reaches 21 px, otherwise 15 px,
                    ' whatever the check's actual size. Example at 120 DPI: 18 px is 10.8 pt, so
                    ' after the insets below the box is 7.8 pt wide and 7.3 pt high.
                    If chk.Size.Width >= 21 OrElse chk.Size.Height >= 21 Then
                        _checkWidth = (18 / l_Page.PageDPI) * 72
                        _checkHeight = (18 / l_Page.PageDPI) * 72
                    Else
                        _checkWidth = (15 / l_Page.PageDPI) * 72
                        _checkHeight = (15 / l_Page.PageDPI) * 72
                    End If

                    Dim x As Double = (chk.Location.X / l_Page.PageDPI) * 72
                    Dim y As Double = (chk.Location.Y / l_Page.PageDPI) * 72
                    x = x + 10

                    ' The small offsets and the 3 and 3.5 pt reductions inset the drawn square
                    ' within the converted location.
                    Dim _rectangle As New RectangleF(CType(x + 0.7, Single), CType(y + 1.3, Single), CType(_checkWidth - 3, Single), CType(_checkHeight - 3.5, Single))

                    Dim _xrect As New XRect(_rectangle.X, _rectangle.Y, _rectangle.Width, _rectangle.Height)

                    gfxas.DrawRectangle(pen1, _xrect)

                    Dim newFont1 As New XFont(chk.Font.FontFamily.Name, 7.8, XFontStyle.Bold)
                    ' Only a value equal to TRUE, ignoring case, draws the mark; any other value
                    ' leaves the box blank. The X uses a fixed 7.8 pt bold font in the check's
                    ' font family, centred on x + 4.
                    If chk.Value.ToUpper() = "TRUE" Then
                        gfxas.DrawString("X", newFont1, pdfbrush, CType(x + 4, Double), CType(y - 0.85, Double), objStringF1)
                    End If
                End If
            Next

        Next

        '' Saving the PDF.
        If Filename.EndsWith("xfdl") Then
            Filename = Filename.Remove(Filename.Length - 4, 4)
            Filename += "pdf"
        End If
        ' Only an IOException, such as the file being held open by another program, is caught and
        ' reported to the user. Other exceptions propagate to the caller.
        Try
            document.Save(Filename)
        Catch ex As System.IO.IOException
            MsgBox("The pdf file you are trying to save is already opened. Please close it and try again.")
        End Try
    End Sub '' END "CreatePdf" Function.

    ''' <summary>
    ''' Writes the text on the PDF page for each Field.
    ''' </summary>
    ''' <param name="ctrlIn"></param>
    ''' <param name="gfxas"></param>
    ''' <param name="PageDPI"></param>
    ''' <remarks></remarks>
    Private Sub WriteText(ByVal ctrlIn As Control, ByRef gfxas As XGraphics, ByVal PageDPI As Integer)
        ' Invisible controls produce nothing. textFont, at the control's size less 0.5, is used
        ' for measuring and for unwrapped single-line drawing. FontPdf, at size less 1 with the
        ' mapped style, goes to PdfWordWrapper and to per-line drawing.
        If ctrlIn.Visible Then
            Dim format As New XStringFormat()


            Dim _FontStyle As XFontStyle = XFontStyle.Regular
            ' Only a single plain style maps across. A combination such as bold plus italic
            ' matches no case and stays Regular.
            Select Case ctrlIn.Font.Style
                Case System.Drawing.FontStyle.Bold
                    _FontStyle = XFontStyle.Bold
                Case System.Drawing.FontStyle.Italic
                    _FontStyle = XFontStyle.Italic
                Case System.Drawing.FontStyle.Regular
                    _FontStyle = XFontStyle.Regular
                Case System.Drawing.FontStyle.Strikeout
                    _FontStyle = XFontStyle.Strikeout
                Case System.Drawing.FontStyle.Underline
                    _FontStyle = XFontStyle.Underline
            End Select


            Dim option1 As XPdfFontOptions = New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always)
            Dim Newfont = New System.Drawing.Font(ctrlIn.Font.FontFamily.Name, CType(ctrlIn.Font.Size - 0.5, Single), ctrlIn.Font.Style, GraphicsUnit.World)
            Dim textFont = New XFont(Newfont.FontFamily.Name, Newfont.Size, Newfont.Style, option1)

            Dim FontPdf = New XFont(ctrlIn.Font.FontFamily.Name, ctrlIn.Font.Size - 1, _FontStyle)

            '' COnvert the fonts  into XFONT to avoid Line.


            '' Create an XPen to draw the line
            Dim pen1 As XPen = New XPen(XColor.FromKnownColor(Color.Transparent.ToKnownColor()))
            Dim Brush1 As XBrush = XBrushes.Black
            Dim Justify As String = String.Empty
            Dim _alignment As PdfWordWrapper.Alignment
            Dim _TextforTrim As String = String.Empty
            ' _linedefault stays True for fields, while labels take it from SizeSet. It is passed
            ' to PdfWordWrapper.Add and, together with AutoSize, decides whether over-wide text is
            ' wrapped.
            Dim _linedefault As Boolean = True
            Dim _differnce As Integer = 0

            ' A field maps TextAlign to both a justify keyword and a wrapper alignment. A
            ' right-aligned field also gets a 3 pt pull-back, which is used when narrow text is
            ' right-aligned.
            If TypeOf ctrlIn Is FieldElement Then

                Dim fld = DirectCast(ctrlIn, FieldElement)
                _TextforTrim = fld.Value
                Select Case fld.TextAlign
                    Case HorizontalAlignment.Center
                        Justify = "CENTER"
                        _alignment = PdfWordWrapper.Alignment.Center
                    Case HorizontalAlignment.Left
                        Justify = "LEFT"
                        _alignment = PdfWordWrapper.Alignment.Left
                    Case HorizontalAlignment.Right
                        Justify = "RIGHT"
                        _alignment = PdfWordWrapper.Alignment.Right
                        _differnce = 3
                    Case Else
                        Justify = "LEFT"
                        _alignment = PdfWordWrapper.Alignment.Left
                End Select
            ElseIf TypeOf ctrlIn Is LabelElement Then

                Dim lbl = DirectCast(ctrlIn, LabelElement)
                _TextforTrim = lbl.Value
                _linedefault = lbl.SizeSet
                ' Labels use only the column of their ContentAlignment; the vertical part is
                ' ignored. An unmatched value is treated as LEFT for direct drawing but as Justify
                ' for wrapping.
                Select Case lbl._Justify
                    Case ContentAlignment.BottomCenter, ContentAlignment.MiddleCenter, ContentAlignment.TopCenter
                        Justify = "CENTER"
                        _alignment = PdfWordWrapper.Alignment.Center
                    Case ContentAlignment.BottomLeft, ContentAlignment.MiddleLeft, ContentAlignment.TopLeft
                        Justify = "LEFT"
                        _alignment = PdfWordWrapper.Alignment.Left
                    Case ContentAlignment.BottomRight, ContentAlignment.MiddleRight, ContentAlignment.TopRight
                        Justify = "RIGHT"
                        _alignment = PdfWordWrapper.Alignment.Right
                    Case Else
                        Justify = "LEFT"
                        _alignment = PdfWordWrapper.Alignment.Justify

                End Select
            End If
            Dim _fieldwidth As Double
            Dim _TextWidth As Double
            Dim _TextHeight As Double
            Dim _defaultWidth As Double

            ' _fieldSize is the trimmed text measured in points, and _TextWidth is the control
            ' width converted to points; comparing the two decides wrapping. _fieldwidth applies
            ' the DPI conversion again to the measured width, so at 120 DPI it is 0.6 of
            ' _fieldSize.Width.
            Dim _fieldSize As XSize = gfxas.MeasureString(_TextforTrim.Trim(), textFont)
            Dim _stringFieldHeight As New XSize
            _fieldwidth = (_fieldSize.Width / PageDPI) * 72
            _TextWidth = CType(ctrlIn.Width / PageDPI, Double) * 72
            _TextHeight = CType(ctrlIn.Height / PageDPI, Double) * 72
            Dim locationX As Double = (ctrlIn.Location.X / PageDPI) * 72
            locationX += 10

            Dim locationY As Double = (ctrlIn.Location.Y / PageDPI) * 72
            Dim _diff As Double = 0
            Dim _linediff As Double = 1.5
            Dim _sumLocationY As Double
            Dim _smallRectWidth As Double = 0

            Dim default_Height As Double
            Dim underline_Y As Double
            default_Height = textFont.GetHeight()
            ' underline_Y is the step added to locationY after each line of multi-line text. It is
            ' derived from the font height and its descent to x-height ratio, plus 3.5.
            underline_Y = -(default_Height * textFont.Metrics.Descent / textFont.Metrics.XHeight) + 3.5

            '' Spliting the text on different lines to calculate X.
            Dim BreakText As String() = Nothing
            ' Carriage returns and their escaped forms are removed first, so multi-line text
            ' splits on line feeds only. An escaped &#10; is dropped, which joins its neighbouring
            ' lines instead of breaking them.
            _TextforTrim = _TextforTrim.Replace(vbCr, "")
            _TextforTrim = _TextforTrim.Replace("&#xD;", "")
            _TextforTrim = _TextforTrim.Replace("#xD;", "")
            _TextforTrim = _TextforTrim.Replace("&#13;", "")
            _TextforTrim = _TextforTrim.Replace("&#10;", "")
            If _TextforTrim.Contains(vbCr) OrElse _TextforTrim.Contains(vbLf) OrElse _TextforTrim.Contains(vbCrLf) Then
                If _TextforTrim.Contains(vbCr) Then
                    BreakText = Split(_TextforTrim, vbCr, , CompareMethod.Binary)
                ElseIf _TextforTrim.Contains(vbLf) Then
                    BreakText = Split(_TextforTrim, vbLf, , CompareMethod.Binary)
                ElseIf _TextforTrim.Contains(vbCrLf) Then
                    BreakText = Split(_TextforTrim, vbCrLf, , CompareMethod.Binary)
                End If
            End If


            If Not BreakText Is Nothing Then
                ' Each line is drawn below the previous one. In this branch, a line wider than the
                ' control is wrapped unless the control is AutoSize; narrower lines are drawn
                ' directly.
                If Not (_fieldSize.Width > _TextWidth And Not (ctrlIn.AutoSize AndAlso Not _linedefault)) Then
                    Dim jj As Int16

                    For jj = 0 To BreakText.Length - 1
                        _stringFieldHeight = gfxas.MeasureString(BreakText(jj).ToString().Trim(), textFont)
                        If _stringFieldHeight.Width > _TextWidth And Not ctrlIn.AutoSize Then
                            Dim obj As PdfWordWrapper
                            If Justify = "CENTER" Then
                                ' A centred wrap uses a narrower box, taking a quarter of the
                                ' overflow off the control width. Example: width 100 pt and text
                                ' 140 pt give a 90 pt wrapping width. The 1 pt nudges to X and Y
                                ' accumulate with each wrapped line.
                                _smallRectWidth = (_fieldSize.Width - _TextWidth) / 4
                                _smallRectWidth = _TextWidth - _smallRectWidth
                                locationX = locationX + 1
                                locationY = locationY + 1
                                obj = New PdfWordWrapper(gfxas, _smallRectWidth)

                            Else

                                obj = New PdfWordWrapper(gfxas, _TextWidth)
                            End If

                            obj.Add(BreakText(jj).Trim(), FontPdf, Brush1, _linedefault)
                            obj.Process()

                            obj.Draw(gfxas, XUnit.FromPoint(locationX), XUnit.FromPoint(locationY + _linediff), _alignment)
                            locationY = locationY + underline_Y
                        Else
                            If Justify = "CENTER" Then
                                ' For centring, _smallRectWidth is half the free space, and _diff
                                ' works out to the same value. Example: a 100 pt control with a 60
                                ' pt line gives an X offset of 20. _diff carries over to later
                                ' lines and stays 0 for left and right text.
                                _smallRectWidth = (_TextWidth - _stringFieldHeight.Width) / 2
                                _diff = _TextWidth - (_stringFieldHeight.Width + _smallRectWidth)
                            End If

                            gfxas.DrawString(BreakText(jj).ToString(), FontPdf, Brush1, locationX + _diff, locationY + _linediff, format)
                            locationY = locationY + underline_Y
                        End If
                    Next

                ElseIf _fieldSize.Width > _TextWidth Then
                    Dim jj As Int16

                    For jj = 0 To BreakText.Length - 1
                        _stringFieldHeight = gfxas.MeasureString(BreakText(jj).ToString().Trim(), textFont)
                        If _stringFieldHeight.Width > _TextWidth Then
                            Dim obj As PdfWordWrapper
                            If Justify = "CENTER" Then
                                _smallRectWidth = (_fieldSize.Width - _TextWidth) / 4
                                _smallRectWidth = _TextWidth - _smallRectWidth
                                locationX = locationX + 1
                                locationY = locationY + 1
                                obj = New PdfWordWrapper(gfxas, _smallRectWidth)
                            Else
                                obj = New PdfWordWrapper(gfxas, _TextWidth)

                            End If

                            obj.Add(BreakText(jj).Trim(), FontPdf, Brush1, _linedefault)
                            obj.Process()
                            obj.Draw(gfxas, XUnit.FromPoint(locationX), XUnit.FromPoint(locationY + _linediff), _alignment)
                            locationY = locationY + underline_Y
                        Else
                            If Justify = "CENTER" Then
                                _smallRectWidth = (_TextWidth - _stringFieldHeight.Width) / 2
                                _diff = _TextWidth - (_stringFieldHeight.Width + _smallRectWidth)
                            End If
                            gfxas.DrawString(BreakText(jj).ToString(), FontPdf, Brush1, locationX + _diff, locationY + _linediff, format)
                            locationY = locationY + underline_Y
                        End If
                    Next
                End If

            Else

                ' For single-line text the branches are tried in order. Text is wrapped when too
                ' wide, unless an AutoSize label has SizeSet false; otherwise it is wrapped by the
                ' DPI-scaled width for non-AutoSize controls. Failing both, it is drawn in one
                ' piece, offset for alignment.
                If _fieldSize.Width > _TextWidth And Not (ctrlIn.AutoSize AndAlso Not _linedefault) Then
                    Dim obj As PdfWordWrapper
                    If Justify = "CENTER" Then
                        _smallRectWidth = (_fieldSize.Width - _TextWidth) / 4
                        _smallRectWidth = _TextWidth - _smallRectWidth
                        locationX = locationX + 1
                        locationY = locationY + 1
                        obj = New PdfWordWrapper(gfxas, _smallRectWidth)
                    Else
                        obj = New PdfWordWrapper(gfxas, _TextWidth)
                    End If

                    obj.Add(_TextforTrim.Trim(), FontPdf, Brush1, _linedefault)
                    obj.Process()
                    ' Wrapped single-line text is drawn at locationY, without the 1.5 pt _linediff
                    ' used elsewhere.
                    obj.Draw(gfxas, XUnit.FromPoint(locationX), XUnit.FromPoint(locationY), _alignment)

                ElseIf _fieldwidth > _TextWidth And Not ctrlIn.AutoSize Then

                    Dim obj As PdfWordWrapper
                    If Justify = "CENTER" Then
                        _smallRectWidth = (_fieldSize.Width - _TextWidth) / 4
                        _smallRectWidth = _TextWidth - _smallRectWidth
                        locationX = locationX + 1
                        locationY = locationY + 1
                        obj = New PdfWordWrapper(gfxas, _smallRectWidth)
                    Else
                        obj = New PdfWordWrapper(gfxas, _TextWidth)
                    End If

                    obj.Add(_TextforTrim.Trim(), FontPdf, Brush1, _linedefault)
                    obj.Process()
                    obj.Draw(gfxas, XUnit.FromPoint(locationX), XUnit.FromPoint(locationY), _alignment)
                ElseIf _fieldSize.Width > _TextWidth Then
                    Select Case Justify
                        Case "CENTER"
                            _smallRectWidth = (_TextWidth - _fieldSize.Width) / 2
                            _diff = _TextWidth - (_fieldSize.Width + _smallRectWidth)
                            locationX += _diff
                            locationY += _linediff
                        Case "RIGHT"
                            locationY += _linediff
                    End Select

                    gfxas.DrawString(_TextforTrim, textFont, Brush1, locationX, locationY, format)
                ElseIf _TextWidth > _fieldSize.Width Then
                    Select Case Justify
                        Case "CENTER"
                            _smallRectWidth = (_TextWidth - _fieldSize.Width) / 2
                            _diff = _TextWidth - (_fieldSize.Width + _smallRectWidth)
                            locationX += _diff
                            locationY += _linediff
                        Case "RIGHT"
                            _diff = _TextWidth - _fieldSize.Width
                            locationX += _diff - _differnce
                            locationY += _linediff
                    End Select

                    gfxas.DrawString(_TextforTrim, textFont, Brush1, locationX, locationY, format)
                Else
                    Select Case Justify
                        Case "CENTER"
                            format.Alignment = XStringAlignment.Center
                            locationX += 2
                        Case "LEFT"
                            format.Alignment = XStringAlignment.Near
                            locationX -= 2
                        Case "RIGHT"
                            format.Alignment = XStringAlignment.Far
                            locationX -= 1
                    End Select

                    gfxas.DrawString(_TextforTrim, textFont, Brush1, locationX, locationY + 1, format)
                End If
            End If
        Else
            Return
        End If
    End Sub '' End "WritingText" Function.

    ''' <summary>
    ''' Calculates the x and Y axis values for the PDF page.
    ''' </summary>
    ''' <param name="l_Page"></param>
    ''' <remarks></remarks>
    Private Sub DetermineRelationPos(ByVal l_Page As Page)
        ' refControlName persists across iterations and holds the reference name of the last
        ' non-empty label processed. Blank labels inherit it, so the enumeration order of
        ' _Elements matters.
        Dim _PositionName As String = String.Empty
        Dim _AlignName As String = String.Empty
        Dim alignrefName As String = String.Empty
        Dim refName As String = String.Empty
        Dim refControlName As String = String.Empty
        Dim offsetX As Short = 0
        Dim offsetY As Short = 0
        For Each item As IElement In l_Page._Elements.Values
            _PositionName = String.Empty
            _AlignName = String.Empty
            alignrefName = String.Empty
            refName = String.Empty
            Select Case item.Type
                Case IElement.ElementType.Label
                    Dim label As LabelElement = DirectCast(item, LabelElement)
                    ' The label is re-read from _Labels by name, so every label element must also
                    ' be in that dictionary; a missing name throws KeyNotFoundException.
                    label = l_Page._Labels(label.Name)
                    Dim str_X_Y_Mod As String
                    If label.Value.Trim() = String.Empty Then
                        ' The position modifier is read into a local, given the carried reference
                        ' name and assigned back. A blank label is neither measured nor moved.
                        Dim Mod1 As ControlModifiers.PositionalMod = label.PosModifier
                        Mod1.refControlName = refControlName
                        label.PosModifier = Mod1
                    Else
                        _PositionName = label.PosModifier.PositionName
                        refName = label.PosModifier.refControlName
                        alignrefName = label.AlignMod.refControlName
                        _AlignName = label.AlignMod.AlignName

                        offsetX = label.CtrlOffset.offsetx
                        offsetY = label.CtrlOffset.offsetY
                        Dim offset As New Point(CType(offsetX, Integer), CType(offsetY, Integer))
                        Me.labelGraphics = label.CreateGraphics()
                        If Not labelGraphics Is Nothing Then
                            refControlName = refName
                            ' Appending two dots makes trailing spaces in the value count in the
                            ' measurement, and a quarter of the dots' width is then taken off.
                            ' Example: 40 px for the value with dots and 8 px for the dots alone
                            ' give a width of 38.
                            str_X_Y_Mod = String.Concat(label.Value, "..")
                            Dim Size_1 As Size = CType(Me.labelGraphics.MeasureString(str_X_Y_Mod, label.Font).ToSize(), Size)
                            Size_1.Width = CInt(Size_1.Width - Me.labelGraphics.MeasureString("..", label.Font).Width / 4)
                            label.Size = Size_1

                            ' A value that measures to nothing still gets a 2 x 14 size. That
                            ' keeps its Size non-empty, so it can still serve as a reference in
                            ' SetLocation.
                            If label.Size.IsEmpty Then
                                label.Size = New System.Drawing.Size(2, 14)
                                CType(label, Control).Size = New System.Drawing.Size(2, 14)
                            End If
                            CType(label, Label).AutoSize = True
                            ' The new location comes from the referenced label or line plus the
                            ' control offset. With no usable reference, SetLocation yields the
                            ' origin (0, 0).
                            label.Location = SetLocation(l_Page, label, refName, _PositionName, offset)
                        End If
                    End If
                ' Lines, fields and checks are cast but left unchanged; only labels are
                ' positioned.
                Case IElement.ElementType.Line
                    Dim line As LineElement = DirectCast(item, LineElement)

                Case IElement.ElementType.Field
                    Dim field As FieldElement = DirectCast(item, FieldElement)

                Case IElement.ElementType.Check
                    Dim chk As CheckElement = DirectCast(item, CheckElement)

            End Select

        Next
    End Sub '' End "DetermineRealtionPos" Function.

#Region "Declarations"

#End Region


#Region "Function for setLocation"


    ''' <summary>
    ''' Sets the location of the Control based on the Reference control name.
    ''' </summary>
    ''' <param name="l_Page"></param>
    ''' <param name="elem"></param>
    ''' <param name="RefCtrlName"></param>
    ''' <param name="strPosMod"></param>
    ''' <param name="offset"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetLocation(ByRef l_Page As Page, ByVal elem As IElement, ByVal RefCtrlName As String, ByVal strPosMod As String, ByVal offset As Point) As Point

        ' graphic is used only to re-measure a referenced label when placing after it.
        Dim graphic = CreateGraphics()

        Dim strSizeFunc As String = String.Empty

        Dim position As Point
        ' A label reference wins over a line of the same name. It is used only when both its
        ' Location and Size are non-empty, so a reference still at (0, 0) counts as unplaced.
        If l_Page._Labels.ContainsKey(RefCtrlName) Then
            Dim plabel As LabelElement = l_Page._Labels(RefCtrlName)
            If Not (plabel.Location.IsEmpty OrElse plabel.Size.IsEmpty) Then
                Select Case strPosMod.ToLower()
                    ' after re-measures and resizes the reference label the same way
                    ' DetermineRelationPos does. It then places the element 2.4 px past the
                    ' label's right edge, rounded, at the label's Y plus offset.Y; offset.X is not
                    ' applied. Example: a reference at X 100 with width 38 gives X 140.
                    Case "after"
                        strSizeFunc = String.Concat(plabel.Value, "..")
                        Dim Size_1 As Size = CType(graphic.MeasureString(strSizeFunc, plabel.Font).ToSize(), Size)
                        Size_1.Width = CInt(Size_1.Width - graphic.MeasureString("..", plabel.Font).Width / 4)
                        plabel.Size = Size_1
                        position = New Point(CInt(plabel.Location.X + plabel.Width + 2.4), plabel.Location.Y + offset.Y)
                        Return position
                    ' before puts the element's right edge at the reference's left edge, shifted
                    ' by offset.X, at the reference's Y without offset.Y.
                    Case "before"
                        position = New Point(CInt(plabel.Location.X - elem.Size.Width + offset.X), plabel.Location.Y)
                        Return position
                End Select
            End If
        End If
        If l_Page._Lines.ContainsKey(RefCtrlName) Then
            Dim linela As LineElement = l_Page._Lines(RefCtrlName)
            If Not (linela.Location.IsEmpty OrElse linela.Size.IsEmpty) Then
                Select Case strPosMod.ToLower()
                    Case "after"
                        ' Relative to a line, the element sits 10 px above the line's Y with both
                        ' offsets applied, either just past the line's right end or ending at its
                        ' left end.
                        position = New Point(CInt((linela.Location.X + linela.Width) + offset.X), (linela.Location.Y - 10) + offset.Y)
                        Return position
                    Case "before"
                        position = New Point(CInt(linela.Location.X - elem.Size.Width + offset.X), (linela.Location.Y + offset.Y) - 10)
                        Return position
                    Case Else

                End Select
            Else

            End If
        Else

        End If

        ' Reached when no reference matches, the reference is unplaced, or the modifier is neither
        ' after nor before in any case. position is then the default Point (0, 0).
        Return position
    End Function '' End "SetLocation" Function.
#End Region

#End Region


End Class '' End "PdfViewer" Class.
