Imports System.Drawing.Printing

Partial Friend Class RichTextBoxPrintCtrl

    Private _PrintDocument As PrintDocument
    Private _PrintText As String = String.Empty
    Private _PrintPosition As Integer

    ''' <summary>
    ''' The document SelPrint prints through (a new one until a caller sets its own): each page
    ''' takes as much of the text as fits inside the page margins.
    ''' </summary>
    Public Property PrintDocument As PrintDocument
        Get
            If _PrintDocument Is Nothing Then PrintDocument = New PrintDocument()
            Return _PrintDocument
        End Get
        Set(ByVal value As PrintDocument)
            If _PrintDocument IsNot Nothing Then RemoveHandler _PrintDocument.PrintPage, AddressOf PrintPage
            _PrintDocument = value
            If _PrintDocument IsNot Nothing Then AddHandler _PrintDocument.PrintPage, AddressOf PrintPage
        End Set
    End Property

    ''' <summary>
    ''' Prints the selected text, or all of it when nothing is selected.
    ''' </summary>
    Public Sub SelPrint()
        _PrintText = If(SelectionLength > 0, SelectedText, Text)
        _PrintPosition = 0
        PrintDocument.Print()
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim rest As String = _PrintText.Substring(_PrintPosition)
        Dim fitted, lines As Integer
        Dim area As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height)
        e.Graphics.MeasureString(rest, Font, area, StringFormat.GenericTypographic, fitted, lines)
        e.Graphics.DrawString(rest.Substring(0, fitted), Font, New SolidBrush(ForeColor), e.MarginBounds, StringFormat.GenericTypographic)
        _PrintPosition += fitted
        e.HasMorePages = fitted > 0 AndAlso _PrintPosition < _PrintText.Length
    End Sub

End Class
