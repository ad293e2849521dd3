' Applies one parsed field of a downloaded transaction to the shared datProcess record and to
' form-level accumulators, choosing the action by the field's reference code and by the current
' sGrpID. The caller must set sGrpID, elementDesc, sChildGrp and the other form state before each
' call, because the same reference, such as STATE, ADLN or OCCCL, writes different targets in
' different groups. Per-driver and per-vehicle values go into numbered slots 1 to 6 chosen by
' iDrvNum and intvehCtr, which earlier DRVNO and VEHNO entries set, so entries must be fed in file
' order. Two references look up descriptions in the CodesAL3 table through SqlHelper. After every
' entry, the mailing and physical address builders are written back into datProcess.
Imports System.Text

Imports BusinessObjects.SmartsheetFolder

Partial Friend Class frmDownTrans
    Inherits System.Windows.Forms.Form

#Region "Process Downloaded file"
    ''' <summary>
    ''' sValue is passed ByRef, so any change made here, such as the question-mark removal or the
    ''' CleanPolicy result, is also seen by the caller. A ref that matches no Case does nothing
    ''' except the address write-back at the end of the method.
    ''' </summary>
    Private Sub ProcessEntry(ByRef sValue As String, ByVal ref As String)
        ' Every question mark is removed before any branch runs. All later comparisons against
        ' "?", "??" or "???" in this method therefore see the value after this removal.
        If (sValue.Contains("?")) Then sValue = Replace(sValue, "?", "")

        ' Any exception raised by a branch, including the rethrown SQL errors from the lookups,
        ' reaches the outer Catch. There it is logged and rethrown, so the caller decides whether
        ' processing of the file stops.
        Try
            Select Case ref
                Case "TRSEQ"
                    If sGrpID = "2TRG" Then
                        ' CShort turns the trimmed text into a Short. Non-numeric text, or a value
                        ' outside -32768 to 32767, raises an exception that the outer handler logs
                        ' and rethrows.
                        If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 2) <> "??" Then datProcess("upAgent") = CShort(sValue.Trim)
                    End If
                Case "TRFNC"
                    ' A PRT or MEM function code switches the form into print mode. isPrt enables
                    ' the 5PTS LINNO and SLINE handling and stops CBPUR from later replacing the
                    ' transCode and TransType set here.
                    If sValue.Trim = "PRT" OrElse sValue.Trim = "MEM" Then
                        isPrt = True
                        ' prtNote is emptied so that the note gathers only the SLINE text that
                        ' follows this transaction's function code.
                        prtNote = String.Empty
                        datProcess("transCode") = "PRT"
                        datProcess("TransType") = "Print/Memo"
                    End If
                Case "LINNO"
                    If sGrpID = "5PTS" Then
                        ' In print mode, the line number is kept in al3ptslinenum unless it equals
                        ' prtLastLine, which holds the last accepted SLINE text. The SLINE branch
                        ' then tests al3ptslinenum for "008" and "009" to choose the street line
                        ' and the city line.
                        If isPrt AndAlso prtLastLine <> sValue.Trim Then
                            al3ptslinenum = sValue.Trim
                        End If
                    End If
                Case "SLINE"
                    If sGrpID = "5PTS" Then
                        ' A text line identical to the previous accepted one is skipped entirely.
                        ' Consecutive duplicates are therefore neither added to prtNote nor parsed
                        ' again for policy, insured or address data.
                        If isPrt AndAlso prtLastLine <> sValue.Trim Then
                            prtNote &= sValue.Trim & vbNewLine
                            prtLastLine = sValue.Trim
                            ' StartsWith requires the space after the colon, and the label without
                            ' that space is then replaced and the rest trimmed. For example,
                            ' "POLICY NUMBER: AB123 " becomes "AB123". A captured policyNum is
                            ' what allows the street and city lines below to be read.
                            If sValue.StartsWith("POLICY NUMBER: ") Then datProcess("policyNum") = sValue.Replace("POLICY NUMBER:", String.Empty).Trim
                            ' The insured text after the dotted label is trimmed, converted to
                            ' proper case and passed through removeSpacesFromName before it
                            ' becomes applicantName.
                            If sValue.StartsWith("INSURED......:") Then datProcess("applicantName") = removeSpacesFromName(StrConv(sValue.Replace("INSURED......:", String.Empty).Trim, VbStrConv.ProperCase))
                            ' Either agent label arms the line counter at 1. prtLineNum values 4
                            ' and 5 then select the street and the city/state/zip lines. The
                            ' counter only advances inside the "009" branch below, and only once
                            ' it has been armed.
                            If sValue.StartsWith("AGENT CODE...:") OrElse sValue.StartsWith("AGENT/BROKER.:") Then prtLineNum = 1
                            ' The street comes from the fourth counted line or from the line
                            ' numbered 008. It is taken only after a policy number exists and
                            ' while addressStreet is still blank, so the first qualifying line
                            ' wins.
                            If prtLineNum = 4 AndAlso datProcess("policyNum") <> String.Empty AndAlso datProcess("addressStreet").ToString.Trim = String.Empty Then
                                datProcess("addressStreet") = removeSpacesFromName(sValue)
                            ElseIf al3ptslinenum = "008" AndAlso datProcess("policyNum") <> String.Empty AndAlso datProcess("addressStreet").ToString.Trim = String.Empty Then
                                datProcess("addressStreet") = removeSpacesFromName(sValue)
                            End If
                            ' The city/state/zip line is read only once, when AddressCity is blank
                            ' and a policy number is known. The "009" branch below repeats the
                            ' same parsing for the line numbered 009.
                            If prtLineNum = 5 AndAlso datProcess("policyNum") <> String.Empty AndAlso datProcess("AddressCity").ToString.Trim = String.Empty Then
                                ' Commas become spaces and the text is split on single spaces. For
                                ' "SAN JOSE CA 95110" the tokens are SAN, JOSE, CA and 95110,
                                ' giving city "SAN JOSE", state "CA" and zip "95110". LastLName,
                                ' mi and Firstname here hold zip, state and city.
                                Dim clean As String = sValue.Replace(",", " ")
                                Dim psplit() As String = Split(removeSpacesFromName(clean), " ")
                                Dim sb As New StringBuilder
                                Dim LastLName As String = String.Empty
                                Dim Firstname As String = String.Empty
                                Dim mi As String = String.Empty

                                ' A line with fewer than two tokens leaves the city, state and zip
                                ' fields untouched.
                                If psplit.Length > 1 Then
                                    ' The last token counts as the zip only if it is numeric or
                                    ' contains a hyphen, so "95110-1234" is kept. Otherwise the
                                    ' zip is blank, while the second-to-last token still becomes
                                    ' the state.
                                    If IsNumeric(psplit(psplit.Length - 1).ToString) Then LastLName = psplit(psplit.Length - 1).ToString Else If psplit(psplit.Length - 1).ToString.Contains("-") Then LastLName = psplit(psplit.Length - 1).ToString Else LastLName = "" 'Zip
                                    mi = psplit(psplit.Length - 2).ToString
                                    Dim sbS As StringBuilder = New StringBuilder
                                    ' The city is every token before the last two. With exactly
                                    ' two tokens this loop does not run, and AddressCity is set to
                                    ' an empty string.
                                    For i As Integer = 0 To psplit.Length - 3
                                        sbS.Append(psplit(i) & " ")
                                    Next

                                    Firstname = RTrim(sbS.ToString)
                                    datProcess("AddressCity") = Firstname
                                    datProcess("AddressState") = mi
                                    datProcess("AddressZip") = LastLName
                                End If
                            ElseIf al3ptslinenum = "009" AndAlso datProcess("policyNum") <> String.Empty AndAlso datProcess("AddressCity").ToString.Trim = String.Empty Then

                                ' This is the same split as in the prtLineNum = 5 case, applied to
                                ' the line numbered 009. Here, unlike in that case, the line
                                ' counter is advanced afterwards.
                                Dim clean As String = sValue.Replace(",", " ")
                                Dim psplit() As String = Split(removeSpacesFromName(clean), " ")
                                Dim LastLName As String = String.Empty
                                Dim Firstname As String = String.Empty
                                Dim mi As String = String.Empty
                                If psplit.Length > 1 Then
                                    If IsNumeric(psplit(psplit.Length - 1).ToString) Then LastLName = psplit(psplit.Length - 1).ToString Else If psplit(psplit.Length - 1).ToString.Contains("-") Then LastLName = psplit(psplit.Length - 1).ToString Else LastLName = "" 'Zip
                                    mi = psplit(psplit.Length - 2).ToString
                                    Dim sbS As StringBuilder = New StringBuilder
                                    For i As Integer = 0 To psplit.Length - 3
                                        sbS.Append(psplit(i) & " ")
                                    Next

                                    Firstname = RTrim(sbS.ToString)
                                    datProcess("AddressCity") = Firstname
                                    datProcess("AddressState") = mi
                                    datProcess("AddressZip") = LastLName
                                End If
                                ' The counter moves forward only when an agent label has already
                                ' armed it. A value of 0 means no agent line has been seen in this
                                ' print block.
                                If prtLineNum > 0 Then
                                    prtLineNum = prtLineNum + 1
                                End If

                            End If
                        End If
                    End If
                Case "CBPUR"
                    ' The purpose code is taken only from 2TRG and only outside print mode, so a
                    ' PRT or MEM transaction keeps its Print/Memo labels.
                    If sGrpID = "2TRG" AndAlso Not isPrt Then
                        If sValue.Trim.Length > 0 Then
                            datProcess("transCode") = sValue.Trim
                            ' The NBS code marks a new client directly. Codes not found in the
                            ' lookup below also mark a new client.
                            If sValue.Trim = "NBS" Then bNewClient = True
                            Dim oData As Object = Nothing
                            ' Each lookup opens its own context. The Finally block destroys it
                            ' whether the read succeeds or throws.
                            oData = SqlHelper.CreateContext(acordDDconnString)
                            Dim purParam As New List(Of SqlClient.SqlParameter)
                            purParam.Add(New SqlClient.SqlParameter("AL3CodeValue", sValue.Trim))
                            Try
                                ' The code value is passed as a parameter. Only rows with no
                                ' expiration date are considered, and the first returned row
                                ' supplies the description.
                                Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(oData, CommandType.Text, "SELECT [AL3CodeDescription] FROM [CodesAL3] WHERE AL3ReferenceID = 'CBPUR'  and AL3CodeExpirationDate is null AND AL3CodeValue = @AL3CodeValue", purParam.ToArray)
                                    If dr.HasRows() Then
                                        dr.Read()
                                        datProcess("TransType") = dr("AL3CodeDescription").ToString.Trim
                                    Else
                                        ' A code with no active row in CodesAL3 falls back to "New
                                        ' Business" and is treated as a new client.
                                        datProcess("TransType") = "New Business"
                                        bNewClient = True
                                    End If
                                End Using
                            Catch ex As Exception
                                ' The failure is logged here and rethrown. The outer handler logs
                                ' it again with the stack trace before passing it to the caller.
                                Logging.Log("Error in ProcssEntry " & ex.Message)
                                Throw
                            Finally
                                If (oData IsNot Nothing) Then
                                    SqlHelper.DestroyContext(oData)
                                    oData = Nothing
                                End If
                            End Try
                        Else
                            ' A blank purpose code in 2TRG marks the transaction as an error
                            ' instead of skipping it.
                            datProcess("transCode") = "ERROR"
                            datProcess("TransType") = "Invalid Transaction Type"
                        End If
                    End If

                Case "CNTNO"
                    If sValue.Trim <> String.Empty Then
                        ' The agency code only feeds the sLog text; it is not written to
                        ' datProcess.
                        sLog &= "Agency Code: " & sValue.Trim & vbNewLine
                    End If
                Case "ITADD"
                    ' The first ITADD with sCoName still empty is logged as the sender and becomes
                    ' sCoName in proper case. Until sCoName is cleared elsewhere, every later
                    ' ITADD is logged as a recipient.
                    If sCoName = String.Empty Then
                        sLog &= "Sent From: " & sValue.Trim & vbNewLine
                        sCoName = StrConv(sValue.Trim, VbStrConv.ProperCase)
                    Else
                        sLog &= "Sent To: " & sValue.Trim & vbNewLine
                    End If

                Case "NAMTP"
                    If sGrpID = "5SNG" Then
                        ' The name type code is kept for the INAME handling that follows in the
                        ' same record.
                        nametypecode = sValue.Trim
                    End If

                Case "INAME"
                    ' INAME is handled only in 5BIS. The first character of the value picks the
                    ' layout: P parsed, F fixed-width, C comma form, G two fixed columns; anything
                    ' else is a plain name.
                    If sGrpID = "5BIS" Then
                        Dim LastLName As String = String.Empty
                        Dim Firstname As String = String.Empty
                        Dim sFirstName2 As String = String.Empty
                        Dim sLastName2 As String = String.Empty

                        Dim fpl As String = Strings.Left(sValue, 1)
                        Select Case fpl
                            Case "P" 'Primary Name

                                ' ParseNameParts splits the text after the marker. TryGetValue
                                ' sets the target to Nothing when a key is missing, and the &
                                ' operator then treats Nothing as an empty string.
                                Dim intrPName As String = sValue.Substring(1, sValue.Length - 1).ToString
                                Dim paName As New Dictionary(Of String, String)
                                paName = ParseNameParts(intrPName)
                                Dim fname As String = String.Empty
                                paName.TryGetValue("FirstName", fname)
                                Dim secName As String = String.Empty
                                Dim lP As String = String.Empty
                                paName.TryGetValue("LastName", lP)
                                If sGrpID = "5BIS" Then
                                    sApplicantName = StrConv(fname & " " & lP, VbStrConv.ProperCase)

                                    ' lname1 receives the parsed FirstName part and fname1 the
                                    ' parsed LastName part. The same crosswise pairing appears in
                                    ' the F, C and G layouts, so code that reads lname1 or fname1
                                    ' relies on it.
                                    LastLName = fname & " " & secName
                                    LastLName = StrLeft(LastLName, 20)
                                    Firstname = lP
                                    Firstname = StrLeft(Firstname, 20)
                                    datProcess("lname1") = LastLName.Trim
                                    datProcess("fname1") = removeSpacesFromName(Firstname).Trim
                                ElseIf sGrpID = "5SNG" AndAlso nametypecode.ToUpper = "IMN" Then
                                    ' The co-name is appended to sApplicantName only if the
                                    ' applicant name does not already contain it. A repeated name
                                    ' entry therefore does not duplicate it.
                                    secondaryname = StrConv(fname & " " & IIf(secName.Length > 0, secName & " ", String.Empty) & lP, VbStrConv.ProperCase)
                                    If Not sApplicantName.Contains(StrConv(secondaryname.Trim, VbStrConv.ProperCase)) Then
                                        sApplicantName &= " " & StrConv(secondaryname.Trim, VbStrConv.ProperCase)
                                    End If
                                    datProcess("lname2") = lP.Trim
                                    datProcess("fname2") = fname & " " & IIf(secName.Length > 0, secName & " ", String.Empty).Trim
                                End If

                            Case "F" 'First Insured
                                ' The F layout is fixed-width: 27 characters from position 9 and
                                ' 20 characters from position 36. A value shorter than 56
                                ' characters makes Substring throw, and that exception goes to the
                                ' outer handler.
                                Dim sNamePart1 As String = sValue.Substring(9, 27).Trim
                                Dim sNamePart2 As String = sValue.Substring(36, 20).Trim
                                If sGrpID = "5BIS" Then
                                    sApplicantName = StrConv(sNamePart1 & " " & sNamePart2, VbStrConv.ProperCase)
                                    Dim songName As StringBuilder = New StringBuilder
                                    ' By default, every word but the last becomes LastLName and
                                    ' the last word becomes Firstname. For "John Q Smith" these
                                    ' are "John Q " and "Smith". The & and AND checks below may
                                    ' replace both.
                                    Dim vname() As String = sApplicantName.Split(" ")
                                    For vn As Short = 0 To vname.Length - 2
                                        songName.Append(vname(vn).Trim & " ")
                                    Next
                                    LastLName = StrConv(StrLeft(songName.ToString, 20), VbStrConv.ProperCase)
                                    Firstname = StrConv(vname(vname.Length - 1).Trim, VbStrConv.ProperCase)

                                    Dim names() As String = Nothing
                                    Dim sname() As String = Nothing
                                    Dim sName2 As New Dictionary(Of String, String)
                                    ' With an ampersand, the first part fills the primary pair and
                                    ' the second part fills the second insured. For "John & Mary
                                    ' Smith" the parts are "John" and "Mary Smith". Parts after
                                    ' the second are parsed but not kept.
                                    If sApplicantName.Contains("&") Then
                                        names = sApplicantName.Split("&")
                                        For d As Short = 0 To names.Length - 1
                                            sName2 = ParseNameParts(names(d).Trim)
                                            If d = 0 Then
                                                sName2.TryGetValue("LastName", Firstname)
                                                sName2.TryGetValue("FirstName", LastLName)
                                            ElseIf d = 1 Then
                                                sName2.TryGetValue("LastName", sLastName2)
                                                sName2.TryGetValue("FirstName", sFirstName2)
                                            End If
                                        Next
                                    End If
                                    ' The name is upper-cased and split on " AND ". When that
                                    ' yields two or more parts, their parsed values replace
                                    ' anything the ampersand split set. Unlike the ampersand path,
                                    ' the parts passed to ParseNameParts here are upper-case.
                                    sname = Split(sApplicantName.ToUpper, " AND ")
                                    If sname.Length > 1 Then
                                        For d As Short = 0 To sname.Length - 1
                                            sName2 = ParseNameParts(sname(d).Trim)
                                            If d = 0 Then
                                                sName2.TryGetValue("LastName", Firstname)
                                                sName2.TryGetValue("FirstName", LastLName)
                                            ElseIf d = 1 Then
                                                sName2.TryGetValue("LastName", sLastName2)
                                                sName2.TryGetValue("FirstName", sFirstName2)
                                            End If
                                        Next
                                    Else
                                        ' A name ending in " AND" has its last three characters
                                        ' removed before parsing. For example, "John Smith And" is
                                        ' parsed as "John Smith ".
                                        If sApplicantName.ToUpper.EndsWith(" AND") Then
                                            sName2 = ParseNameParts(sApplicantName.Remove(sApplicantName.Length - 3, 3))
                                            sName2.TryGetValue("LastName", Firstname)
                                            sName2.TryGetValue("FirstName", LastLName)
                                        End If
                                    End If
                                    ' TryGetValue may have left Firstname as Nothing, so it is
                                    ' checked before ToUpper. When NameSuffix.Contains matches the
                                    ' value and a second last name exists, that last name is put
                                    ' in front of it.
                                    If Not Firstname Is Nothing Then
                                        If NameSuffix.Contains(Firstname.ToUpper) And sLastName2 <> String.Empty Then
                                            Firstname = sLastName2 & " " & Firstname
                                        End If
                                    End If
                                    ' In VB a Nothing string compares equal to String.Empty, so
                                    ' this fallback also covers a key that ParseNameParts did not
                                    ' return.
                                    If Firstname = String.Empty And sLastName2 <> String.Empty Then
                                        Firstname = sLastName2
                                    End If


                                    datProcess("lname1") = removeSpacesFromName(LastLName)
                                    datProcess("fname1") = removeSpacesFromName(Firstname)

                                    ' The second-insured fields are written only when a second
                                    ' last name was found. Otherwise fname2 and lname2 keep
                                    ' whatever an earlier entry put there.
                                    If sLastName2 <> String.Empty Then
                                        datProcess("fname2") = removeSpacesFromName(sFirstName2)
                                        datProcess("lname2") = removeSpacesFromName(sLastName2)
                                    End If
                                End If
                            Case "C" 'Second Insured
                                If sGrpID = "5BIS" Then
                                    ' The text after the marker is split on commas. "CSMITH,JOHN"
                                    ' gives LastLName "Smith", Firstname "John" and applicant
                                    ' "John Smith". Without a comma, the last word becomes
                                    ' Firstname and the earlier words become LastLName. Each part
                                    ' is cut to 20 characters.
                                    Dim secIn() As String = sValue.Substring(1).Split(",")
                                    If secIn.Length = 1 Then
                                        Dim newSecIn As New StringBuilder
                                        ' The value is trimmed and its first character, the layout
                                        ' marker, is removed before conversion to proper case.
                                        sApplicantName = StrConv(Strings.Right(sValue.Trim, sValue.Trim.Length - 1), VbStrConv.ProperCase)
                                        Dim songName() As String = sApplicantName.Split(" ")
                                        For sn As Short = 0 To songName.Length - 2
                                            newSecIn.Append(songName(sn).Trim & " ")
                                        Next
                                        LastLName = StrConv(Strings.Left(newSecIn.ToString.Trim, 20), VbStrConv.ProperCase)
                                        Firstname = StrConv(Strings.Left(songName(songName.Length - 1).Trim, 20), VbStrConv.ProperCase)
                                    Else
                                        Dim LN2 As String = StrConv(Strings.Left(secIn(0).Trim, 20), VbStrConv.ProperCase)
                                        Dim FN2 As String = StrConv(Strings.Left(secIn(1).Trim, 20), VbStrConv.ProperCase)
                                        LastLName = LN2
                                        Firstname = FN2
                                        sApplicantName = FN2 & " " & LN2
                                    End If
                                    ' Only for home policies, as flagged by the LOBRC entry, is
                                    ' the C name re-parsed for & and AND and written to the lname
                                    ' and fname fields. For other lines of business, this layout
                                    ' updates only applicantName.
                                    If isHome Then
                                        'Second Insured
                                        Dim names() As String = Nothing
                                        Dim sname() As String = Nothing
                                        Dim sName2 As New Dictionary(Of String, String)
                                        If sApplicantName.Contains("&") Then
                                            names = sApplicantName.Split("&")
                                            For p As Short = 0 To names.Length - 1
                                                sName2 = ParseNameParts(names(p).Trim)
                                                If p = 0 Then
                                                    sName2.TryGetValue("LastName", Firstname)
                                                    sName2.TryGetValue("FirstName", LastLName)
                                                ElseIf p = 1 Then
                                                    sName2.TryGetValue("LastName", sLastName2)
                                                    sName2.TryGetValue("FirstName", sFirstName2)
                                                End If
                                            Next
                                        End If
                                        sname = Split(sApplicantName.ToUpper, " AND ")
                                        If sname.Length > 1 Then
                                            For p As Short = 0 To sname.Length - 1
                                                sName2 = ParseNameParts(sname(p).Trim)
                                                If p = 0 Then
                                                    sName2.TryGetValue("LastName", Firstname)
                                                    sName2.TryGetValue("FirstName", LastLName)
                                                ElseIf p = 1 Then
                                                    sName2.TryGetValue("LastName", sLastName2)
                                                    sName2.TryGetValue("FirstName", sFirstName2)
                                                End If
                                            Next
                                        Else
                                            If sApplicantName.ToUpper.EndsWith(" AND") Then
                                                sName2 = ParseNameParts(sApplicantName.Remove(sApplicantName.Length - 3, 3))
                                                sName2.TryGetValue("LastName", Firstname)
                                                sName2.TryGetValue("FirstName", LastLName)
                                            End If
                                        End If
                                        If Not Firstname Is Nothing Then
                                            If NameSuffix.Contains(Firstname.ToUpper) And sLastName2 <> String.Empty Then
                                                Firstname = sLastName2 & " " & Firstname
                                            End If
                                        End If
                                        If Firstname = String.Empty And sLastName2 <> String.Empty Then
                                            Firstname = sLastName2
                                        End If
                                        datProcess("lname1") = removeSpacesFromName(LastLName)
                                        datProcess("fname1") = removeSpacesFromName(Firstname)
                                        If sLastName2 <> String.Empty Then
                                            datProcess("fname2") = removeSpacesFromName(sFirstName2)
                                            datProcess("lname2") = removeSpacesFromName(sLastName2)
                                        End If
                                    End If
                                End If
                            Case "G" 'Comm Name First
                                If sGrpID = "5BIS" Then
                                    ' The G layout holds two fixed columns: 30 characters from
                                    ' position 1 and 29 from position 31. A value shorter than 60
                                    ' characters throws. ToTitleCase leaves words that are
                                    ' entirely upper-case unchanged, so "SMITH" stays "SMITH".
                                    Dim Jfirstname As String = sValue.Substring(1, 30).Trim
                                    Dim GnFirstname As String = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(Jfirstname)
                                    Dim Jlastname As String = sValue.Substring(31, 29).Trim
                                    Dim GnLastname As String = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(Jlastname)
                                    Dim fname As New StringBuilder
                                    Dim lname As New StringBuilder
                                    sApplicantName = GnFirstname & " " & GnLastname
                                    Dim tln() As String = Nothing
                                    ' In "Smith, John A" form, the text before the comma becomes
                                    ' Firstname and the rest is joined into LastLName, giving
                                    ' "Smith" and "John A ". Math.Min keeps each part to at most
                                    ' 50 characters and prevents Substring from running past the
                                    ' end.
                                    If GnFirstname.Contains(",") Then
                                        tln = GnFirstname.Split(",")
                                        For i As Short = 1 To tln.Length - 1
                                            fname.Append(tln(i).Trim & " ")
                                        Next
                                        LastLName = (fname.ToString.Substring(0, Math.Min(50, fname.Length)))
                                        If tln.Length > 1 Then Firstname = (tln(0).Substring(0, Math.Min(50, tln(0).Length)))
                                    Else
                                        Dim n2 As New Dictionary(Of String, String)
                                        n2 = ParseNameParts(GnFirstname)
                                        n2.TryGetValue("LastName", Firstname)
                                        n2.TryGetValue("FirstName", LastLName)
                                    End If

                                    Dim tlnm() As String = Nothing


                                    ' A blank second column means there is no second insured. The
                                    ' second-insured fields and the Firstname fallback are then
                                    ' skipped.
                                    If Not String.IsNullOrWhiteSpace(GnLastname) Then
                                        If GnLastname.Contains(",") Then
                                            tlnm = GnLastname.Split(",")
                                            For i As Short = 1 To tlnm.Length - 1
                                                lname.Append(tlnm(i).Trim & " ")
                                            Next
                                            sFirstName2 = (lname.ToString.Substring(0, Math.Min(50, lname.Length)))
                                            If tlnm.Length > 1 Then sLastName2 = (tlnm(0).Substring(0, Math.Min(50, tlnm(0).Length)))
                                        Else
                                            Dim n2 As New Dictionary(Of String, String)
                                            n2 = ParseNameParts(GnLastname)
                                            n2.TryGetValue("LastName", sLastName2)
                                            n2.TryGetValue("FirstName", sFirstName2)
                                        End If

                                        ' If the first column gave no name part, the second
                                        ' column's last name stands in as Firstname.
                                        If Firstname = String.Empty And sLastName2 <> String.Empty Then Firstname = sLastName2
                                    End If
                                    datProcess("lname1") = removeSpacesFromName(LastLName)
                                    datProcess("fname1") = removeSpacesFromName(Firstname)
                                    If sLastName2 <> String.Empty Then
                                        datProcess("fname2") = removeSpacesFromName(sFirstName2)
                                        datProcess("lname2") = removeSpacesFromName(sLastName2)
                                    End If
                                End If
                            Case Else
                                If sGrpID = "5BIS" Then
                                    ' An empty value also reaches this Case Else, because Left of
                                    ' an empty string is empty. The guard prevents Substring(1,
                                    ' -1) from throwing.
                                    If sValue = String.Empty Then
                                        sApplicantName = String.Empty
                                    Else
                                        sApplicantName = StrConv(sValue.Substring(1, sValue.Length - 1).Trim, VbStrConv.ProperCase)
                                    End If
                                End If
                        End Select
                        ' applicantName is refreshed after every INAME in 5BIS, whichever layout
                        ' ran, from the current value of sApplicantName.
                        datProcess("applicantName") = removeSpacesFromName(sApplicantName)
                    End If
                Case "TNVHD"
                    If sGrpID = "5ISI" Then


                    End If
                Case "POLNO"
                    If sGrpID = "5BPI" Then
                        ' For one specific InsCo value, the policy number first goes through
                        ' CleanPolicy. Because sValue is ByRef, the cleaned value is also what the
                        ' caller sees.
                        If InsCo = "IBM216PROGRESS    " Then sValue = CleanPolicy(sValue)
                        ' Only the rightmost 25 characters are kept. sPolicyNum is also copied
                        ' into the tempAccInfo built for each DRVNO.
                        sPolicyNum = Strings.Right(sValue.Trim, 25)
                        datProcess("policyNum") = sPolicyNum

                    End If
                Case "COCD"  ' Insurance Co Code
                    If sGrpID = "5BPI" Then
                        ' The first company code seen fills TransFileName; later codes are ignored
                        ' while it is non-empty.
                        If String.IsNullOrEmpty(datProcess("TransFileName")) Then datProcess("TransFileName") = Trim(sValue)
                    End If
                Case "OPIDT"
                    If sGrpID = "5BPI" Then datProcess("sellDate") = CnvDate(sValue)
                Case "EFFDT"
                    ' The same EFFDT reference is the endorsement date under 2TRG and the policy
                    ' effective date under 5BPI.
                    If sGrpID = "2TRG" Then datProcess("endEffDate") = CnvDate(sValue)
                    If sGrpID = "5BPI" Then datProcess("policyEffDate") = CnvDate(sValue)
                Case "EXPDT"
                    ' EXPDT and EXPPT both write policyExpDate, so whichever arrives later wins.
                    If sGrpID = "5BPI" Then datProcess("policyExpDate") = CnvDate(sValue)
                Case "EXPPT"
                    If sGrpID = "5BPI" Then datProcess("policyExpDate") = CnvDate(sValue)
                Case "FPREM"

                    If sGrpID = "5BPI" Then
                        ' A blank premium is stored as 0 rather than left empty. The fee handling
                        ' under 6CVA later converts it with CDec.
                        If sValue.Trim = String.Empty Then
                            datProcess("premium") = 0
                        Else
                            datProcess("premium") = CnvCur(sValue)
                        End If
                    End If

                    ' Under 6CVA, sCurVehCov, set by the preceding ACVCD, says whether this amount
                    ' is a fee. POLFE and FRESP amounts are moved out of Premium into companyfee.
                    If sGrpID = "6CVA" Then
                        Select Case sCurVehCov
                            Case "POLFE"
                                If sValue.Trim = String.Empty Then
                                    ' A blank fee sets companyfee to 0, which discards any fee
                                    ' amount accumulated earlier in the record.
                                    datProcess("companyfee") = 0
                                Else
                                    If Not String.IsNullOrEmpty(datProcess("companyfee")) Then
                                        ' Fees accumulate, and Premium is reduced by the same
                                        ' amount. Premium 1000 with a POLFE of 25 gives companyfee
                                        ' 25 and Premium 975. A later FRESP of 15 then gives
                                        ' companyfee 40 and Premium 960.
                                        datProcess("companyfee") += CnvCur(sValue)
                                    Else
                                        datProcess("companyfee") = CnvCur(sValue)
                                    End If
                                    ' CDec needs Premium to already hold a number, which the 5BPI
                                    ' FPREM entry supplies when it comes first.
                                    Dim tempPrem As Decimal = CDec(datProcess("Premium"))
                                    tempPrem -= CnvCur(sValue)
                                    datProcess("Premium") = tempPrem
                                End If
                                ' The note line shows the fee formatted as currency to two decimal
                                ' places from the converted amount. It is appended even when the
                                ' fee was blank.
                                Dim comfee As String = CnvCur(sValue).ToString

                                comfee = FormatCurrency(comfee.ToString, 2)
                                datProcess("clientNote") = datProcess("clientNote") & "Company Fee " & comfee & vbNewLine
                            Case "FRESP"
                                If sValue.Trim = String.Empty Then
                                    datProcess("companyfee") = 0
                                Else
                                    If Not String.IsNullOrEmpty(datProcess("companyfee")) Then
                                        datProcess("companyfee") += CnvCur(sValue)
                                    Else
                                        datProcess("companyfee") = CnvCur(sValue)
                                    End If
                                    Dim tempPrem As Decimal = CDec(datProcess("Premium"))
                                    tempPrem -= CnvCur(sValue)
                                    datProcess("Premium") = tempPrem
                                End If

                                ' The SR22 note uses the raw trimmed text, formatted only when it
                                ' is non-empty. A blank fee still appends a "SR22 Fee" line with
                                ' no amount.
                                Dim r2218Fee As String = sValue.Trim
                                If r2218Fee <> String.Empty Then r2218Fee = FormatCurrency(r2218Fee.ToString, 2)
                                datProcess("clientNote") = datProcess("clientNote") & "SR22 Fee " & r2218Fee & vbNewLine
                        End Select
                    End If
                Case "CPREM"
                    If sGrpID = "5BPI" Then
                        If sValue.Trim = String.Empty Then
                            datProcess("endAmount") = 0
                        Else
                            datProcess("endAmount") = CnvCur(sValue)
                        End If
                    End If
                Case "RTGCD"
                    If sGrpID = "2TRG" Then
                        ' The commercial flag is only ever set here, never cleared. It stays True
                        ' for the LOBRC that follows and for any later entries until something
                        ' else resets it.
                        If sValue.Trim = "C" Then commercial = True
                    End If
                Case "LOBRC"
                    If sGrpID = "2TRG" Then
                        ' A commercial AUTO line becomes "Commercial Auto". This path leaves
                        ' isHome as it was, while every other line of business sets isHome
                        ' explicitly.
                        If commercial AndAlso sValue.Trim = "AUTO" Then
                            datProcess("policyType") = "Commercial Auto"
                        Else
                            datProcess("policyType") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            ' "home" and "prop", in any letter case, both map to "Home Owner" and
                            ' enable the home-only handling in INAME, BIRDT, SSNO and ADLN.
                            If LCase(sValue.Trim) = "home" OrElse LCase(sValue.Trim) = "prop" Then
                                datProcess("policyType") = "Home Owner"
                                isHome = True
                            Else
                                isHome = False
                            End If
                        End If
                    End If
                Case "HOPOL"
                    If sGrpID = "6HRU" Then
                        ' Only the first form code is kept. An unrecognised code stores a single
                        ' space, which is not empty, so it also blocks any later HOPOL from
                        ' replacing it.
                        If String.IsNullOrEmpty(datProcess("HoForm")) Then
                            Select Case Trim(sValue)


                                Case "01", "1"
                                    datProcess("HoForm") = "HO-1"
                                Case "02", "2"
                                    datProcess("HoForm") = "HO-2"
                                Case "03", "3"
                                    datProcess("HoForm") = "HO-3"
                                Case "04", "4"
                                    datProcess("HoForm") = "HO-4"
                                Case "05", "5"
                                    datProcess("HoForm") = "HO-5"
                                Case "06", "6"
                                    datProcess("HoForm") = "HO-6"
                                Case "07", "7"
                                    datProcess("HoForm") = "HO-7"
                                Case "08", "8"
                                    datProcess("HoForm") = "HO-8"
                                Case "4A"
                                    datProcess("HoForm") = "HO-4"
                                Case "6A"
                                    datProcess("HoForm") = "HO-B"
                                Case "BA"
                                    datProcess("HoForm") = "DP-1"
                                Case "BR"
                                    datProcess("HoForm") = "DP-2"
                                Case "EC"
                                    datProcess("HoForm") = "DP-3"
                                Case "EQ"
                                    datProcess("HoForm") = "Earthquake"
                                Case "HR"
                                    datProcess("HoForm") = "Hurricane"
                                Case "MH"
                                    datProcess("HoForm") = "Mobile"
                                Case "09", "9", "SE"
                                    datProcess("HoForm") = "DP-EC"
                                Case "10", "SP"
                                    datProcess("HoForm") = "DP-Spc"
                                Case "11", "VM"
                                    datProcess("HoForm") = "DP-EC & VMM"
                                Case "T1"
                                    datProcess("HoForm") = "T1"
                                Case "T6"
                                    datProcess("HoForm") = "T6"
                                Case Else
                                    datProcess("HoForm") = " "
                            End Select
                        End If
                    End If
                Case "CTCD"
                    ' The construction code is not restricted by group. The first value wins, and
                    ' an unknown letter is stored as "Unknown", which likewise blocks later codes.
                    If String.IsNullOrEmpty(datProcess("Const").ToString.Trim) Then
                        Select Case sValue.Trim
                            Case "A"
                                datProcess("Const") = "Asbestos & Stucco"
                            Case "B"
                                datProcess("Const") = "Concrete Block"
                            Case "C"
                                datProcess("Const") = "Steel"
                            Case "E"
                                datProcess("Const") = "Earth Shelter"
                            Case "F"
                                datProcess("Const") = "Frame"
                            Case "G"
                                datProcess("Const") = "Adobe"
                            Case "I"
                                datProcess("Const") = "Plastic/Vinyl Siding"
                            Case "L"
                                datProcess("Const") = "Log"
                            Case "M"
                                datProcess("Const") = "Masonry"
                            Case "N"
                                datProcess("Const") = "Metal/Aluminum Siding"
                            Case "O"
                                datProcess("Const") = "Other"
                            Case "P"
                                datProcess("Const") = "Pre-Fabricated"
                            Case "R"
                                datProcess("Const") = "Fire Resistive/Superior"
                            Case "S"
                                datProcess("Const") = "Metal/Plastic Siding"
                            Case "T"
                                datProcess("Const") = "Trailer (Mobile Home)"
                            Case "V"
                                datProcess("Const") = "Masonry Veneer"
                            Case Else
                                datProcess("Const") = "Unknown"
                        End Select
                    End If

                Case "YRBLT"
                    ' The year built is kept from the first YRBLT only; later values are ignored
                    ' while the field is non-empty.
                    If String.IsNullOrEmpty(datProcess("yrBuilt").ToString.Trim) Then
                        datProcess("yrBuilt") = sValue.Trim
                    End If
                ' These references are accepted and ignored. Matching them still runs the address
                ' write-back after the Select.
                Case "NOFAM"
                Case "DWTCD"
                Case "DWRTO"
                Case "PC"
                Case "TERCD"
                Case "HYDFT"
                Case "FSDIS"
                Case "ROFYR"
                Case "SQFT"
                    ' Square footage keeps the first non-empty value.
                    If String.IsNullOrEmpty(datProcess("sqft")) Then
                        datProcess("sqft") = sValue.Trim
                    End If
                Case "RCOST"
                Case "HCVCD"
                    If sGrpID = "6CVH" Then
                        ' The home coverage code is kept so that the HOLMT, HOLIM and HODED
                        ' entries after it know which field their amount belongs to.
                        currentHomeCoverage = sValue.Trim
                    End If
                Case "HOLMT", "HOLIM"
                    ' Each limit goes to the field for the current coverage and is stored only if
                    ' that field is still blank. Val reads the leading number, so "250000" gives
                    ' 250000 and text with no leading digits gives 0.
                    If sGrpID = "6CVH" AndAlso currentHomeCoverage = "DWELL" AndAlso String.IsNullOrEmpty(datProcess("dwelling").ToString.Trim) Then
                        datProcess("dwelling") = Val(sValue.Trim)
                    ElseIf sGrpID = "6CVH" AndAlso currentHomeCoverage = "OS" AndAlso String.IsNullOrEmpty(datProcess("otherstruc").ToString.Trim) Then
                        datProcess("otherstruc") = Val(sValue.Trim)
                    ElseIf sGrpID = "6CVH" AndAlso currentHomeCoverage = "PP" AndAlso String.IsNullOrEmpty(datProcess("prop").ToString.Trim) Then
                        datProcess("prop") = Val(sValue.Trim)
                    ElseIf sGrpID = "6CVH" AndAlso currentHomeCoverage = "LOU" AndAlso String.IsNullOrEmpty(datProcess("AddLiv").ToString.Trim) Then
                        datProcess("AddLiv") = Val(sValue.Trim)
                    ElseIf sGrpID = "6CVH" AndAlso (currentHomeCoverage = "PL" Or currentHomeCoverage = "LIAB") AndAlso String.IsNullOrEmpty(datProcess("liab").ToString.Trim) Then
                        datProcess("liab") = Val(sValue.Trim)
                    ElseIf sGrpID = "6CVH" AndAlso currentHomeCoverage = "MEDPM" AndAlso String.IsNullOrEmpty(datProcess("med").ToString.Trim) Then
                        datProcess("med") = Val(sValue.Trim)
                    End If
                Case "HODED"
                    If sGrpID = "6CVH" AndAlso currentHomeCoverage = "DWELL" Then
                        ' The dwelling deductible is taken when Ded is blank or zero and the new
                        ' value is a non-zero number.
                        If (datProcess("Ded").ToString.Trim = String.Empty OrElse datProcess("Ded") = 0) AndAlso Not String.IsNullOrEmpty(sValue.ToString.Trim) AndAlso Val(sValue.Trim) <> 0 Then
                            datProcess("Ded") = Val(sValue.Trim)
                        End If
                        ' If Ded is still blank, for example because HODED carried 0, it defaults
                        ' to one percent of the dwelling limit. A dwelling of 250000 gives a
                        ' deductible of 2500.
                        If datProcess("Ded").ToString.Trim = String.Empty AndAlso Val(datProcess("Ded")) = 0 AndAlso Not String.IsNullOrEmpty(datProcess("dwelling").ToString.Trim) Then
                            datProcess("Ded") = datProcess("dwelling") * 0.01
                        End If
                    End If
                Case "RMKTX"
                    ' Remark text is appended to clientNote in every group, one line per RMKTX
                    ' entry.
                    datProcess("clientNote") = datProcess("clientNote") & sValue.Trim & vbNewLine
                Case "DRVNO"
                    If sGrpID = "5DRV" AndAlso sValue.Trim <> String.Empty Then
                        ' A driver number not seen before takes the next slot, lstDrvr.Count + 1.
                        ' A repeated number uses lstDrvr.Count, the most recently added slot, not
                        ' the position where that number first appeared. With "001" and "002"
                        ' already listed, a repeated "001" gives slot 2.
                        If Not lstDrvr.Contains(sValue) Then
                            iDrvNum = lstDrvr.Count + 1
                        Else
                            iDrvNum = lstDrvr.Count
                        End If
                        ' The violation record is keyed by the current applicant, policy number
                        ' and the numeric driver number. UpdateTempViolationDriverNumber receives
                        ' it together with the slot just chosen.
                        Dim tempInfo As New tempAccInfo With {.ApplicantName = sApplicantName, .PolicyNum = sPolicyNum, .driverNum = Val(sValue)}
                        If iDrvNum > 0 Then
                            UpdateTempViolationDriverNumber(tempInfo, iDrvNum)
                        End If
                        ' The raw, untrimmed value is stored. The Contains checks above compare
                        ' untrimmed text, so " 001" and "001" count as different drivers.
                        If Not lstDrvr.Contains(sValue) Then lstDrvr.Add(sValue)
                    End If
                Case "DRVNM"
                    If sGrpID = "5DRV" Then
                        AddDriverName(sValue)
                    End If
                Case "BIRDT"
                    ' Driver dates of birth go into slots 1 to 6 by iDrvNum. Any other slot
                    ' number, including 0 before a DRVNO has been seen, is ignored.
                    If Strings.Left(sValue, 1) <> "?" AndAlso sGrpID = "5DRV" Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("dob1") = CnvDate(sValue)
                            Case 2
                                datProcess("dob2") = CnvDate(sValue)
                            Case 3
                                datProcess("dob3") = CnvDate(sValue)
                            Case 4
                                datProcess("dob4") = CnvDate(sValue)
                            Case 5
                                datProcess("dob5") = CnvDate(sValue)
                            Case 6
                                datProcess("dob6") = CnvDate(sValue)
                        End Select
                    End If
                    ' For home policies under 5ISI, only 8-character values are used. dob1 is
                    ' filled first, and dob2 only once a second insured's name is present.
                    If Strings.Left(sValue, 1) <> "?" AndAlso sGrpID = "5ISI" AndAlso isHome Then
                        If sValue.Length = 8 Then
                            If datProcess("dob1").ToString = String.Empty Then
                                datProcess("dob1") = CnvDate(sValue)
                            Else
                                If datProcess("lname2").ToString.Trim <> String.Empty OrElse datProcess("fname2").ToString.Trim <> String.Empty Then
                                    datProcess("dob2") = CnvDate(sValue)
                                Else
                                    If datProcess("lname2").ToString.Trim <> String.Empty OrElse datProcess("fname2").ToString.Trim <> String.Empty Then
                                        datProcess("dob2") = CnvDate(sValue)
                                    End If
                                End If
                            End If

                        End If
                    End If

                    If Strings.Left(sValue, 1) <> "?" AndAlso sGrpID = "5ISI" AndAlso isHome Then
                        If sValue.Length = 8 Then
                            If datProcess("dob1").ToString = String.Empty Then
                                datProcess("dob1") = CnvDate(sValue)
                            Else
                                datProcess("dob2") = CnvDate(sValue)

                            End If
                        End If
                    End If
                Case "SSNO"
                    ' For drivers, a number is stored only in an empty slot, so the first SSNO for
                    ' each driver is kept.
                    If Strings.Left(sValue, 1) <> "?" AndAlso Not String.IsNullOrWhiteSpace(sValue.Trim) AndAlso sGrpID = "5DRV" Then
                        Select Case iDrvNum
                            Case 1
                                If datProcess("ssn1") = String.Empty Then datProcess("ssn1") = sValue
                            Case 2
                                If datProcess("ssn2") = String.Empty Then datProcess("ssn2") = sValue
                            Case 3
                                If datProcess("ssn3") = String.Empty Then datProcess("ssn3") = sValue

                            Case 4
                                If datProcess("ssn4") = String.Empty Then datProcess("ssn4") = sValue

                            Case 5
                                If datProcess("ssn5") = String.Empty Then datProcess("ssn5") = sValue

                            Case 6
                                If datProcess("ssn6") = String.Empty Then datProcess("ssn6") = sValue
                        End Select
                    End If
                    ' For home policies under 5ISI, the first number fills ssn1. The second fills
                    ' ssn2 only when a second insured's first or last name is already recorded.
                    If Strings.Left(sValue, 1) <> "?" AndAlso sGrpID = "5ISI" AndAlso isHome Then
                        If datProcess("ssn1") = String.Empty Then
                            datProcess("ssn1") = sValue
                        Else
                            If datProcess("lname2").ToString.Trim <> String.Empty OrElse datProcess("fname2").ToString.Trim <> String.Empty Then
                                datProcess("ssn2") = sValue
                            End If
                        End If
                    End If
                Case "LICNO"
                    ' The licence number is cut to its first 15 characters and then trimmed.
                    If Strings.Left(sValue, 2) <> "??" AndAlso sGrpID = "5DRV" Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("dl1") = Strings.Left(sValue, 15).Trim
                            Case 2
                                datProcess("dl2") = Strings.Left(sValue, 15).Trim
                            Case 3
                                datProcess("dl3") = Strings.Left(sValue, 15).Trim
                            Case 4
                                datProcess("dl4") = Strings.Left(sValue, 15).Trim
                            Case 5
                                datProcess("dl5") = Strings.Left(sValue, 15).Trim
                            Case 6
                                datProcess("dl6") = Strings.Left(sValue, 15).Trim
                        End Select
                    End If
                Case "STATE"
                    ' STATE writes three different targets: the driver's licence state under 5DRV,
                    ' the mailing state under 9BIS when non-empty, and the physical AddressState
                    ' under 5LAG. None of them are trimmed.
                    If sValue <> "??" AndAlso sGrpID = "5DRV" Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("dlstate1") = sValue
                            Case 2
                                datProcess("dlstate2") = sValue
                            Case 3
                                datProcess("dlstate3") = sValue
                            Case 4
                                datProcess("dlstate4") = sValue
                            Case 5
                                datProcess("dlstate5") = sValue
                            Case 6
                                datProcess("dlstate6") = sValue
                        End Select
                    End If
                    If sValue <> "??" AndAlso sGrpID = "9BIS" AndAlso sValue.ToString <> String.Empty Then
                        datProcess("MAddST") = sValue

                    End If
                    If sValue <> "??" AndAlso sGrpID = "5LAG" Then
                        datProcess("AddressState") = sValue
                    End If

                Case "SEXCD"
                    ' "M" maps to Male and any other non-empty code maps to Female.
                    If sValue <> "?" AndAlso sGrpID = "5DRV" AndAlso sValue.ToString <> String.Empty Then
                        Select Case iDrvNum
                            Case 1
                                If sValue = "M" Then datProcess("gender1") = "Male" Else datProcess("gender1") = "Female"
                            Case 2
                                If sValue = "M" Then datProcess("gender2") = "Male" Else datProcess("gender2") = "Female"
                            Case 3
                                If sValue = "M" Then datProcess("gender3") = "Male" Else datProcess("gender3") = "Female"

                            Case 4
                                If sValue = "M" Then datProcess("gender4") = "Male" Else datProcess("gender4") = "Female"

                            Case 5
                                If sValue = "M" Then datProcess("gender5") = "Male" Else datProcess("gender5") = "Female"

                            Case 6
                                If sValue = "M" Then datProcess("gender6") = "Male" Else datProcess("gender6") = "Female"

                        End Select
                    End If
                Case "DRTCD"
                    ' Only "E" sets the exclusion flag to 1. Other codes leave an earlier flag in
                    ' place.
                    If sValue <> "?" AndAlso sGrpID = "5DRV" Then
                        Select Case iDrvNum
                            Case 1
                                If sValue = "E" Then datProcess("drExclude1") = 1
                            Case 2
                                If sValue = "E" Then datProcess("drExclude2") = 1
                            Case 3
                                If sValue = "E" Then datProcess("drExclude3") = 1

                            Case 4
                                If sValue = "E" Then datProcess("drExclude4") = 1

                            Case 5
                                If sValue = "E" Then datProcess("drExclude5") = 1


                            Case 6
                                If sValue = "E" Then datProcess("drExclude6") = 1

                        End Select
                    End If
                Case "MARST" 'Marital Status
                    ' Marital status under 6PDR uses the iDrvNum set by the last DRVNO. "M" is
                    ' Married, "D" is Divorced, and any other code becomes Single.
                    If sValue <> "?" AndAlso sGrpID = "6PDR" Then
                        Select Case iDrvNum
                            Case 1
                                If sValue = "M" Then datProcess("married1") = "Married" Else If sValue = "D" Then datProcess("married1") = "Divorced" Else datProcess("married1") = "Single"
                            Case 2
                                If sValue = "M" Then datProcess("married2") = "Married" Else If sValue = "D" Then datProcess("married2") = "Divorced" Else datProcess("married2") = "Single"

                            Case 3
                                If sValue = "M" Then datProcess("married3") = "Married" Else If sValue = "D" Then datProcess("married3") = "Divorced" Else datProcess("married3") = "Single"


                            Case 4
                                If sValue = "M" Then datProcess("married4") = "Married" Else If sValue = "D" Then datProcess("married4") = "Divorced" Else datProcess("married4") = "Single"


                            Case 5
                                If sValue = "M" Then datProcess("married5") = "Married" Else If sValue = "D" Then datProcess("married5") = "Divorced" Else datProcess("married5") = "Single"


                            Case 6
                                If sValue = "M" Then datProcess("married6") = "Married" Else If sValue = "D" Then datProcess("married6") = "Divorced" Else datProcess("married6") = "Single"

                        End Select
                    End If
                Case "DRACD" 'Relationship
                    ' The relationship code maps I, S, C and P to fixed labels. Any other
                    ' non-blank code is stored as "Other".
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "6PDR" Then
                        Select Case iDrvNum
                            Case 1
                                If sValue = "I" Then datProcess("relation1") = "Insured" Else If sValue = "S" Then datProcess("relation1") = "Spouse" Else If sValue = "C" Then datProcess("relation1") = "Child" Else If sValue = "P" Then datProcess("relation1") = "Parent" Else datProcess("relation1") = "Other"
                            Case 2
                                If sValue = "I" Then datProcess("relation2") = "Insured" Else If sValue = "S" Then datProcess("relation2") = "Spouse" Else If sValue = "C" Then datProcess("relation2") = "Child" Else If sValue = "P" Then datProcess("relation2") = "Parent" Else datProcess("relation2") = "Other"

                            Case 3
                                If sValue = "I" Then datProcess("relation3") = "Insured" Else If sValue = "S" Then datProcess("relation3") = "Spouse" Else If sValue = "C" Then datProcess("relation3") = "Child" Else If sValue = "P" Then datProcess("relation3") = "Parent" Else datProcess("relation3") = "Other"


                            Case 4
                                If sValue = "I" Then datProcess("relation4") = "Insured" Else If sValue = "S" Then datProcess("relation4") = "Spouse" Else If sValue = "C" Then datProcess("relation4") = "Child" Else If sValue = "P" Then datProcess("relation4") = "Parent" Else datProcess("relation4") = "Other"


                            Case 5
                                If sValue = "I" Then datProcess("relation5") = "Insured" Else If sValue = "S" Then datProcess("relation5") = "Spouse" Else If sValue = "C" Then datProcess("relation5") = "Child" Else If sValue = "P" Then datProcess("relation5") = "Parent" Else datProcess("relation5") = "Other"


                            Case 6
                                If sValue = "I" Then datProcess("relation6") = "Insured" Else If sValue = "S" Then datProcess("relation6") = "Spouse" Else If sValue = "C" Then datProcess("relation6") = "Child" Else If sValue = "P" Then datProcess("relation6") = "Parent" Else datProcess("relation6") = "Other"

                        End Select
                    End If

                Case "DATCD"
                    If sGrpID = "6PDA" Then
                        If sValue.Trim <> String.Empty Then
                            ' The 6PDA references all read ViolationList.Item(0), so the current
                            ' violation must already be at index 0 before they arrive.
                            Dim newoViolation As tempAccInfo = ViolationList.Item(0)
                            Dim oData As Object = Nothing
                            oData = SqlHelper.CreateContext(acordDDconnString)
                            Dim relParam As New List(Of SqlClient.SqlParameter)
                            relParam.Add(New SqlClient.SqlParameter("AL3CodeValue", fixApostrophe(sValue.Trim)))
                            Try
                                ' Unlike the CBPUR lookup, this query does not filter out expired
                                ' codes. If no row matches, Violation is left unchanged and AVDES
                                ' can fill it.
                                Using dr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(oData, CommandType.Text, "Select [AL3CodeDescription] FROM [CodesAL3] WHERE AL3ReferenceID = 'DATCD' AND AL3CodeValue =@AL3CodeValue", relParam.ToArray)
                                    If dr.HasRows Then
                                        dr.Read()
                                        newoViolation.Violation = dr("AL3CodeDescription").ToString.Trim
                                    End If
                                End Using
                            Catch ex As Exception
                                ' The error is rethrown without its own log line. The outer
                                ' handler logs the stack trace.
                                Throw
                            Finally
                                If (oData IsNot Nothing) Then
                                    SqlHelper.DestroyContext(oData)
                                    oData = Nothing
                                End If
                            End Try
                        End If
                    End If
                Case "AVDES"
                    If sGrpID = "6PDA" Then
                        Dim newoViolation As tempAccInfo = ViolationList.Item(0)
                        newoViolation.AccNotes = sValue.Trim
                        ' The description always becomes AccNotes. It also becomes Violation when
                        ' the DATCD lookup found no description or has not run.
                        If newoViolation.Violation = String.Empty Then newoViolation.Violation = sValue.Trim
                    End If
                Case "CODNO"
                    If sGrpID = "6PDA" Then
                        Dim newoViolation As tempAccInfo = ViolationList.Item(0)
                        ' Val reads the leading digits, so "002" gives driver 2 and non-numeric
                        ' text gives 0.
                        newoViolation.driverNum = Val(sValue)
                    End If
                Case "ACVDT"
                    If sGrpID = "6PDA" Then
                        Dim newoViolation As tempAccInfo = ViolationList.Item(0)
                        newoViolation.AccDate = CnvDate(sValue)
                    End If
                Case "VEHNO"
                    If sGrpID = "5VEH" AndAlso Val(sValue) <> 0 Then
                        ' The vehicle counter advances whenever a non-zero number differs from the
                        ' previous one. Vehicles numbered 1, 2, 1 therefore use three slots.
                        If Val(sValue) <> iVehNum Then intvehCtr = intvehCtr + 1
                        iVehNum = Val(sValue)
                    End If
                Case "VEHYR"
                    If sGrpID = "5VEH" Then
                        ' Year, make, model, body style and VIN go into slots 1 to 6 chosen by
                        ' intvehCtr. A counter of 0 or above 6 drops the value.
                        Select Case intvehCtr
                            Case 1
                                datProcess("year1") = sValue
                            Case 2
                                datProcess("year2") = sValue
                            Case 3
                                datProcess("year3") = sValue
                            Case 4
                                datProcess("year4") = sValue
                            Case 5
                                datProcess("year5") = sValue
                            Case 6
                                datProcess("year6") = sValue

                        End Select
                    End If
                Case "VEHMK"
                    If sGrpID = "5VEH" Then
                        Select Case intvehCtr
                            Case 1
                                datProcess("make1") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 2
                                datProcess("make2") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 3
                                datProcess("make3") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 4
                                datProcess("make4") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 5
                                datProcess("make5") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 6
                                datProcess("make6") = StrConv(sValue.Trim, VbStrConv.ProperCase)

                        End Select
                    End If
                Case "VEHMD"
                    If sGrpID = "5VEH" Then
                        Select Case intvehCtr
                            Case 1
                                datProcess("model1") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 2
                                datProcess("model2") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 3
                                datProcess("model3") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 4
                                datProcess("model4") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 5
                                datProcess("model5") = StrConv(sValue.Trim, VbStrConv.ProperCase)

                            Case 6
                                datProcess("model6") = StrConv(sValue.Trim, VbStrConv.ProperCase)

                        End Select
                    End If
                Case "BODCD"
                    If sGrpID = "5VEH" Then
                        Select Case intvehCtr
                            Case 1
                                datProcess("style1") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 2
                                datProcess("style2") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 3
                                datProcess("style3") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 4
                                datProcess("style4") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 5
                                datProcess("style5") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                            Case 6
                                datProcess("style6") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                        End Select
                    End If
                Case "VIN"
                    If sGrpID = "5VEH" Then
                        Select Case intvehCtr
                            Case 1
                                ' The VIN is trimmed and only its first 20 characters are kept.
                                datProcess("vin1") = Strings.Left(sValue.Trim, 20)
                            Case 2
                                datProcess("vin2") = Strings.Left(sValue.Trim, 20)
                            Case 3
                                datProcess("vin3") = Strings.Left(sValue.Trim, 20)
                            Case 4
                                datProcess("vin4") = Strings.Left(sValue.Trim, 20)
                            Case 5
                                datProcess("vin5") = Strings.Left(sValue.Trim, 20)
                            Case 6
                                datProcess("vin6") = Strings.Left(sValue.Trim, 20)

                        End Select
                    End If
                Case "ACVCD"
                    ' The coverage code is kept so that the FPREM, PALMT and PADED entries after
                    ' it know which coverage their amounts belong to.
                    If sGrpID = "6CVA" Then sCurVehCov = sValue.Trim
                Case "PALMT"

                    If sGrpID = "6CVA" Then
                        Select Case sCurVehCov
                            Case "BI"

                                FigureBI(sValue)
                        End Select
                        Select Case sCurVehCov
                            Case "PD"
                                If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 1) <> "?" AndAlso Val(sValue) <> 0 Then
                                    ' The property damage limit is stored without its last three
                                    ' digits. "0025000" reads as 25000, which becomes "25". A
                                    ' value below 1000 gives an empty string, and zero is excluded
                                    ' because a negative length would throw.
                                    datProcess("Property") = Mid(Val(sValue), 1, Val(sValue).ToString.Length - 3)
                                End If
                            Case "MEDPM"
                                If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 1) <> "?" Then datProcess("medical") = Val(sValue)
                            Case "PIP"
                                If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 1) <> "?" Then datProcess("pip") = Val(sValue)
                            Case "UM"
                                FigureUM((sValue))
                            Case "UMPD"

                                ' Values that are blank or made only of zeros are skipped. A
                                ' numeric value is divided by 1000, so "0025000" gives 25 and
                                ' "12500" gives 12.5.
                                If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 1) <> "?" AndAlso sValue.Replace("0", "").Length <> 0 Then
                                    If IsNumeric(sValue) Then
                                        Dim dUmPd As Double = sValue


                                        datProcess("unpd") = dUmPd / 1000
                                    End If
                                End If
                            Case "TL"
                                ' Towing goes to the current vehicle's slot and only if that slot
                                ' is still blank, so the first TL per vehicle wins.
                                If intvehCtr = 1 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow1")) = String.Empty Then
                                        datProcess("tow1") = Val(sValue)
                                    End If
                                ElseIf intvehCtr = 2 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow2")) = String.Empty Then
                                        datProcess("tow2") = Val(sValue)
                                    End If
                                ElseIf intvehCtr = 3 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow3")) = String.Empty Then
                                        datProcess("tow3") = Val(sValue)
                                    End If

                                ElseIf intvehCtr = 4 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow4")) = String.Empty Then
                                        datProcess("tow4") = Val(sValue)
                                    End If

                                ElseIf intvehCtr = 5 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow5")) = String.Empty Then
                                        datProcess("tow5") = Val(sValue)
                                    End If


                                ElseIf intvehCtr = 6 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("tow6")) = String.Empty Then
                                        datProcess("tow6") = Val(sValue)
                                    End If
                                End If
                            Case "RREIM", "RENT"
                                ' Rental follows the same rule as towing: one slot per vehicle,
                                ' and the first non-blank value wins.
                                If intvehCtr = 1 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent1")) = String.Empty Then
                                        datProcess("rent1") = Val(sValue)
                                    End If
                                ElseIf intvehCtr = 2 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent2")) = String.Empty Then
                                        datProcess("rent2") = Val(sValue)
                                    End If
                                ElseIf intvehCtr = 3 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent3")) = String.Empty Then
                                        datProcess("rent3") = Val(sValue)
                                    End If

                                ElseIf intvehCtr = 4 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent4")) = String.Empty Then
                                        datProcess("rent4") = Val(sValue)
                                    End If

                                ElseIf intvehCtr = 5 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent5")) = String.Empty Then
                                        datProcess("rent5") = Val(sValue)
                                    End If


                                ElseIf intvehCtr = 6 Then
                                    If sValue.Trim <> String.Empty AndAlso Trim(datProcess("rent6")) = String.Empty Then
                                        datProcess("rent6") = Val(sValue)
                                    End If
                                End If


                            Case "CSL" 'Commercial single limit
                                FigureBICSL(sValue)
                            ' UMCSL and UNCSL are both handled by FigureUMCSL.
                            Case "UMCSL"
                                FigureUMCSL(sValue)
                            Case "UNCSL"
                                FigureUMCSL(sValue)
                            Case "UNDPD"
                                ' The underinsured property damage amount uses the same rule as
                                ' UMPD: zero-only values are skipped and numeric values are
                                ' divided by 1000 into uimpd.
                                If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 1) <> "?" AndAlso sValue.Replace("0", "").Length <> 0 Then
                                    If IsNumeric(sValue) Then
                                        Dim dUmPd As Double = sValue
                                        datProcess("uimpd") = dUmPd / 1000
                                    End If
                                End If
                            Case "UNDUM"
                                FigureUIMBI(sValue)
                        End Select
                    End If
                Case "PADED"
                    If sGrpID = "6CVA" Then
                        Select Case sCurVehCov
                            ' Comprehensive and collision deductibles overwrite their vehicle slot
                            ' on every PADED, so the last value wins, unlike towing and rental.
                            Case "COMP"
                                If intvehCtr = 1 Then
                                    datProcess("comp1") = Val(sValue)
                                ElseIf intvehCtr = 2 Then
                                    datProcess("comp2") = Val(sValue)
                                ElseIf intvehCtr = 3 Then
                                    datProcess("comp3") = Val(sValue)
                                ElseIf intvehCtr = 4 Then
                                    datProcess("comp4") = Val(sValue)
                                ElseIf intvehCtr = 5 Then
                                    datProcess("comp5") = Val(sValue)
                                ElseIf intvehCtr = 6 Then
                                    datProcess("comp6") = Val(sValue)
                                End If
                            Case "COLL"
                                If intvehCtr = 1 Then
                                    datProcess("coll1") = Val(sValue)
                                ElseIf intvehCtr = 2 Then
                                    datProcess("coll2") = Val(sValue)
                                ElseIf intvehCtr = 3 Then
                                    datProcess("coll3") = Val(sValue)
                                ElseIf intvehCtr = 4 Then
                                    datProcess("coll4") = Val(sValue)
                                ElseIf intvehCtr = 5 Then
                                    datProcess("coll5") = Val(sValue)
                                ElseIf intvehCtr = 6 Then
                                    datProcess("coll6") = Val(sValue)
                                End If
                        End Select
                    End If
                Case "ACECD"

                Case "INTCD"

                Case "ADLN"

                    If sGrpID = "9BIS" Then
                        ' Mailing address lines are appended with a leading space. A line is
                        ' skipped if the builder already contains it, ignoring case, so "Apt 2" is
                        ' not added after "Apt 2B".
                        If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 3) <> "???" Then
                            If Not sbMailingAddress.ToString.ToUpper.Contains(sValue.Trim.ToUpper) Then
                                sbMailingAddress.Append(" " & StrConv(sValue.Trim, VbStrConv.ProperCase))
                            End If
                        End If
                    End If

                    If sGrpID = "5LAG" Then
                        If sValue.Trim <> String.Empty AndAlso Strings.Left(sValue, 3) <> "???" AndAlso isHome Then
                            ' Physical address lines are taken only for home policies and only
                            ' from the first child group seen. sChildGrpHld records that group on
                            ' the first append, and lines from any later group are ignored.
                            If String.IsNullOrEmpty(sChildGrpHld) OrElse sChildGrp = sChildGrpHld Then
                                If Not sbPhysicalAddress.ToString.ToUpper.Contains(sValue.Trim.ToUpper) Then
                                    sbPhysicalAddress.Append(" " & StrConv(sValue.Trim, VbStrConv.ProperCase))
                                    sChildGrpHld = sChildGrp
                                End If
                            End If
                        End If
                    End If

                Case "CITY"
                    If sGrpID = "9BIS" Then
                        ' Under 9BIS the city is the mailing city; under 5LAG it replaces the
                        ' physical AddressCity, including one read from a print line.
                        datProcess("MAddCity") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                    End If
                    If sGrpID = "5LAG" Then
                        datProcess("AddressCity") = StrConv(sValue.Trim, VbStrConv.ProperCase)
                    End If
                Case "ZIPCD"
                    If sGrpID = "9BIS" Then
                        ' Only the first five characters are kept, so "32801-1234" becomes
                        ' "32801".
                        datProcess("MAddZip") = Strings.Left(sValue, 5)
                    End If
                    If sGrpID = "5LAG" Then
                        datProcess("AddressZip") = Strings.Left(sValue, 5)
                    End If
                Case "PHONE"
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "9BIS" Then
                        ' Each phone number is held in InsPhone1, InsPhone2, InsPhone3,
                        ' CoInsPhone1 or CoInsPhone2 according to elementDesc, matched exactly as
                        ' written. It waits there until the type code in a later ITNTC entry
                        ' decides which field it goes to.
                        Select Case elementDesc
                            Case "Insured's Telephone Number"
                                InsPhone1 = sValue.Trim
                                InsPhone = sValue.Trim
                            Case "Insured's Alternate Telephone Number"
                                InsPhone2 = sValue.Trim
                            Case "Insured's Alternate Telephone Number 2"
                                InsPhone3 = sValue.Trim
                            Case "Co-Insured's Telephone Number"
                                CoInsPhone1 = sValue.Trim
                            Case "Co-Insured 's Alternate Telephone Number"
                                CoInsPhone2 = sValue.Trim

                        End Select
                    End If

                Case "ITNTC"
                    ' The type code's elementDesc selects which held number is placed. Each case
                    ' empties its held number afterwards so that it is not placed twice.
                    Select Case elementDesc
                        Case "Insured's Telephone Number Type Code", "Insured's Telephone Number"
                            ' A usable type code needs a held number. H, C and B choose the home,
                            ' cell and work fields. Each number is formatted with the
                            ' (###)###-#### mask and cut to 15 characters.
                            If Strings.Left(sValue, 3) <> "???" And sValue.Length > 0 AndAlso InsPhone1.Length > 0 Then
                                Select Case sValue.ToUpper
                                    Case "H"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                    Case "C"
                                        If Strings.Left(sValue, 3) <> "???" Then
                                            datProcess("cellphone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                            datProcess("cellphone1") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)

                                        End If
                                    Case "B"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("workphone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                    ' For A or E, the number fills homePhone if that is empty,
                                    ' otherwise cellphone, and cellphone1 when both are already
                                    ' taken.
                                    Case "A", "E"
                                        If datProcess("homePhone").ToString = String.Empty Then
                                            If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                        Else
                                            If datProcess("cellphone").ToString = String.Empty Then datProcess("cellphone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15) Else datProcess("cellphone1") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                        End If

                                    Case Else
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                End Select

                            Else
                                ' With no usable type code, the held number becomes the home phone
                                ' when none exists yet; otherwise it replaces cellphone.
                                If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                    datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                Else
                                    datProcess("cellphone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)

                                End If
                            End If


                            InsPhone1 = String.Empty

                        Case "Insured's Alternate Telephone Number Type Code"
                            If Strings.Left(sValue, 3) <> "???" And sValue.Length > 0 AndAlso InsPhone2.Length > 0 Then

                                Select Case sValue.ToUpper
                                    Case "H"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15)
                                    Case "C"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("cellphone1") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15)

                                    Case "B"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("workphone") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15)
                                    Case Else
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("otherphone") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15)
                                End Select

                            Else
                                If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                    datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15)
                                Else
                                    If datProcess("homePhone").ToString() = String.Empty Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone2), "(###)###-####"), 15) Else datProcess("cellphone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                                End If
                            End If
                            InsPhone2 = String.Empty

                        Case "Co-Insured's Telephone Number Type Code"
                            If Strings.Left(sValue, 3) <> "???" And sValue.Length > 0 AndAlso CoInsPhone1.Length > 0 Then

                                Select Case sValue.ToUpper
                                    Case "H"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                    Case "C"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("cellphone2") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                    Case "B"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("workphone") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                    Case Else
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("otherphone") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                End Select
                            Else
                                If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                    datProcess("homePhone") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                Else

                                    If datProcess("homePhone").ToString = String.Empty Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15) Else datProcess("cellphone2") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                End If
                            End If
                            CoInsPhone1 = String.Empty

                        Case "Co-Insured's Alternate Telephone Number Type Code"
                            If Strings.Left(sValue, 3) <> "???" And sValue.Length > 0 AndAlso CoInsPhone1.Length > 0 Then

                                Select Case sValue.ToUpper
                                    Case "H"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                    Case "C"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("cellphone2") = Strings.Left(Vb6Format(Trim(CoInsPhone1), "(###)###-####"), 15)
                                    Case "B"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("workphone") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                    Case Else
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("otherphone") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                End Select
                            Else
                                If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                    datProcess("homePhone") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                Else
                                    datProcess("cellphone2") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                End If
                            End If
                            CoInsPhone2 = String.Empty

                        Case "Insured's Alternate Telephone Number 2 Type Code"
                            If Strings.Left(sValue, 3) <> "???" And sValue.Length > 0 AndAlso CoInsPhone2.Length > 0 Then

                                Select Case sValue.ToUpper
                                    Case "H"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone3), "(###)###-####"), 15)
                                    Case "C"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("cellphone2") = Strings.Left(Vb6Format(Trim(CoInsPhone2), "(###)###-####"), 15)
                                    Case "B"
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("workphone") = Strings.Left(Vb6Format(Trim(InsPhone3), "(###)###-####"), 15)
                                    Case Else
                                        If Strings.Left(sValue, 3) <> "???" Then datProcess("otherphone") = Strings.Left(Vb6Format(Trim(InsPhone3), "(###)###-####"), 15)
                                End Select
                            Else
                                If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                    datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone3), "(###)###-####"), 15)
                                End If
                            End If
                            InsPhone3 = String.Empty

                        Case Else
                            ' For any other type description, InsPhone1 fills homePhone only when
                            ' homePhone is empty, and it is cleared either way.
                            If IsDBNull(datProcess("homePhone")) OrElse datProcess("homePhone").ToString.Trim = String.Empty Then
                                datProcess("homePhone") = Strings.Left(Vb6Format(Trim(InsPhone1), "(###)###-####"), 15)
                            End If
                            InsPhone1 = String.Empty
                    End Select
                Case "OCCUP"
                    ' For drivers under 6PDR, the occupation goes to the iDrvNum slot. Under 5ISI,
                    ' elementDesc decides whether it belongs to the insured or the co-insured.
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "6PDR" Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("Occup1") = StrLeft(sValue, 50)

                            Case 2
                                datProcess("Occup2") = StrLeft(sValue, 50)

                            Case 3
                                datProcess("Occup3") = StrLeft(sValue, 50)

                            Case 4
                                datProcess("Occup4") = StrLeft(sValue, 50)

                            Case 5
                                datProcess("Occup5") = StrLeft(sValue, 50)

                            Case 6
                                datProcess("Occup6") = StrLeft(sValue, 50)

                        End Select
                    End If
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "5ISI" Then
                        Select Case elementDesc
                            Case "Insured's Occupation"
                                datProcess("Occup1") = StrLeft(sValue, 50)
                            Case "Co-Insured's Occupation"
                                datProcess("Occup2") = StrLeft(sValue, 50)
                        End Select
                    End If
                Case "OCCCL"
                    Dim tempIndus As String = String.Empty
                    ' The class code is looked up in upper case. On a miss TryGetValue sets
                    ' tempIndus to Nothing, so the raw code is never stored as the industry.
                    OccupCodeDict.TryGetValue(sValue.ToUpper, tempIndus)


                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "6PDR" Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("OccIndustry1") = StrLeft(tempIndus, 75)
                            Case 2
                                datProcess("OccIndustry2") = StrLeft(tempIndus, 75)
                            Case 3
                                datProcess("OccIndustry3") = StrLeft(tempIndus, 75)
                            Case 4
                                datProcess("OccIndustry4") = StrLeft(tempIndus, 75)
                            Case 5
                                datProcess("OccIndustry5") = StrLeft(tempIndus, 75)
                            Case 6
                                datProcess("OccIndustry6") = StrLeft(tempIndus, 75)
                        End Select
                    End If
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "5ISI" Then

                        Select Case elementDesc

                            Case "Insured's Occupation Class Code"
                                datProcess("OccIndustry1") = StrLeft(tempIndus, 75)
                            Case "Co-Insured's Occupation Class Code"
                                datProcess("OccIndustry2") = StrLeft(tempIndus, 75)
                        End Select
                    End If
                    ' Under 5SNG the industry always goes to the second person's field.
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "5SNG" Then datProcess("OccIndustry2") = StrLeft(tempIndus, 75)

                Case "EDLEV"
                    Dim edTemp As String = String.Empty
                    ' Education codes are looked up the same way. The driver groups named here
                    ' fill slots by iDrvNum, 9BIS fills EdLevel1 and 5SNG fills EdLevel2.
                    EduCodeDict.TryGetValue(sValue.ToUpper, edTemp)
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso (sGrpID = "5DVR" OrElse sGrpID = "6SDV") Then
                        Select Case iDrvNum
                            Case 1
                                datProcess("EdLevel1") = StrLeft(edTemp, 40)
                            Case 2
                                datProcess("EdLevel2") = StrLeft(edTemp, 40)
                            Case 3
                                datProcess("EdLevel3") = StrLeft(edTemp, 40)
                            Case 4
                                datProcess("EdLevel4") = StrLeft(edTemp, 40)
                            Case 5
                                datProcess("EdLevel5") = StrLeft(edTemp, 40)
                            Case 6
                                datProcess("EdLevel6") = StrLeft(edTemp, 40)

                        End Select
                    End If
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "9BIS" Then

                        datProcess("EdLevel1") = StrLeft(edTemp, 40)
                    End If
                    'CO INSURED 5SNG
                    If sValue <> "?" AndAlso sValue.Trim <> String.Empty AndAlso sGrpID = "5SNG" Then

                        datProcess("EdLevel2") = StrLeft(edTemp, 40)
                    End If
            End Select

            ' This write-back runs after every entry, whatever the ref. The mailing builder is cut
            ' to 60 characters, counting its leading space, and then trimmed into MAddLine1.
            If Not sbMailingAddress Is Nothing Then
                If sbMailingAddress.Length > 0 Then
                    If sbMailingAddress.Length > 60 Then
                        ' Remove shortens the builder itself. Later ADLN duplicate checks
                        ' therefore compare against the shortened text.
                        sbMailingAddress.Remove(60, sbMailingAddress.Length - 60)
                    End If
                    datProcess("MAddLine1") = sbMailingAddress.ToString.Trim
                End If
            End If

            If Not sbPhysicalAddress Is Nothing Then
                If sbPhysicalAddress.Length > 0 Then
                    ' The physical address is trimmed and passed through StrLeft with 60 without
                    ' changing the builder. Whenever the builder has content, this replaces any
                    ' addressStreet taken from the print lines.
                    datProcess("addressStreet") = StrLeft(sbPhysicalAddress.ToString.Trim, 60)
                End If
            End If

        Catch ex As Exception
            ' Only the stack trace is logged, and Throw with no argument rethrows the original
            ' exception with its stack intact.
            Logging.Log("Error in frmDowntrans ProcessEntry: " & ex.StackTrace)
            Throw
        End Try
    End Sub
#End Region


End Class
