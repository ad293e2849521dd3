Imports System
Imports System.IO
Imports System.Object
Imports System.Math
Imports System.Data.OleDb
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports LoggingUtils.ApplicationLogging
Imports System.Linq

Partial Module modGlobal

    ''' <summary>
    ''' Matching ignores case; any name not listed throws ArgumentOutOfRangeException rather than
    ''' returning a default.
    ''' </summary>
    Private Function GetSQLType(ByVal type As String) As String
        ' Method to map access types (on criteria form) to SQL Types in order to correctly 
        ' create fields in temptables
        ' ToUpper is used to assure a match regardless of what the input string is as far as case is concerned.
        Select Case type.ToUpper

            Case "BOOLEAN", "BOOL"
                Return "smallint" ' treat this as yes/no field

            Case "CURRENCY", "MONEY"
                Return "money"

            Case "DATE"
                Return "datetime"

            Case "FLOAT"
                Return "float"

            Case "INTEGER", "INT"
                Return "int"

            Case "LONG", "BIGINT"
                Return "bigint" ' same as Number(16) in OleDb

            Case "MEMO", "NTEXT"
                Return "ntext"

            Case "SMALLDATETIME", "SMALLDATE"
                Return "smalldatetime"

            Case "TEXT", "NVARCHAR"
                Return "nvarchar" ' lets leave off the length as default is 1

            Case "BINARY", "BIN"
                Return "bit" ' shd take 1 bit only for binary values

            Case "BIT"
                Return "bit"

            Case "BYTE"
                Return "byte" ' same as Number(1) in OleDb

            Case "CHAR", "CHR"
                Return "char" ' lets leave off the length as default is 1

            Case "DECIMAL", "DEC"
                Return "decimal (18,2)" ' same as Number(Decimal) in OleDb

            Case "DOUBLE"
                Return "float" ' double in OleDB (Number(Double))

            Case "IMAGE", "IMG"
                Return "image"

            Case "NUMERIC", "NUMBER", "NUM"
                Return "numeric"

            Case "TIME", "TIMESTAMP"
                Return "timestamp"

            Case Else
                Throw New ArgumentOutOfRangeException("type", type, _
                    "The value supplied was not recognized as a valid SQL type." &
                    vbNewLine & vbNewLine & _
                    "Please check to make sure the type is spelled correctly " & _
                    "and is supported by this method.")
        End Select
    End Function

    ''' <summary>
    ''' Unlike GetSQLType, matching here is case sensitive, and any unlisted name falls back to " 0
    ''' ". Values are padded with spaces for splicing into SQL text.
    ''' </summary>
    Function GetDefaultValue(ByVal type As String) As String
        ' method returns a default value when we are unable to connect to the COB for some reason
        Select Case type

            Case "Boolean"
                Return " 0 " ' treat this as yes/no field

            Case "Byte"
                Return " 0 " ' byte corresponds to number field in access (1 byte)

            Case "Char"
                Return " '' "

            Case "Date"
                Return " '' "

            Case "Decimal"
                Return " 0 "

            Case "Double"
                Return " 0 "

            Case "Integer"
                Return " 0 "

            Case "Long"
                Return " 0 "

            Case "Text"
                Return " '' "

            Case "Currency"
                Return " 0 "

            Case "Memo"
                Return " '' "

            Case Else
                Return " 0 "
        End Select
    End Function

    ''' <summary>
    ''' fldNames and fldTypes are read in parallel by position, so fldTypes needs at least as many
    ''' entries as fldNames or the loop throws IndexOutOfRangeException.
    ''' </summary>
    Sub CheckAndAddField(ByVal tblName As String, ByVal fldNames() As String, ByVal fldTypes() As String, ByVal cnnStr As String)

        ' This Method Determines If The passed field exists on the passed table
        Dim cnn As New OleDbConnection(cnnStr)
        cnn.Open()
        Dim dt As New DataTable
        Dim cmd As OleDbCommand = cnn.CreateCommand
        Dim SQLSel As String = "Select TOP 1 * from " & tblName
        Dim da As New OleDbDataAdapter(SQLSel, cnn)
        ' Fill builds the columns from the table schema even when the table has no rows, so TOP 1
        ' is enough to learn which fields exist.
        da.Fill(dt)

        ' Create Column If Necessary
        Dim i As Integer = 0
        For Each str As String In fldNames
            If dt.Columns.IndexOf(str) = -1 Then ' Field Does Not Exist--Create It
                ' Table and field names are bracketed so that names with spaces or reserved words
                ' still parse; the type text is inserted as given.
                cmd.CommandText = "ALTER TABLE [" & tblName & "] ADD [" & str & "] " & fldTypes(i)
                cmd.ExecuteNonQuery()
            End If
            i += 1
        Next

        ' Close And Dispose Of Objects
        dt.Dispose()
        cnn.Close()
        cnn.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only when the file exists and cannot be opened with an exclusive read/write
    ''' lock; a missing file returns False.
    ''' </summary>
    Function FileInUse(ByVal sFile As String) As Boolean
        Dim fFile As Short
        Dim e As Exception

        If File.Exists(sFile) Then
            Try
                fFile = FreeFile()
                FileOpen(fFile, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                FileClose(fFile)
                Return False
            Catch e
                Return True
            End Try
        Else
        End If

    End Function

    Sub CheckAcordDDFields()

        Dim GlobalConstr As String = _
            "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & My.Application.Info.DirectoryPath & _
            "\AcordDD.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"

        Dim strFldNames As String = "HoForm,dwelling,otherstruc,prop,AddLiv,loss,liab,med,const,yrbuilt,sqft,room,roof,alarm,swim,fire,replace,ded"
        ' The order of these names must match the order of the type entries built below.
        Dim fldNames() As String = Split(strFldNames, ",")
        ' The types are split on commas, so no entry may contain a comma itself (a type like
        ' "decimal (18,2)" would be cut in two). Each doubled quote pair writes one quote
        ' character into the SQL.
        Dim strFldTypes As String = "Text(50) NULL DEFAULT """""
        strFldTypes &= ",currency NULL DEFAULT 0" ' dwelling
        strFldTypes &= ",currency NULL DEFAULT 0" ' otherstruc
        strFldTypes &= ",currency NULL DEFAULT 0" ' prop
        strFldTypes &= ",currency NULL DEFAULT 0" ' AddLiv
        strFldTypes &= ",currency NULL DEFAULT 0" ' loss
        strFldTypes &= ",currency NULL DEFAULT 0" ' liab
        strFldTypes &= ",currency NULL DEFAULT 0" ' med
        strFldTypes &= ",currency NULL DEFAULT 0" ' const
        strFldTypes &= ",Text(50) NULL DEFAULT """"" ' yrbuilt
        strFldTypes &= ",Text(50) NULL DEFAULT """"" ' sqft
        strFldTypes &= ",Text(50) NULL DEFAULT """"" ' room
        strFldTypes &= ",Text(50) NULL DEFAULT """"" ' roof
        strFldTypes &= ",Text(50) NULL DEFAULT """"" ' alarm
        strFldTypes &= ",number NULL DEFAULT 0" ' swim
        strFldTypes &= ",number NULL DEFAULT 0" ' fire
        strFldTypes &= ",number NULL DEFAULT 0" ' replace
        strFldTypes &= ",number NULL DEFAULT 0" ' ded
        strFldTypes &= ",currency NULL DEFAULT 0" ' Premium
        Dim fldTypes() As String = Split(strFldTypes, ",")

        CheckAndAddField("tempInfo", fldNames, fldTypes, GlobalConstr)

    End Sub

    Function FirstTimeToday() As Boolean

        Dim myFile As String = My.Application.Info.DirectoryPath & "\last.txt"
        Dim fi As New FileInfo(myFile)

        Dim firstTime As Boolean

        Try
            Dim currentDate As String = String.Empty
            ' Written month first, for example month 3, day 7 becomes "3/7/" followed by the year,
            ' which the invariant culture parses back in the same order.
            Dim currentDateString As String = _
                LocalTime.Date.Month.ToString & "/" & _
                LocalTime.Date.Day.ToString & "/" & _
                LocalTime.Date.Year.ToString

            Dim sw As StreamWriter

            If fi.Exists Then
                Using oRead As StreamReader = New StreamReader(myFile)
                    ' Every line is concatenated, so only a file holding a single date line
                    ' parses.
                    While oRead.EndOfStream <> True
                        currentDate += oRead.ReadLine
                    End While
                    oRead.Close()
                End Using
            Else
                currentDate = String.Empty
            End If

            If Not currentDate = String.Empty Then
                Dim dtPrevious As DateTime = DateTime.Parse(currentDate, System.Globalization.CultureInfo.InvariantCulture)
                ' Only an earlier stored date counts as a new day; a stored date later than
                ' LocalTime.Date returns False and leaves the file unchanged.
                If dtPrevious < LocalTime.Date Then
                    firstTime = True
                Else
                    firstTime = False
                End If
            Else
                firstTime = True
            End If

            If firstTime Then
                If Not fi.Exists Then
                    sw = fi.CreateText
                Else
                    fi.Delete()
                    sw = fi.CreateText
                End If

                sw.WriteLine(currentDateString)
                sw.Flush()
                sw.Close()
            End If
        Catch w As Exception
            Logging.Log(w.ToString)
            MsgBox(w.Message, MsgBoxStyle.Information, "Error: has run already today?")
            firstTime = True
        End Try
        Return firstTime

    End Function

End Module
