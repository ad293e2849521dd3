''' <summary>
''' Collects coded result messages in a DataTable named "ReturnValue" with Code, Message and
''' ReferenceID columns. The constructor builds the empty table, and each AddReturnValueMessage call
''' appends one row, which callers read through Results.
''' </summary>
Public Class ParsingResults

Public Enum ErrorType
Unspecified = -1
FormatNotSupported = -2
End Enum

#Region "Properties"

    Private _Results As DataTable
    Public Property Results() As DataTable
        Get
            Return _Results
        End Get
        Set(ByVal value As DataTable)
            _Results = value
        End Set
    End Property

#End Region 'END Properties

#Region "Public Methods"

    Public Sub New()
        ' Building the table here lets AddReturnValueMessage add rows straight after construction.
        Me.Results = Me.CreateReturnDataTable
    End Sub

#End Region 'END -- Public Methods

#Region "Private Methods"

    Private Function CreateReturnDataTable() As DataTable
        Dim newDT As DataTable
        newDT = New DataTable("ReturnValue")

        newDT.Columns.Add(New DataColumn("Code", GetType(System.Int32)))
        newDT.Columns.Add(New DataColumn("Message", GetType(System.String)))

        'Reference Identifier
        newDT.Columns.Add(New DataColumn("ReferenceID", GetType(System.Int32)))

        Return newDT
    End Function

    Public Sub AddReturnValueMessage(Code As Int32, Message As String, RefID As Int32)
        ' NewRow takes its columns from whatever table Results holds now, so a replacement table
        ' without these three column names makes the Item assignments throw.
        Dim newRow As DataRow = Me.Results.NewRow
        newRow.Item("Code") = Code
        newRow.Item("Message") = Message
        newRow.Item("ReferenceID") = RefID

        Me.Results.Rows.Add(newRow)
    End Sub

#End Region 'END -- Private Methods

End Class
