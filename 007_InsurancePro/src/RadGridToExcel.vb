' Exports a Telerik RadGridView to a file in the XML Spreadsheet format that Excel opens, after
' asking the user for a path. Export builds the workbook in one pass with an XmlTextWriter. It
' writes two named styles, then column definitions taken from the first row's cells, then a header
' row of captions. Each grid row follows, with every cell typed as DateTime, Number, Boolean or
' String according to its column's DataType. Hidden columns are skipped unless ExportHiddenColumns
' is True. Once the writer is closed, TryToOpenFile can launch Excel on the file, falling back to
' selecting it in Explorer.
Imports System.IO
Imports System.Xml
Imports Telerik.WinControls.UI

Public Module RadGridToExcel

    Public Sub Export(ByVal grid As RadGridView, ByVal OpenFile As Boolean, ByVal ExportHiddenRows As Boolean, ByVal ExportHiddenColumns As Boolean)
        Dim Path As String = String.Empty
        ' OverwritePrompt asks before replacing an existing file. AddExtension appends the chosen
        ' filter's extension when the typed name has none.
        Dim _OpenFileDialog As New SaveFileDialog()
        _OpenFileDialog.OverwritePrompt = True
        _OpenFileDialog.AddExtension = True
        _OpenFileDialog.AutoUpgradeEnabled = True
        ' Both filter choices receive the same XML content; only the extension differs.
        _OpenFileDialog.Filter = "Microsoft Excel|*.xls|XML|*.xml"
        _OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        _OpenFileDialog.ValidateNames = True
        ' Cancelling returns before any file is created or any program is started.
        If (_OpenFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Path = _OpenFileDialog.FileName
        Else
            Exit Sub
        End If

        Dim writer As XmlTextWriter = Nothing
        Try
            ' The file is written in the system's default ANSI code page rather than UTF-8.
            writer = New XmlTextWriter(Path, System.Text.Encoding.Default)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 4
            writer.WriteStartDocument()
            ' The spreadsheet namespace is the default for elements. Default namespaces do not
            ' apply to attributes, so the ss prefix is declared here, and attributes written in
            ' that namespace later come out as ss:ID, ss:Format and so on.
            writer.WriteStartElement("Workbook", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("xmlns", "ss", Nothing, "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("xmlns", "x", Nothing, "urn:schemas-microsoft-com:office:excel")

            ' Two styles are defined once and referenced by ID from the Column elements: General
            ' Date for DateTime columns and Currency for Decimal columns.
            writer.WriteStartElement("Styles", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteStartElement("Style", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("ID", "urn:schemas-microsoft-com:office:spreadsheet", "octopusDateTimeStyle")
            writer.WriteStartElement("NumberFormat", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("Format", "urn:schemas-microsoft-com:office:spreadsheet", "General Date")
            writer.WriteEndElement()
            writer.WriteEndElement()

            writer.WriteStartElement("Style", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("ID", "urn:schemas-microsoft-com:office:spreadsheet", "octopusDecimalStyle")
            writer.WriteStartElement("NumberFormat", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("Format", "urn:schemas-microsoft-com:office:spreadsheet", "Currency")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()

            writer.WriteStartElement("Worksheet", "urn:schemas-microsoft-com:office:spreadsheet")
            writer.WriteAttributeString("Name", "urn:schemas-microsoft-com:office:spreadsheet", "Sheet")
            writer.WriteStartElement("Table", "urn:schemas-microsoft-com:office:spreadsheet")

            ' Widths and styles are taken from the first row's cells. An empty grid therefore gets
            ' no Column elements, only the header row.
            If grid.Rows.Count > 0 Then
                For Each _gridViewCellInfo As GridViewCellInfo In grid.Rows(0).Cells
                    If _gridViewCellInfo.ColumnInfo.IsVisible OrElse ExportHiddenColumns Then
                        writer.WriteStartElement("Column", "urn:schemas-microsoft-com:office:spreadsheet")
                        ' Every exported column gets the same fixed width of 110.
                        writer.WriteAttributeString("Width", "urn:schemas-microsoft-com:office:spreadsheet", "110")
                        ' Columns of any other type get no StyleID, so Excel applies its default
                        ' format to them.
                        If _gridViewCellInfo.ColumnInfo.DataType Is GetType(DateTime) Then
                            writer.WriteAttributeString("StyleID", "urn:schemas-microsoft-com:office:spreadsheet", "octopusDateTimeStyle")
                        ElseIf _gridViewCellInfo.ColumnInfo.DataType Is GetType(Decimal) Then
                            writer.WriteAttributeString("StyleID", "urn:schemas-microsoft-com:office:spreadsheet", "octopusDecimalStyle")
                        End If
                        writer.WriteEndElement()
                    End If
                Next
            End If

            writer.WriteStartElement("Row", "urn:schemas-microsoft-com:office:spreadsheet")
            ' Header cells are always String cells holding HeaderText. They use the same
            ' visibility test as the data loop, so both loops export the same set of columns.
            For Each _dataColumn As GridViewDataColumn In grid.Columns
                If _dataColumn.IsVisible OrElse ExportHiddenColumns Then
                    writer.WriteStartElement("Cell", "urn:schemas-microsoft-com:office:spreadsheet")
                    writer.WriteStartElement("Data", "urn:schemas-microsoft-com:office:spreadsheet")
                    writer.WriteAttributeString("Type", "urn:schemas-microsoft-com:office:spreadsheet", "String")
                    writer.WriteString(_dataColumn.HeaderText)
                    writer.WriteEndElement()
                    writer.WriteEndElement()
                End If
            Next
            writer.WriteEndElement()

            For Each _dataRow As GridViewDataRowInfo In grid.Rows
                writer.WriteStartElement("Row", "urn:schemas-microsoft-com:office:spreadsheet")
                For Each _gridViewCellInfo As GridViewCellInfo In _dataRow.Cells
                    If _gridViewCellInfo.ColumnInfo.IsVisible OrElse ExportHiddenColumns Then
                        ' Date values are written in the sortable "s" pattern with ".000"
                        ' appended, giving yyyy-MM-ddTHH:mm:ss.000 as the DateTime cell type
                        ' expects. A value that is not a Date makes DirectCast throw, and the
                        ' Catch below reports it.
                        If _gridViewCellInfo.ColumnInfo.DataType Is GetType(System.DateTime) Then
                            writer.WriteStartElement("Cell", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteStartElement("Data", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteAttributeString("Type", "urn:schemas-microsoft-com:office:spreadsheet", "DateTime")
                            Dim _date As Date = DirectCast(_gridViewCellInfo.Value, Date)
                            writer.WriteString(_date.ToString("s") & ".000")
                            writer.WriteEndElement()
                            writer.WriteEndElement()
                        ElseIf _gridViewCellInfo.ColumnInfo.DataType Is GetType(Long) OrElse _gridViewCellInfo.ColumnInfo.DataType Is GetType(Integer) OrElse _gridViewCellInfo.ColumnInfo.DataType Is GetType(Decimal) Then
                            writer.WriteStartElement("Cell", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteStartElement("Data", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteAttributeString("Type", "urn:schemas-microsoft-com:office:spreadsheet", "Number")
                            writer.WriteString(_gridViewCellInfo.Value.ToString())
                            writer.WriteEndElement()
                            writer.WriteEndElement()
                        ElseIf _gridViewCellInfo.ColumnInfo.DataType Is GetType(Boolean) Then
                            writer.WriteStartElement("Cell", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteStartElement("Data", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteAttributeString("Type", "urn:schemas-microsoft-com:office:spreadsheet", "Boolean")
                            ' The Object value is converted implicitly to Boolean and written as 1
                            ' or 0, the form the Boolean cell type uses.
                            Dim _boolean As Boolean = _gridViewCellInfo.Value
                            If _boolean Then
                                writer.WriteString("1")
                            Else
                                writer.WriteString("0")
                            End If
                            writer.WriteEndElement()
                            writer.WriteEndElement()
                        Else
                            ' Every remaining column type is written as its ToString text in a
                            ' String cell.
                            writer.WriteStartElement("Cell", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteStartElement("Data", "urn:schemas-microsoft-com:office:spreadsheet")
                            writer.WriteAttributeString("Type", "urn:schemas-microsoft-com:office:spreadsheet", "String")
                            writer.WriteString(_gridViewCellInfo.Value.ToString())
                            writer.WriteEndElement()
                            writer.WriteEndElement()
                        End If
                    End If
                Next
                writer.WriteEndElement()
            Next

            ' Closes every element still open: Table, Worksheet and Workbook.
            writer.WriteEndDocument()
        Catch ex As Exception
            ' The error is shown to the user and not rethrown. When OpenFile is True, the code
            ' below still tries to open whatever part of the file was written.
            MessageBox.Show(String.Format("Error while Exporting: {0}", ex.Message))
        Finally
            ' Runs after success or failure, flushing the writer and releasing the file handle.
            If writer IsNot Nothing Then
                writer.Close()
            End If
        End Try

        If OpenFile Then
            TryToOpenFile(Path)
        End If
    End Sub

    ''' <summary>
    ''' Wraps the path in double quotes so spaces reach Excel as one argument. If starting excel.exe
    ''' fails, it opens Explorer with the file selected. Only if that also fails does it throw,
    ''' keeping the second error's message.
    ''' </summary>
    Public Sub TryToOpenFile(ByVal filename As String)
        Try
            System.Diagnostics.Process.Start("excel.exe", Chr(34) & filename & Chr(34))
        Catch ex1 As Exception
            Try
                System.Diagnostics.Process.Start("explorer.exe", String.Format("/select,{0}", filename))
            Catch ex2 As Exception
                Throw New Exception(String.Format("File has been saved, but cannot be opened. Error: {0}", ex2.Message))
            End Try
        End Try
    End Sub

End Module
