Option Strict Off
Option Explicit On

''' <summary>
''' Mailing labels: a sheet of label text boxes (the TextBox control array) that the company
''' screen fills itself, or that frmSelClients fills through totalLabels, ReDimLabelArray,
''' AssignArray and ShowLabels (label height and width in inches, rows and columns a page).
''' Print prints every page of the labels.
''' </summary>
Friend Class frmLabels

    Private Const LEFT_MARGIN As Single = 0.25!
    Private Const TOP_MARGIN As Single = 0.5!

    Public totalLabels As Integer
    Private _Labels() As String = New String() {}
    Private _LabelHeight As Double = 1
    Private _LabelWidth As Double = 2.63
    Private _Rows As Integer = 10
    Private _Cols As Integer = 3
    Private _Page As Integer = 0
    Private _PrintPage As Integer = 0
    Private _Loaded As Integer = 1

    Private ReadOnly Property LabelsPerPage As Integer
        Get
            Return Math.Max(1, _Rows * _Cols)
        End Get
    End Property

    Private ReadOnly Property PageCount As Integer
        Get
            Return Math.Max(1, CInt(Math.Ceiling(_Labels.Length / LabelsPerPage)))
        End Get
    End Property

    Public Sub ReDimLabelArray()
        ReDim _Labels(Math.Max(0, totalLabels) - 1)
    End Sub

    Public Sub AssignArray(ByVal index As Integer, ByVal text As String)
        If index >= _Labels.Length Then ReDim Preserve _Labels(index)
        _Labels(index) = text
    End Sub

    ''' <summary>
    ''' Lays out the first page: labelHeight by labelWidth inches, rows by cols a page.
    ''' </summary>
    Public Sub ShowLabels(ByVal labelHeight As Double, ByVal labelWidth As Double, ByVal rows As Integer, ByVal cols As Integer)
        If labelHeight > 0 Then _LabelHeight = labelHeight
        If labelWidth > 0 Then _LabelWidth = labelWidth
        If rows > 0 Then _Rows = rows
        If cols > 0 Then _Cols = cols
        _Page = 0
        txttotalpages.Text = PageCount.ToString
        ShowPage()
        Me.Show()
        Me.BringToFront()
    End Sub

    Private Sub ShowPage()
        lblPage.Text = "Page " & (_Page + 1) & " of"
        Dim dpiX As Single, dpiY As Single
        Using g As Graphics = Me.CreateGraphics
            dpiX = g.DpiX : dpiY = g.DpiY
        End Using
        For i As Integer = 0 To LabelsPerPage - 1
            If i >= _Loaded Then
                Dim box As New System.Windows.Forms.TextBox
                box.Multiline = True
                pnlPage.Controls.Add(box)
                TextBox.SetIndex(box, CShort(i))
                _Loaded += 1
            End If
            Dim tb As System.Windows.Forms.TextBox = TextBox(CShort(i))
            Dim r As Integer = i \ _Cols
            Dim c As Integer = i Mod _Cols
            tb.Left = CInt((LEFT_MARGIN + c * _LabelWidth) * dpiX)
            tb.Top = CInt((TOP_MARGIN + r * _LabelHeight) * dpiY)
            tb.Width = CInt((_LabelWidth - 0.125) * dpiX)
            tb.Height = CInt((_LabelHeight - 0.125) * dpiY)
            Dim n As Integer = _Page * LabelsPerPage + i
            tb.Text = If(n < _Labels.Length, _Labels(n), String.Empty)
            tb.Visible = True
        Next
        For i As Integer = LabelsPerPage To _Loaded - 1
            TextBox(CShort(i)).Visible = False
        Next
    End Sub

    Private Sub mnuPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrevious.Click
        If _Page > 0 Then
            _Page -= 1
            ShowPage()
        End If
    End Sub

    Private Sub mnuNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNext.Click
        If _Page < PageCount - 1 Then
            _Page += 1
            ShowPage()
        End If
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        ' labels filled in by hand (the company screen) are printed as they stand on the sheet
        If _Labels.Length = 0 Then
            Dim shown As New List(Of String)
            For i As Integer = 0 To _Loaded - 1
                If TextBox(CShort(i)).Visible Then shown.Add(TextBox(CShort(i)).Text)
            Next
            _Labels = shown.ToArray
        End If
        Using dlg As New PrintDialog
            dlg.Document = PrintDocument1
            If dlg.ShowDialog = DialogResult.OK Then
                _PrintPage = 0
                PrintDocument1.Print()
            End If
        End Using
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' page units are hundredths of an inch
        Using font As New Font("Arial", 10)
            For i As Integer = 0 To LabelsPerPage - 1
                Dim n As Integer = _PrintPage * LabelsPerPage + i
                If n >= _Labels.Length Then Exit For
                Dim r As Integer = i \ _Cols
                Dim c As Integer = i Mod _Cols
                Dim rect As New RectangleF(CSng((LEFT_MARGIN + c * _LabelWidth + 0.0625) * 100), CSng((TOP_MARGIN + r * _LabelHeight + 0.0625) * 100),
                                           CSng((_LabelWidth - 0.125) * 100), CSng((_LabelHeight - 0.125) * 100))
                e.Graphics.DrawString(_Labels(n), font, Brushes.Black, rect)
            Next
        End Using
        _PrintPage += 1
        e.HasMorePages = _PrintPage < PageCount
    End Sub

    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

End Class
