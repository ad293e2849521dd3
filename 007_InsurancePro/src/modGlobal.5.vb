' Shared helpers for the module. FigureToWord checks and pads a number, cuts it into three-digit
' groups and has doSegment spell each group, then adds the cents as a fraction. setHeader,
' setFooter and SetMargins each write new page-setup values under the current user's Internet
' Explorer PageSetup registry key and return the values that were there before. GetIniValue and
' SetIniValue share a ";;" end marker on stored values. The remaining routines cover ListView
' sorting, textbox lines read through Win32 messages, input and text clean-up, and a client's next
' due date and total payments from the database.
Imports PRISATRO.Utilities

Partial Module modGlobal



#Region "Functions"

    ''' <summary>
    ''' Transforms a figure into English wording.
    ''' Formats to 999,999,999.99 only.  Includes up to two decimals.
    ''' Accepted formats on entry:  0.20    .25   25   275.
    ''' Decimal segment limited to first two digits only.
    ''' </summary>
    ''' <param name="mfigure">The number to be transformed into English</param>
    ''' <returns>Validated numbers are transformed into English.</returns>
    Public Function FigureToWord(ByVal mfigure As Object) As String

        mfigure = CStr(mfigure)
        '   The value for mfigure is first validated.  Then transformed.

        On Error GoTo ProcError

        ' Set before any early exit, so a blank entry returns an empty string rather than
        ' "Invalid" or "ZERO".
        FigureToWord = String.Empty
        '   Check for blank field [mfigure].
        If Len(LTrim(RTrim(CStr(mfigure)))) = 0 Then Exit Function

        '   Only numbers and one decimal point allowed.
        Dim iCntr As Short
        Dim iPoint As Short = 0
        Dim mchar As String
        Dim mLen As Short = Len(mfigure)

        ' Any character other than a digit or "." returns "Invalid" at once. Dots are only counted
        ' here and rejected below if there is more than one.
        For iCntr = 1 To mLen
            mchar = Mid$(mfigure, iCntr, 1)
            If mchar < "0" Or mchar > "9" Then
                If mchar <> "." Then
                    Return "Invalid"
                Else
                    iPoint = iPoint + 1      '   Pointer to one(1) decimal found.
                End If
            End If
        Next iCntr

        '   An illegal decimal point(s) was found
        If iPoint > 1 Then Return "Invalid"

        '   Strip leading zeroes.
        For iCntr = 1 To Len(mfigure)
            mchar = Mid$(mfigure, iCntr, 1)
            ' Scanning stops at the first digit from 1 to 9 or at the decimal point. For "0.20" it
            ' stops at position 2, so the figure becomes ".20".
            If Val(mchar) > 0 Then Exit For
            If mchar = "." Then Exit For
        Next iCntr
        ' For an all-zero entry such as "000", the loop runs past the end with iCntr = 4, so
        ' Right$ keeps 3 - 4 + 1 = 0 characters and the check below returns "ZERO".
        If iCntr > 1 Then mfigure = Microsoft.VisualBasic.Right$(mfigure, Len(mfigure) - iCntr + 1)

        '   Check for blank after stripping of leading zeroes.
        If (mfigure = String.Empty Or mfigure = ".") Then Return "ZERO"

        '   Format to 999,999,999.99
        mfigure = Vb6Format(CDec(mfigure), "####0.00")

        Dim mresult, msegment As String
        mresult = CStr(mfigure)

        '   Limited to a maximum amount of 999,999,999.99
        If Len(mresult) > 12 Then
            ' After formatting, more than 12 characters means the whole part has more than nine
            ' digits. Twelve is nine digits, the point and two decimals.
            Return "Limit to 12 digits only, including two digits" & vbCrLf & "after decimal (implicit or explicit)."
        End If

        '   Right justify mresult.
        If Len(mresult) < 12 Then
            ' Padding on the left to exactly 12 characters gives fixed slots. Characters 1-3 are
            ' millions, 4-6 thousands, 7-9 units, 10 is the point and 11-12 are cents.
            mresult = Space(12 - Len(mresult)) & CStr(mresult)
        End If

        Dim msLen As String
        msLen = String.Empty
        '   Millions
        If Microsoft.VisualBasic.Left$(mresult, 3) <> "   " And Microsoft.VisualBasic.Left$(mresult, 3) <> "000" Then
            Dim mStr As String = Microsoft.VisualBasic.Left$(mresult, 3)
            msegment = doSegment(mStr)
            msLen = msegment & " Million "
        End If

        '   Thousands
        If Mid$(mresult, 4, 3) <> "   " And Mid$(mresult, 4, 3) <> "000" Then
            Dim mStr As String = Mid$(mresult, 4, 3)
            msegment = doSegment(mStr)
            msLen = msLen & msegment & " Thousand "
        End If

        '   Thousands less than 1,000
        If Mid$(mresult, 7, 3) <> "   " And Mid$(mresult, 7, 3) <> "000" Then
            Dim mStr As String = Mid$(mresult, 7, 3)
            msegment = doSegment(mStr)
            ' A leading group with no hundreds starts with a space from doSegment, so the result
            ' can begin with a space, as in " One Million Two Hundred Thirty Four Thousand Five
            ' Hundred Sixty Seven".
            If msLen <> String.Empty Then
                msLen = msLen & msegment
            Else
                msLen = msegment
            End If
        End If

        '   Check to see if string was trimmed to NOTHING
        If Len(msLen) = 0 Then
            ' The units slot can be "  0" (from ".25" formatted to "0.25"); doSegment then returns
            ' empty, so this is where an all-zero whole part becomes "ZERO".
            msLen = "ZERO"
        End If

        '   Decimals
        If Val(Microsoft.VisualBasic.Right$(mresult, 2)) <> 0 Then
            ' Cents are shown as a fraction, "... and 50/100". With no whole part, ".25" gives
            ' just "25/100" instead of "ZERO and 25/100".
            If msLen <> "ZERO" Then
                msLen = msLen & Space(1) & "and" & Space(1) & Microsoft.VisualBasic.Right$(mresult, 2) & "/100"
            Else
                msLen = Microsoft.VisualBasic.Right$(mresult, 2) & "/100"
            End If

        End If

        Return msLen

ProcError:
        ' Any run-time error after On Error, including the CDec conversion, ends up here instead
        ' of reaching the caller.
        Return "(Error occurred)"

    End Function

    ''' <summary>
    ''' Spells a three-character group, which may have leading blanks. mBet1 holds the words one to
    ''' nineteen in 10-character slots and mBet20 holds twenty to ninety in 8-character slots. A
    ''' value x is found at (x - 1) * 10 + 1, so 7 starts at 61, "Seven". Each added word brings a
    ''' leading space. "100" gives "One Hundred", "010" gives " Ten" and "045" gives " Forty Five".
    ''' </summary>
    Public Function doSegment(ByRef m3digits As String) As String
        '   Transform 3 digits into English.
        On Error GoTo ProcError
        Dim mBet1 As String
        mBet1 = "One       Two       Three     Four      Five      Six       Seven     Eight     Nine      Ten       Eleven    Twelve    Thirteen  Fourteen  Fifteen   Sixteen   Seventeen Eighteen  Nineteen "
        Dim mBet20 As String
        mBet20 = "Twenty  Thirty  Forty   Fifty   Sixty   Seventy Eighty  Ninety "

        Dim mAns As String = String.Empty
        Dim x As Short

        '   If the first digit of the three is blank then set the answer to empty
        If Microsoft.VisualBasic.Trim$(Microsoft.VisualBasic.Left$(m3digits, 1)) = String.Empty Then
            mAns = String.Empty
        Else
            x = CShort(Microsoft.VisualBasic.Left$(m3digits, 1))
            If x <> 0 Then
                mAns = Trim$(Mid$(mBet1, (x - 1) * 10 + 1, 10)) & Space(1) & "Hundred"
            Else
                mAns = String.Empty
            End If
        End If

        '   If the last 2 digits are blank then set the answer to empty
        If Microsoft.VisualBasic.Trim$(Microsoft.VisualBasic.Right$(m3digits, 2)) = String.Empty Then
            ' A blank tail clears the answer even if a hundreds word was set. Groups built by
            ' FigureToWord are right-justified, so a tail is blank only when the whole group is.
            mAns = String.Empty
        Else
            x = CShort(Microsoft.VisualBasic.Right$(m3digits, 2))

            '   For between 1 and 19
            If x > 0 And x < 20 Then
                mAns = mAns & Space(1) & Trim$(Mid$(mBet1, (x - 1) * 10 + 1, 10))
            End If

            '   If number >= 20
            If x >= 20 Then
                ' For the tens word, 45 gives Int(4.5) = 4, so the start is (4 - 2) * 8 + 1 = 17,
                ' "Forty". The ones digit is then read on its own and added unless it is 0.
                mAns = mAns & Space(1) & Trim$(Mid$(mBet20, (Int(x / 10) - 2) * 8 + 1, 8))
                x = CShort(Microsoft.VisualBasic.Right$(m3digits, 1))

                '   If number > 20 then add on the last digit.
                If x > 0 Then
                    mAns = mAns & Space(1) & Trim$(Mid$(mBet1, (x - 1) * 10 + 1, 9))
                End If
            End If
        End If
        Return mAns
ProcError:
        Return "(Error occurred)"
    End Function

    Public Sub SortListView(ByVal lvw As ListView, ByVal colHdr As ColumnHeader)
        ' The comparer is built with the current Sorting value before the sort runs, so the order
        ' used is the one stored by the previous call.
        lvw.ListViewItemSorter = New ListViewComparer(colHdr.Index, lvw.Sorting, False)
        lvw.Sort()
        ' Xor with Ascending switches Ascending (1) to None (0) and None back to Ascending, so the
        ' next call passes the other value to ListViewComparer.
        lvw.Sorting = SortOrder.Ascending Xor lvw.Sorting
        ' Removing the sorter after the sort keeps the ListView from sorting again by itself when
        ' items are added later.
        lvw.ListViewItemSorter = Nothing
    End Sub

    Public Function setHeader(ByVal theHeader As String) As String
        Dim IESubKey As String = "Software\Microsoft\Internet Explorer\PageSetup"
        Dim RegName As String = "header"
        Dim RegistryEntry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
        ' The old header is read before it is overwritten, so the caller gets back the previous
        ' value and can write it back later through this same function.
        setHeader = RegistryEntry.GetValue(RegName)
        RegistryEntry.SetValue(RegName, theHeader)
        RegistryEntry.Close()
    End Function

    Public Function setFooter(ByVal theFooter As String) As String
        Dim IESubKey As String = "Software\Microsoft\Internet Explorer\PageSetup"
        Dim RegName As String = "footer"
        Dim RegistryEntry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
        setFooter = RegistryEntry.GetValue(RegName)
        RegistryEntry.SetValue(RegName, theFooter)
        RegistryEntry.Close()
    End Function

    Public Function SetMargins(ByRef thePrinterMargins As printerMargins) As printerMargins
        '   Left, Right, Top, Bottom margins are set here.
        Dim newPrinterMargins As printerMargins
        Dim IESubKey As String

        Try
            IESubKey = "Software\Microsoft\Internet Explorer\PageSetup"

            '   SET margin_left
            Dim RegName_margin_left As String = "margin_left"
            Dim RegistryMarginLeft As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
            ' Each margin is handled the same way: read the old value into the result, then write
            ' the caller's value. If an error occurs, it is logged and the margins read so far are
            ' still returned.
            newPrinterMargins.margin_left = RegistryMarginLeft.GetValue(RegName_margin_left)
            RegistryMarginLeft.SetValue(RegName_margin_left, thePrinterMargins.margin_left)
            RegistryMarginLeft.Close()

            '   SET margin_right
            Dim RegName_margin_right As String = "margin_right"
            Dim RegistryMarginRight As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
            newPrinterMargins.margin_right = RegistryMarginRight.GetValue(RegName_margin_right)
            RegistryMarginRight.SetValue(RegName_margin_right, thePrinterMargins.margin_right)
            RegistryMarginRight.Close()

            '   SET margin_top
            Dim RegName_margin_top As String = "margin_top"
            Dim RegistryMarginTop As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
            newPrinterMargins.margin_top = RegistryMarginTop.GetValue(RegName_margin_top)
            RegistryMarginTop.SetValue(RegName_margin_top, thePrinterMargins.margin_top)
            RegistryMarginTop.Close()

            '   SET margin_bottom
            Dim RegName_margin_bottom As String = "margin_bottom"
            Dim RegistryMarginBottom As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(IESubKey, True)
            newPrinterMargins.margin_bottom = RegistryMarginBottom.GetValue(RegName_margin_bottom)
            RegistryMarginBottom.SetValue(RegName_margin_bottom, thePrinterMargins.margin_bottom)
            RegistryMarginBottom.Close()
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try

        SetMargins = newPrinterMargins

    End Function

    Public Function fixApostrophe(ByVal str_Renamed As String) As String

        ' Each single quote is doubled for use inside a SQL string literal, so "it's" becomes
        ' "it''s".
        fixApostrophe = Replace(str_Renamed, "'", "''")

    End Function

    Public Function DateExtension(ByVal DateNum As Object) As String

        Dim strEx As String = "th"
        Dim DateNumSt As Short

        ' Numbers ending in 11, 12 or 13 keep "th". So 112 gives "112th", while 22 reaches the
        ' Select with 22 Mod 10 = 2 and gives "22nd".
        DateNumSt = CShort(DateNum Mod 100)
        If DateNumSt < 11 Or DateNumSt > 13 Then
            Select Case (DateNum Mod 10)
                Case 1
                    strEx = "st"
                Case 2
                    strEx = "nd"
                Case 3
                    strEx = "rd"
            End Select
        End If

        strEx = DateNum & strEx
        Return strEx
    End Function

    Public Function GetIniValue(ByRef strSection As String, ByRef strKey As String, ByRef strDefault As String, ByRef strIniFile As String) As String

        Dim tmpString As New FixedLengthString(255)
        ' The ";;" added to the default marks where the real text ends in the 255-character
        ' buffer. A missing key returns the default plus ";;", and a value written by SetIniValue
        ' already ends in ";;".
        GetPrivateProfileString(strSection, strKey, strDefault & ";;", tmpString.Value, Len(tmpString.Value), strIniFile)

        ' Cutting at the first ";;" drops the marker and the padding left in the fixed-length
        ' buffer.
        Return Left$(tmpString.Value, InStr(tmpString.Value, ";;") - 1)

    End Function

    Public Sub SetIniValue(ByRef strSection As String, ByRef strKey As String, ByRef strValue As String, ByRef strIniFile As String)

        ' The ";;" written after the value is the end marker that GetIniValue cuts at.
        WritePrivateProfileString(strSection, strKey, strValue & ";;", strIniFile)

    End Sub

    Public Function IsAllCaps(ByRef strToCheck As String) As Boolean

        Dim byteChar As Short
        Dim iCharCntr As Short

        ' An empty string leaves the function at its default result, False.
        If Len(strToCheck) = 0 Then Exit Function

        For iCharCntr = 1 To Len(strToCheck)
            byteChar = Asc(Mid$(strToCheck, iCharCntr, 1))
            ' Only codes 97-122 (a-z) count as lower case, so digits and punctuation pass and
            ' "AB-12" returns True.
            If byteChar >= 97 And byteChar <= 122 Then
                '   If any character is lower case, return false.
                IsAllCaps = False
                Exit Function

            End If
        Next iCharCntr

        '   No lower case letters were found; return true.
        IsAllCaps = True

    End Function

    Public Function RemovePhoneFormat(ByRef strToCheck As String) As String

        Dim trimmedText As String = Trim(strToCheck)
        ' Only parentheses and hyphens are removed; inner spaces stay, so "(123) 456-7890" becomes
        ' "123 4567890".
        trimmedText = trimmedText.Replace("(", String.Empty)
        trimmedText = trimmedText.Replace(")", String.Empty)
        trimmedText = trimmedText.Replace("-", String.Empty)
        Return trimmedText

    End Function

    Public Function GetLineCount(ByRef MyTextBox As TextBox) As Integer
        ' EM_GETLINECOUNT returns the number of lines the edit control currently shows, counting
        ' wrapped lines.
        Return SendMessage(MyTextBox.Handle.ToInt32(), EM_GETLINECOUNT, 0, 0)
    End Function

    ''' <summary>
    ''' Returns the contents of the Nth line in a TextBox Control.
    ''' </summary>
    Public Function GetTextboxLine(ByRef txtTextbox As Control, Optional ByVal lngLineNumber As Integer = 1) As String
        Dim lngLineCount As Integer
        Dim lngLineStartPos As Integer
        Dim lngLineLength As Integer
        Dim sngLineChars As Short
        Dim strLineText As String = String.Empty
        Dim lngRet As Integer

        '   Get the Number of Lines in the Textbox
        lngLineCount = SendMessage(txtTextbox.Handle.ToInt32(), EM_GETLINECOUNT, 0, 0)

        '   Check for invalid arg lngLineNumber
        If lngLineNumber > lngLineCount Or lngLineNumber < 1 Then
            Return ("")
        End If

        '   Get position in Textbox for lngLineNumber
        lngLineStartPos = SendMessage(txtTextbox.Handle.ToInt32(), EM_LINEINDEX, lngLineNumber, 0)

        sngLineChars = SendMessage(txtTextbox.Handle.ToInt32(), EM_LINELENGTH, lngLineStartPos, 0)

        '   Return the Contents of the Line
        strLineText = Space$(IIf(sngLineChars >= 2, sngLineChars, 2))
        CopyMemory(strLineText, sngLineChars, Len(sngLineChars))
        lngRet = SendMessage(txtTextbox.Handle.ToInt32(), EM_GETLINE, lngLineNumber, strLineText)

        lngLineLength = lngRet
        ' A one-character line still used the 2-character minimum buffer, so the extra character
        ' is cut off here.
        If sngLineChars = 1 Then
            strLineText = Microsoft.VisualBasic.Left$(strLineText, 1)
        End If

        GetTextboxLine = strLineText

    End Function

    ''' <summary>
    ''' GetInput creates an instance of an InputBox-like object: 'frmInput'.
    ''' </summary>
    Public Function GetInput(Optional ByVal strPrompt As String = "", Optional ByVal strTitle As String = "", Optional ByVal iLength As Short = 25) As String

        Dim tmpString As String
        Dim inputForm As New frmInput(strPrompt, strTitle, iLength)

        tmpString = String.Empty

        ' ShowDialog blocks until the form is dismissed. The entry text is then read however the
        ' form was closed, before Close is called.
        inputForm.ShowDialog()
        tmpString = inputForm.txtEntry.Text

        inputForm.Close()

        Return tmpString

    End Function

    Public Function GetFileHash(ByRef strFilePath As String) As String

        Dim myStream As New cBinaryFileStream
        Dim myHash As New cCRC32
        Dim lngHash As Integer

        myStream.File = strFilePath
        lngHash = myHash.GetFileCrc32(myStream)
        ' Hex gives the integer from GetFileCrc32 in upper-case hexadecimal without leading zeros.
        GetFileHash = Hex(lngHash)

    End Function

    Public Function GetNextDueDate(ByRef id As Integer) As Date

        Dim iDay As Short
        Dim iMonth As Short
        Dim iYear As Short
        Dim iNumDays As Short
        Dim iPmtType As Short

        datLoad.RecordSource = "SELECT pmtDueDay, pmtType FROM clientInfo WITH (nolock) WHERE clientID = " & id
        datLoad.Refresh()

        If datLoad.RecordSet.EOF Then
            '   Let's just assume we have to wait a month here -- better than invoicing the client immediately.
            Return (LocalTime.AddDays(30))
        End If

        '   Get the values.
        iDay = DataConvert.ToInt32(datLoad.RecordSet("pmtDueDay"), LocalTime.Day)
        iMonth = LocalTime.Month
        iYear = LocalTime.Year
        iPmtType = DataConvert.ToInt32(datLoad.RecordSet("pmtType"), 0)

        '   Sanity checks on the values grabbed from the DB
        If iDay <= 0 Then
            ' A missing or non-positive due day from the database falls back to today's day of the
            ' month.
            iDay = LocalTime.Day
        End If
        If iPmtType < 0 Then iPmtType = 0

        '   Get the next month & year given the payment type and current month & year.
        Select Case iPmtType
            Case 0 '   Monthly
                If iMonth = 12 Then iYear = iYear + 1
                iMonth = iMonth + 1
            Case 1 '   Quarterly
                If iMonth > 9 Then iYear = iYear + 1
                iMonth = iMonth + 3
            Case 2 '   Semi-annually
                If iMonth > 6 Then iYear = iYear + 1
                iMonth = iMonth + 6
            Case 3 '   Annually
                iYear = iYear + 1
        End Select
        If iMonth > 12 Then iMonth = iMonth - 12
        ' numDays is given the first of the target month, and a stored day beyond the size it
        ' reports is clamped down. So day 31 aimed at a 30-day month becomes 30.
        iNumDays = CShort(Val(numDays(CDate(iMonth & "/1/" & iYear))))

        If iDay > iNumDays Then
            iDay = iNumDays
        End If

        '   Only the Day strays from its original value in the db for the future due date.
        Return CType(iMonth & "/" & iDay & "/" & iYear, DateTime)

    End Function

    Public Function GetTotalPaymentAmt(ByRef ClientID As Integer) As Decimal

        Dim tmpTotalPaid As Decimal = 0
        Dim tmpSQLStmt As String

        Try
            tmpSQLStmt = "SELECT Sum([payAmount]) FROM paymentInfo as p (nolock) where P.clientid = @clientid"
            ' The client id is sent as a SqlParameter rather than joined into the SQL text. Any
            ' failure in the query or the conversion is logged and skips the Return.
            tmpTotalPaid = CDec(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, tmpSQLStmt, New SqlClient.SqlParameter("clientID", ClientID)))
            Return tmpTotalPaid
        Catch ex As Exception
            Logging.Log(" SQLHelper threw an error in GetTotalPaymentAmt()")
        End Try

    End Function

    Public Function MapDataTypeToAccessType(type As String) As String

        'To properly match Data Types in the database to a string returned from the datagridview,
        '  strip the initial "System." from the string.
        If type.StartsWith("System.") Then
            ' Seven is the length of "System.", so "System.Int32" becomes "Int32" and maps to
            ' "Integer".
            type = type.Substring(7)
        End If

        Select Case type
            Case "Boolean"
                Return ("Boolean")
            Case "Byte"
                Return ("Byte")
            Case "Char"
                Return ("Char")
            Case "DateTime"
                Return ("Date")
            Case "Decimal"
                Return ("Currency")
            Case "Double"
                Return ("Double")
            Case "Int16"
                Return ("Boolean")
            Case "Int32"
                Return ("Integer")
            Case "Int64"
                Return ("Long")
            Case "SByte"
                Return ("Byte")
            Case "Single"
                Return ("Single")
            Case "String"
                Return ("Text")
            Case "TimeSpan"
                Return ("Integer")
            Case "UInt16"
                Return ("Integer")
            Case "UInt32"
                Return ("Long")
            Case "UInt64"
                Return ("Long")
            Case Else
                ' Type names not listed in any case, including unprefixed names of other types,
                ' map to "Unknown".
                Return ("Unknown")
        End Select

    End Function

#End Region

End Module
