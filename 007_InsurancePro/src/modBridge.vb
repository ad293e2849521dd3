' Turns an external policy file into a saved policy record and gives back that record's
' identifier, or a negative code when it cannot. BridgeFromFile first sends the whole file text to
' the remote bridging service and condenses the service's reply through HandleDataTableResponse.
' Only when that reply is -2 does it fall back to handling chosen by the source format, where
' BridgeFromAccuAuto parses the file line by line into one new bridgeInfo row. That parser works
' through the module-level datUpdate recordset and uses datOther for name-to-ID lookups. Callers
' get the identifier on success, -1 on most failures, and -2 when the service asked for local
' handling of a format that has none here.
Imports PRISATRO.IP.Service.Common
Imports System.IO
Imports System.Text

Module modBridge
	Dim ds As DataSet = Nothing
	''' <summary>
	''' Shared across calls: on each run the local parser points it at an empty bridgeInfo result
	''' set and adds the one new row to it.
	''' </summary>
	Dim datUpdate As New IPDataControls.IPDataSet
	''' <summary>
	''' Scratch recordset for the agent and company name lookups inside BridgeFromAccuAuto; its
	''' RecordSource is replaced before each query.
	''' </summary>
	Dim datOther As New IPDataControls.IPDataSet
    ''' <summary>
    ''' Holds one BridgeSource per eBridgeSource value, filled by the module initializer below.
    ''' </summary>
    Public lstSources As List(Of BridgeSource) = Nothing

	''' <summary>
	''' A module's Sub New runs once, before any member is first used, so lstSources is filled
	''' before other code can read it; GetValues yields the enum members in ascending order of their
	''' underlying values.
	''' </summary>
	Sub New()
        lstSources = New List(Of BridgeSource)

        For Each eBrSource As eBridgeSource In [Enum].GetValues(GetType(eBridgeSource))
            lstSources.Add(New BridgeSource(eBrSource))
        Next
	End Sub

#Region " BRIDGING "
    ''' <summary>
    ''' Returns the bridged policy's ID, -1 on failure, or -2 for formats that have no local parser.
    ''' eFrom is consulted only after the service has answered -2; a service call that throws leaves
    ''' the result at -1 and skips the per-format handling entirely.
    ''' </summary>
    Public Function BridgeFromFile(fName As String, eFrom As eBridgeSource) As Integer
        ' Default result; it stays -1 when the service call throws or returns no table.
        BridgeFromFile = -1

        Dim dt As DataTable = Nothing
        Dim contents As String = String.Empty
        ' A missing file is reported to the user and never reaches the service.
        If Not File.Exists(fName) Then
            MessageBox.Show("InsurancePro is unable to access the file " & fName & " for opening. The file does not exist.")
            Return -1
        End If

        Try
            ' The API object is disposed when the block ends, whether or not the bridging call
            ' succeeds; the whole file goes to the service as one string together with the
            ' integration credentials.
            Using api As IP_API.IP_API = WebReferenceHelper.GetIPAPI(IsTestOrDeveloperMachine())
                contents = File.ReadAllText(fName)
                dt = WebReferenceHelper.BridgePolicyToInsurancePro(api, IntegrationOptions.IntegrationUserID, IntegrationOptions.IntegrationPassword, contents)
            End Using
        Catch ex As Exception
            ' Failure is logged and emailed with the file text; if ReadAllText itself failed,
            ' contents is still the empty string, so the email carries no file body.
            Logging.Log(ex.ToString)
            SendErrorReportEmail(String.Format("Bridging Error. Exception: {0}.{1}{1}File Contents:{1}{2}", ex, vbCrLf, contents),
                                 "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
        End Try

        ' Only a returned table is interpreted; a Nothing result keeps the -1 default.
        If dt IsNot Nothing Then
            BridgeFromFile = HandleDataTableResponse(dt)
        End If

        ' Any value other than -2 (an ID, 0 or -1) is final; only -2 falls through to the
        ' per-format handling.
        If BridgeFromFile <> -2 Then
            Exit Function
        End If

        Select Case eFrom

            ' These formats have no local parser, so the -2 from the service is returned
            ' unchanged.
            Case eBridgeSource.ACCORDXml, eBridgeSource.VelsaRio
                Exit Function

            ' The local parser's result replaces the -2; its Long result is narrowed to this
            ' function's Integer return.
            Case eBridgeSource.AccuAuto
                BridgeFromFile = BridgeFromAccuAuto(fName)
                Exit Function

            ' Formats without a local path end with -1 after telling the user.
            Case eBridgeSource.FSC
                MessageBox.Show("FSC Bridging is not implemented in this context, yet.")
                Return -1

            Case Else
                MessageBox.Show("Unable to determine the bridged format.")
                Return -1

        End Select
    End Function

    ''' <summary>
    ''' Collapses the service's result rows into one return value based on each row's Code column. A
    ''' row with Code -2 ends the scan at once and returns -2, however many success or error rows
    ''' came before it. An empty table sets neither flag, so no branch below assigns a value and the
    ''' Integer result keeps its default of 0.
    ''' </summary>
    Private Function HandleDataTableResponse(dt As DataTable) As Integer
        Try
            If dt IsNot Nothing Then
                Dim bSuccess As Boolean = False
                Dim bError As Boolean = False
                Dim sMessages As New StringBuilder
                Dim nPolicyID As Integer = 0
                For Each row As DataRow In dt.Rows
                    If row.Item("Code") = 0 Then
                        bSuccess = True
                        ' Code 0 marks a success; when several rows succeed, the ReferenceID of
                        ' the last one is returned.
                        nPolicyID = row.Item("ReferenceID")
                    ElseIf row.Item("Code") = -2 Then
                        HandleDataTableResponse = -2
                        Exit Function
                    Else
                        ' Every code other than 0 and -2 counts as an error; scanning continues so
                        ' every error message is collected for display.
                        bError = True
                        sMessages.AppendLine(row.Item("Message"))
                    End If
                Next

                ' Three outcomes: all rows successful returns the ID silently, a mix shows the
                ' collected messages and still returns the last success's ID, and errors alone
                ' show them and return -1.
                If bSuccess And Not bError Then

                    HandleDataTableResponse = nPolicyID

                ElseIf bError And bSuccess Then

                    MessageBox.Show("It seems that InsurancePro was able to bridge some of the data, but had problems with others. Here are the details: " & sMessages.ToString)
                    HandleDataTableResponse = nPolicyID

                ElseIf bError And Not bSuccess Then
                    MessageBox.Show("It seems that InsurancePro was unable to bridge the data given to it. Here are the details: " & sMessages.ToString)
                    HandleDataTableResponse = -1
                End If

            Else
                MessageBox.Show("The bridging system returned an unrecognized value. Please contact support.")
                Return -1
            End If
        Catch ex As Exception
            ' Any exception while reading the rows, such as a missing Code, ReferenceID or Message
            ' column, is shown to the user and mapped to -1.
            MessageBox.Show("An error was encountered. Error: " & ex.Message)
            HandleDataTableResponse = -1
        End Try
    End Function

    ''' <summary>
    ''' Parses a comma-separated file of quoted field names into one new bridgeInfo row and returns
    ''' the value of the recordset's Update call, or -1. Each line is either "NAME",value or
    ''' "NAME",index,value, where the index picks a driver or vehicle slot. Fields are written into
    ''' the row as lines are read; the applicant name and, when needed, the expiration date are
    ''' filled after the loop. The row is saved before the user is asked to continue, so answering
    ''' No still leaves it stored while the function returns -1.
    ''' </summary>
    Public Function BridgeFromAccuAuto(fName As String) As Long
        Dim sTemp As String
        Dim sLine As String
        Dim sFieldName As String
        Dim sValue As String
        Dim nDriver As String
        Dim nNUM As Integer

        Dim nFile As Integer
        Dim aArg() As String
        Dim fMaxPremium As Decimal
        Dim nLoadExp As Short

        ' nLineCount and lastLine serve only the failure log and email; lastLine holds the main
        ' line of each pass, not the extra lines skipped for violation and discount records,
        ' though those are counted.
        Dim nLineCount As Integer = 0
        Dim lastLine As String = String.Empty

        ' FreeFile supplies an unused legacy file number; the Yes, No and Catch paths below each
        ' close it with FileClose.
        nFile = FreeFile()
        Try
            FileOpen(nFile, fName, OpenMode.Input)
            datOther.ConnectionString = Setup.ServerConfig.ConnectionString
            datUpdate.ConnectionString = Setup.ServerConfig.ConnectionString

            ' WHERE 0 = 1 returns no rows but still gives the recordset the table's columns, so
            ' AddNew can build a row holding every bridgeInfo field; the SELECT is wrapped in the
            ' encryption pre- and post-query text and names its columns through
            ' DecryptedTableSelection.
            datUpdate.RecordSource = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("bridgeInfo", "*", "") & " FROM bridgeInfo WITH (nolock) WHERE 0 = 1;" & EncryptionPostQuery()
            datUpdate.Refresh()
            Dim sCo As String = String.Empty

            With datUpdate.RecordSet
                ' Defaults are set before parsing so a file that lacks a field still leaves a
                ' value: marital status reads Single for slots 1-4, clientNote starts empty so
                ' later lines can append to it, and companyFee stays 0 unless POLICYFEE arrives.
                .AddNew()
                .Fields("clientNote").Value = String.Empty
                .Fields("policyType").Value = "Auto"
                .Fields("married1").Value = "Single"
                .Fields("married2").Value = "Single"
                .Fields("married3").Value = "Single"
                .Fields("married4").Value = "Single"
                .Fields("businessName").Value = String.Empty
                .Fields("clientEmail").Value = String.Empty
                .Fields("Assoc").Value = -1
                .Fields("coverage").Value = String.Empty
                .Fields("uec").Value = 0
                .Fields("fileNum").Value = String.Empty
                .Fields("quoteStatus").Value = 1
                .Fields("companyFee").Value = 0

                ' EOF is checked once per pass, but three cases below read an extra line; if that
                ' extra read runs past the end, LineInput throws and the Catch reports the
                ' failure.
                Do While Not EOF(nFile)
                    sLine = LineInput(nFile)
                    nLineCount += 1
                    lastLine = sLine
                    ' The split ignores quoting, so a value containing a comma arrives as extra
                    ' elements; a few fields below rebuild their value from the raw line for that
                    ' reason.
                    aArg = Split(sLine, ",", -1, CompareMethod.Text)
                    ' Drops the first and last characters, the quotes around the name, so "CITY$"
                    ' becomes CITY$. A blank line gives an element of length 0, Mid receives a
                    ' negative length and throws, and the Catch reports it.
                    sFieldName = Mid(aArg(0), 2, Len(aArg(0)) - 2)

                    ' Two elements mean no slot index. Example: "STATE$","TX" gives sFieldName
                    ' STATE$, an empty nDriver and sValue TX; a bare number such as 3 is kept
                    ' without stripping.
                    If UBound(aArg) = 1 Then
                        nDriver = String.Empty
                        If IsNumeric(aArg(1)) Then
                            sValue = aArg(1)
                        Else
                            ' A one-character value cannot hold a quoted string, so it becomes
                            ' empty instead of reaching Mid with a negative length; a pair of
                            ' empty quotes also yields empty.
                            If Len(aArg(1)) > 1 Then
                                sValue = Mid(aArg(1), 2, Len(aArg(1)) - 2)
                            Else
                                sValue = String.Empty
                            End If
                        End If
                    Else
                        ' Three or more elements: the middle one is the slot index, kept as text,
                        ' so numeric lines give 1, 2, 3 and quoted ones give forms such as car1 or
                        ' drv1 depending on the field. A line with a single element also lands
                        ' here and fails on aArg(1), ending in the Catch.
                        If IsNumeric(aArg(1)) Then
                            nDriver = aArg(1)
                        Else
                            nDriver = Mid(aArg(1), 2, Len(aArg(1)) - 2)
                        End If

                        If IsNumeric(aArg(2)) Then
                            sValue = aArg(2)
                        Else
                            If Len(aArg(2)) > 1 Then
                                sValue = Mid(aArg(2), 2, Len(aArg(2)) - 2)
                            Else
                                sValue = String.Empty
                            End If
                        End If
                    End If

                    ' Names with no Case, and those with empty Case bodies, are read and
                    ' discarded; VB Case blocks never fall through into the following Case.
                    Select Case sFieldName
                        Case "LAST$"
                            .Fields("fname1").Value = sValue
                        Case "FIRST$"
                            .Fields("lname1").Value = sValue
                        Case "HPHONE$"
                            .Fields("homePhone").Value = sValue
                        Case "wphone"
                            .Fields("workPhone").Value = sValue
                        Case "STREET$"
                            .Fields("addressStreet").Value = sValue
                        Case "CITY$"
                            .Fields("addressCity").Value = sValue
                        Case "STATE$"
                            .Fields("addressState").Value = sValue
                        Case "AZIP$"
                            .Fields("addressZip").Value = sValue
                        Case "EMAIL$"
                            .Fields("clientEmail").Value = sValue
                        Case "CPHONE$"
                            .Fields("cellphone").Value = sValue
                        Case "PRODCOD$"
                            ' Looks up the agent by exact name; single quotes are doubled so a
                            ' name containing an apostrophe stays one SQL string literal.
                            datOther.RecordSource = "select agentID from agentInfo WITH (nolock) where agentName = '" & sValue.Replace("'", "''") & "'"
                            datOther.Refresh()
                            ' Only a Nothing recordset counts as no match: the agent becomes 0 and
                            ' the raw name is kept in clientNote; otherwise the current record's
                            ' agentID is used.
                            If datOther.RecordSet Is Nothing Then
                                .Fields("agentID").Value = 0
                                .Fields("clientNote").Value += "CSR: " + sValue + vbCrLf
                            Else
                                .Fields("agentID").Value = datOther.RecordSet.Fields("agentID").Value
                            End If

                        Case "COMPANY$"
                            ' Same lookup for the insurer, limited to companies whose Deleted flag
                            ' is 0, with the name kept in clientNote when nothing is returned.
                            datOther.RecordSource = "select companyID from companyInfo WITH (nolock) where companyInfo.Deleted = 0 AND coName = '" & sValue.Replace("'", "''") & "'"
                            datOther.Refresh()
                            If datOther.RecordSet Is Nothing Then
                                .Fields("companyID").Value = 0
                                .Fields("clientNote").Value += "Ins. Co: " + sValue + vbCrLf
                            Else
                                .Fields("companyID").Value = datOther.RecordSet.Fields("companyID").Value
                            End If

                        Case "NUMVEHL"
                            .Fields("numVeh").Value = sValue

                        Case "NUMDRIV"
                            .Fields("numDrivers").Value = sValue

                        Case "TOTALPREM"
                            .Fields("premium").Value = sValue
                            fMaxPremium = CType(sValue, Decimal)

                        Case "1DOWNPAY"
                            .Fields("downPayment").Value = sValue

                        Case "1NUMPAY"

                        Case "POLICYFEE"
                            .Fields("companyFee").Value = CType(sValue, Decimal)

                        Case "COMM"
                            .Fields("agencyCommission").Value = CType(sValue, Decimal)

                        Case "1PAYMENT"
                            .Fields("monthlyPayment").Value = sValue

                        ' The value is rebuilt from the raw line so digits split off by an
                        ' embedded comma are joined again; the same tow value is then copied to
                        ' all four vehicle slots.
                        Case "TOWING$"
                            sValue = sLine.Replace("""TOWING$"",", String.Empty)
                            sValue = sValue.Replace("""", String.Empty).Trim
                            sValue = sValue.Replace(",", String.Empty)
                            .Fields("tow1").Value = sValue
                            .Fields("tow2").Value = sValue
                            .Fields("tow3").Value = sValue
                            .Fields("tow4").Value = sValue

                        Case "ADMNFEE"
                            ' Example: "ADMNFEE","1,250" loses its prefix to leave "1,250", then
                            ' its quotes to give 1,250, then its comma to give 1250.
                            sValue = sLine.Replace("""ADMNFEE"",", String.Empty)
                            sValue = sValue.Replace("""", String.Empty).Trim()
                            sValue = sValue.Replace(",", String.Empty)
                            .Fields("agencyFee").Value = sValue


                        Case "TERMLEN$"
                            ' The raw term in months is kept for the expiration fallback after the
                            ' loop, and a non-numeric term throws into the Catch. The label maps 1
                            ' and 6 to their own text and every other value to 12 Months.
                            nLoadExp = CType(sValue, Short)
                            If sValue = "1" Then
                                .Fields("policyTerm").Value = "1 Month"
                            ElseIf sValue = "6" Then
                                .Fields("policyTerm").Value = "6 Months"
                            Else
                                .Fields("policyTerm").Value = "12 Months"
                            End If
                        Case "EFFDATE$"
                            If sValue.Trim.Length > 0 Then
                                ' The eight-character value is cut into characters 1-2, 3-4 and
                                ' 5-8 and joined with slashes before conversion, so the result
                                ' follows the current culture's date order; an empty value uses
                                ' today's date instead.
                                .Fields("policyEffDate").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            Else
                                .Fields("policyEffDate").Value = LocalTime.Date
                            End If

                        Case "CREATIONDATE$"
                            If sValue.Trim.Length > 0 Then
                                ' Stored as the slashed string, with no conversion to a date here.
                                .Fields("SellDate").Value = Mid(sValue.Trim(), 1, 2) & "/" & Mid(sValue.Trim(), 3, 2) & "/" & Mid(sValue.Trim(), 5, 4)
                            Else
                                'nothing to do here
                            End If

                        Case "RENEWDATE$"
                            If sValue.Trim.Length > 0 Then
                                ' The expiration is stored as the slashed string; the renewal date
                                ' parses that same text back into a date and writes it in short
                                ' date format, so text that does not parse throws into the Catch.
                                .Fields("policyExpDate").Value = Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4)
                                .Fields("policyRenDate").Value = FormatDateTime(CType(.Fields("policyExpDate").Value, DateTime), DateFormat.ShortDate)
                            Else
                                'nothing, for now
                            End If

                        Case "HOMEOWN$"
                            ' Only the words HOME OWNER, in any letter case, mark the client as a
                            ' home owner; anything else, including an empty value, stores 0.
                            If sValue.ToUpper = "HOME OWNER" Then
                                .Fields("ownHome").Value = 1
                            Else
                                .Fields("ownHome").Value = 0
                            End If

                        Case "priorinsurance"
                            If sValue.ToUpper = "Y" Then
                                .Fields("priorinsurance").Value = 1
                            Else
                                .Fields("priorinsurance").Value = 0
                            End If

                        Case "priormonthscovg", "coveragetype"
                        Case "sr22premium"

                        Case "BILIMIT$"
                            .Fields("bodily").Value = sValue

                        Case "PDLIMIT$"
                            .Fields("Property").Value = sValue

                        Case "UMLIMIT$"
                            .Fields("unbi").Value = sValue

                        Case "UMBILIMIT$"
                            .Fields("unbi").Value = sValue

                        Case "UMPDLIMIT$"
                            .Fields("unpd").Value = sValue

                        Case "MPLIMIT$"
                            ' Here the removed prefix also takes the value's opening quote; the
                            ' remaining quotes and any commas are then stripped as for ADMNFEE.
                            sValue = sLine.Replace("""MPLIMIT$"",""", String.Empty)
                            sValue = sValue.Replace("""", String.Empty).Trim()
                            sValue = sValue.Replace(",", String.Empty)
                            .Fields("medical").Value = sValue

                        Case "PIPLIMIT$"
                            .Fields("pip").Value = sValue

                        Case "policy#"
                            .Fields("policyNum").Value = sValue
                        Case "VIN$"
                            ' Uppercase per-vehicle and per-driver fields use plain numeric slots:
                            ' 1-3 pick their own column, and any other index, whether 4, empty or
                            ' 5 and up, goes to slot 4.
                            If nDriver = "1" Then
                                .Fields("vin1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("vin2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("vin3").Value = sValue
                            Else
                                .Fields("vin4").Value = sValue
                            End If
                        Case "MAKENAME$"
                            If nDriver = "1" Then
                                .Fields("make1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("make2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("make3").Value = sValue
                            Else
                                .Fields("make4").Value = sValue
                            End If

                        Case "MODEL$"
                            If nDriver = "1" Then
                                .Fields("model1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("model2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("model3").Value = sValue
                            Else
                                .Fields("model4").Value = sValue
                            End If

                        Case "VYR$"
                            If nDriver = "1" Then
                                .Fields("year1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("year2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("year3").Value = sValue
                            Else
                                .Fields("year4").Value = sValue
                            End If

                        Case "AEQUIP"
                            If nDriver = "1" Then
                                .Fields("style1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("style2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("style3").Value = sValue
                            Else
                                .Fields("style4").Value = sValue
                            End If

                        Case "convertible"
                        Case "custom"
                        Case "fullcovgglass"
                        Case "pd"

                        Case "collded"
                            ' Lowercase fields such as this one expect car1, car2 and car3; any
                            ' other index, including a plain number, goes to slot 4.
                            If nDriver = "car1" Then
                                .Fields("coll1").Value = sValue
                            ElseIf nDriver = "car2" Then
                                .Fields("coll2").Value = sValue
                            ElseIf nDriver = "car3" Then
                                .Fields("coll3").Value = sValue
                            Else
                                .Fields("coll4").Value = sValue
                            End If

                        Case "cocollded"
                        Case "customequipvalue"
                        Case "cocustomequipvalue"

                        Case "COMP/COLLDED"
                            ' Example: 500/1000 stores comp 500 and coll 1000, while Liab Only
                            ' stores None for both; any other value without a slash has no second
                            ' element and ends in the Catch.
                            Dim dataValue As String() = Split(sValue, "/", -1, CompareMethod.Text)
                            If nDriver = "1" Then
                                If sValue = "Liab Only" Then
                                    .Fields("comp1").Value = "None"
                                    .Fields("coll1").Value = "None"
                                Else
                                    .Fields("comp1").Value = dataValue(0)
                                    .Fields("coll1").Value = dataValue(1)
                                End If
                            ElseIf nDriver = "2" Then
                                If sValue = "Liab Only" Then
                                    .Fields("comp2").Value = "None"
                                    .Fields("coll2").Value = "None"
                                Else
                                    .Fields("comp2").Value = dataValue(0)
                                    .Fields("coll2").Value = dataValue(1)
                                End If
                            ElseIf nDriver = "3" Then
                                If sValue = "Liab Only" Then
                                    .Fields("comp3").Value = "None"
                                    .Fields("coll3").Value = "None"
                                Else
                                    .Fields("comp3").Value = dataValue(0)
                                    .Fields("coll3").Value = dataValue(1)
                                End If
                            Else
                                If sValue = "Liab Only" Then
                                    .Fields("comp4").Value = "None"
                                    .Fields("coll4").Value = "None"
                                Else
                                    .Fields("comp4").Value = dataValue(0)
                                    .Fields("coll4").Value = dataValue(1)
                                End If
                            End If

                        Case "cocompded"

                        Case "rental"
                            If nDriver = "car1" Then
                                .Fields("rent1").Value = sValue
                            ElseIf nDriver = "car2" Then
                                .Fields("rent2").Value = sValue
                            ElseIf nDriver = "car3" Then
                                .Fields("rent3").Value = sValue
                            Else
                                .Fields("rent4").Value = sValue
                            End If

                        Case "towing"
                            If nDriver = "car1" Then
                                .Fields("tow1").Value = sValue
                            ElseIf nDriver = "car2" Then
                                .Fields("tow2").Value = sValue
                            ElseIf nDriver = "car3" Then
                                .Fields("tow3").Value = sValue
                            Else
                                .Fields("tow4").Value = sValue
                            End If

                        ' Dates of birth have six slots, with every index outside 1-5 going to
                        ' dob6; each value is sliced like EFFDATE$, so an empty or malformed value
                        ' throws into the Catch.
                        Case "DOB$"
                            If nDriver = "1" Then
                                .Fields("dob1").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            ElseIf nDriver = "2" Then
                                .Fields("dob2").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            ElseIf nDriver = "3" Then
                                .Fields("dob3").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            ElseIf nDriver = "4" Then
                                .Fields("dob4").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            ElseIf nDriver = "5" Then
                                .Fields("dob5").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            Else
                                .Fields("dob6").Value = CType(Mid(sValue, 1, 2) & "/" & Mid(sValue, 3, 2) & "/" & Mid(sValue, 5, 4), Date)
                            End If

                        Case "MARITAL$"
                            If nDriver = "1" Then
                                ' Only S means Single; any other value, including empty, is stored
                                ' as Married.
                                If sValue = "S" Then
                                    .Fields("married1").Value = "Single"
                                Else
                                    .Fields("married1").Value = "Married"
                                End If
                            ElseIf nDriver = "2" Then
                                If sValue = "S" Then
                                    .Fields("married2").Value = "Single"
                                Else
                                    .Fields("married2").Value = "Married"
                                End If
                            ElseIf nDriver = "3" Then
                                If sValue = "S" Then
                                    .Fields("married3").Value = "Single"
                                Else
                                    .Fields("married3").Value = "Married"
                                End If
                            Else
                                If sValue = "S" Then
                                    .Fields("married4").Value = "Single"
                                Else
                                    .Fields("married4").Value = "Married"
                                End If
                            End If

                        Case "SEX$"
                            If nDriver = "1" Then
                                ' Only M maps to Male; every other value, including empty, is
                                ' stored as Female.
                                If sValue = "M" Then
                                    .Fields("gender1").Value = "Male"
                                Else
                                    .Fields("gender1").Value = "Female"
                                End If
                            ElseIf nDriver = "2" Then
                                If sValue = "M" Then
                                    .Fields("gender2").Value = "Male"
                                Else
                                    .Fields("gender2").Value = "Female"
                                End If
                            ElseIf nDriver = "3" Then
                                If sValue = "M" Then
                                    .Fields("gender3").Value = "Male"
                                Else
                                    .Fields("gender3").Value = "Female"
                                End If
                            Else
                                If sValue = "M" Then
                                    .Fields("gender4").Value = "Male"
                                Else
                                    .Fields("gender4").Value = "Female"
                                End If
                            End If

                        Case "RELATE$"
                            If nDriver = "1" Then
                                ' Slot 1 is always recorded as the insured, whatever the file
                                ' says.
                                .Fields("relation1").Value = "Insured"
                            ElseIf nDriver = "2" Then
                                ' Other slots are classified by first letter only: S gives Spouse,
                                ' C gives Child, anything else Other.
                                If Left(sValue, 1) = "S" Then
                                    .Fields("relation2").Value = "Spouse"
                                Else
                                    If Left(sValue, 1) = "C" Then
                                        .Fields("relation2").Value = "Child"
                                    Else
                                        .Fields("relation2").Value = "Other"
                                    End If
                                End If
                            ElseIf nDriver = "3" Then
                                If Left(sValue, 1) = "S" Then
                                    .Fields("relation3").Value = "Spouse"
                                Else
                                    If Left(sValue, 1) = "C" Then
                                        .Fields("relation3").Value = "Child"
                                    Else
                                        .Fields("relation3").Value = "Other"
                                    End If
                                End If
                            Else
                                If Left(sValue, 1) = "S" Then
                                    .Fields("relation4").Value = "Spouse"
                                Else
                                    If Left(sValue, 1) = "C" Then
                                        .Fields("relation4").Value = "Child"
                                    Else
                                        .Fields("relation4").Value = "Other"
                                    End If
                                End If
                            End If

                        Case "DRVLNAME$"
                            If nDriver = "1" Then
                                .Fields("fname1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("fname2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("fname3").Value = sValue
                            Else
                                .Fields("fname4").Value = sValue
                            End If

                        Case "DRVFNAME$"
                            If nDriver = "1" Then
                                .Fields("lname1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("lname2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("lname3").Value = sValue
                            Else
                                .Fields("lname4").Value = sValue
                            End If

                        Case "DRVLICN$"
                            If nDriver = "1" Then
                                .Fields("dl1").Value = Trim(sValue)
                            ElseIf nDriver = "2" Then
                                .Fields("dl2").Value = Trim(sValue)
                            ElseIf nDriver = "3" Then
                                .Fields("dl3").Value = Trim(sValue)
                            Else
                                .Fields("dl4").Value = Trim(sValue)
                            End If

                        Case "ssn"
                            If nDriver = "1" Then
                                .Fields("ssn1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("ssn2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("ssn3").Value = sValue
                            Else
                                .Fields("ssn4").Value = sValue
                            End If

                        Case "DRVLICST$"
                            If nDriver = "1" Then
                                .Fields("dlstate1").Value = sValue
                            ElseIf nDriver = "2" Then
                                .Fields("dlstate2").Value = sValue
                            ElseIf nDriver = "3" Then
                                .Fields("dlstate3").Value = sValue
                            Else
                                .Fields("dlstate4").Value = sValue
                            End If

                        Case "YEARSLIC.$"
                            ' The value is a count of months placed into ranges: 12 gives 1-2
                            ' Years and 30 gives 2-3 Years, while Val returns 0 for non-numeric
                            ' text, which lands in < 1 Year. Every number matches one branch, so
                            ' sTemp is always set before use.
                            If Val(sValue) < 12 Then
                                sTemp = "< 1 Year"
                            ElseIf Val(sValue) >= 12 And Val(sValue) < 24 Then
                                sTemp = "1-2 Years"
                            ElseIf Val(sValue) >= 24 And Val(sValue) < 36 Then
                                sTemp = "2-3 Years"
                            ElseIf Val(sValue) >= 36 Then
                                sTemp = "> 3 Years"
                            End If
                            If nDriver = "1" Then
                                .Fields("dlyear1").Value = sTemp
                            ElseIf nDriver = "2" Then
                                .Fields("dlyear2").Value = sTemp
                            ElseIf nDriver = "3" Then
                                .Fields("dlyear3").Value = sTemp
                            Else
                                .Fields("dlyear4").Value = sTemp
                            End If

                        Case "noofviols"
                            ' Violation counts use drv1 to drv3, with any other index counted as
                            ' driver 4, and are noted only when not 0; drv2 with 3 appends "Driver
                            ' #2 has 3 violations." to clientNote.
                            If nDriver = "drv1" Then
                                If sValue <> "0" Then
                                    .Fields("clientNote").Value += "Driver #1 has " & sValue & " violations." & vbCrLf
                                End If
                            ElseIf nDriver = "drv2" Then
                                If sValue <> "0" Then
                                    .Fields("clientNote").Value += "Driver #2 has " & sValue & " violations." & vbCrLf
                                End If
                            ElseIf nDriver = "drv3" Then
                                If sValue <> "0" Then
                                    .Fields("clientNote").Value += "Driver #3 has " & sValue & " violations." & vbCrLf
                                End If
                            Else
                                If sValue <> "0" Then
                                    .Fields("clientNote").Value += "Driver #4 has " & sValue & " violations." & vbCrLf
                                End If
                            End If

                        ' Empty Case bodies run through lineofinsurance; each of the three cases
                        ' after that also consumes the following line, which is skipped without
                        ' parsing but counted.
                        Case "integformat"
                        Case "integvers"
                        Case "filedate2000"
                        Case "filedate"
                        Case "filetime"
                        Case "stateabbr"
                        Case "lineofinsurance"
                        Case "violation2000"
                            sLine = LineInput(nFile)
                            nLineCount += 1
                        Case "violation"
                            sLine = LineInput(nFile)
                            nLineCount += 1
                        Case "discpercent"
                            sLine = LineInput(nFile)
                            nLineCount += 1
                    End Select
                Loop

                'policyTerm DB default is 12 months
                If IsDBNull(.Fields("policyExpDate").Value) OrElse .Fields("policyExpDate").Value = String.Empty Then
                    ' When no RENEWDATE$ line set the expiration, it becomes the effective date
                    ' plus nLoadExp months: a TERMLEN$ of 6 adds six months, and with no TERMLEN$
                    ' line nLoadExp is 0, so expiration equals the effective date.
                    .Fields("policyExpDate").Value = DateAdd(DateInterval.Month, nLoadExp, CDate(.Fields("policyEffDate").Value))
                End If

                ' Built only after the loop, so it reflects whichever line last wrote the slot-1
                ' name fields, either the client name lines or the driver-1 name lines.
                datUpdate.RecordSet.Fields("applicantName").Value = .Fields("lname1").Value & " " & .Fields("fname1").Value

                ' Update saves the row and its return value is what a Yes answer passes back;
                ' closing the recordset lets the next call point datUpdate at a fresh query.
                nNUM = .Update
                .Close()
            End With

            ' The row is already saved at this point: Yes returns the Update result, while No
            ' closes the file and falls through to -1, which BridgeFromFile passes on to its
            ' caller.
            If MessageBox.Show("Policy information was successfully imported, but the process is not yet complete." & vbTab & vbCrLf & vbCrLf & "Would you like to complete the bridge process for the policy now?", "Bridge to InsurancePro", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                FileClose(nFile)
                Return nNUM
            Else
                FileClose(nFile)
            End If

        Catch ex As Exception
            ' The file is closed before logging and reporting so the file number is released even
            ' if those steps fail too.
            FileClose(nFile)
            Logging.Log(ex.ToString)

            Logging.Log("AccuAuto bridge failed after processing line number: " & nLineCount & vbCrLf & vbCrLf & "Line contents:" & vbCrLf & "[" & lastLine & "]")

            ' The report carries the line count and the last main line read, and attaches the
            ' whole input file under its bare file name.
            SendErrorReportEmail("<br/><br/>AccuAuto bridge failed after processing line number: " & nLineCount & "<br/><br/>Line contents:<br/>[" & lastLine & "]",
                                 "AccuAuto Bridge Error",
                                 ex,
                                 {IO.Path.GetFileName(fName)}.ToList(),
                                 {IO.File.ReadAllBytes(fName)}.ToList())

            MessageBox.Show("AccutAuto bridge failed: " & vbCrLf & vbCrLf & ex.Message, "AccuAuto Bridge", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Reached after a No answer or after any failure handled by the Catch.
        Return -1
    End Function

#End Region

End Module
