Option Strict Off
Option Explicit On

Imports System.Text

Partial Friend Class frmDownTrans
    Inherits System.Windows.Forms.Form


	'store the commercial coverages for limits determination
	'coverage text as it appears in coding file
    ''' <summary>
    ''' Parse a name as used by Encompass
    ''' </summary>
    ''' <param name="inName"></param>
    ''' <returns>Dictionary containing parsed elements of a name, should always contain "LastName" and "FirstName"</returns>
    ''' <remarks>It's job is just to break off any suffix and return only the first and last names
    ''' </remarks>
    Private Function ParseNameParts(ByVal inName As String) As Dictionary(Of String, String)
        Dim retVal As New Dictionary(Of String, String)
        Dim strLast As String = String.Empty
        Dim strFirst As String = String.Empty

        Dim sbTmp As New StringBuilder

        ' inName must not be Nothing: this split runs before the Try, so its exception is not
        ' turned into a Nothing result.
        Dim NamePieces As String() = inName.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

        ' Any exception inside, including one from NameSuffix not being set, makes the function
        ' return Nothing instead of the dictionary.
        Try
            'some general input checking
            If NamePieces.Length = 1 Then
                'it is a vessel or something else that put the whole name in the LastName field
                strFirst = StrConv(inName.Trim, VbStrConv.ProperCase)
            ElseIf NamePieces.Length > 1 Then
                'we have a multi-part name, best guess where to split it
                Dim tmp As Short = NamePieces.Length - 1

                ' NameSuffix entries must be upper case, because the piece is upper-cased before
                ' the lookup.
                If Not NameSuffix.Contains(NamePieces(NamePieces.Length - 1).ToUpper) Then
                    ' A last piece of one character is treated as an initial and joined to the
                    ' piece before it, e.g. "MARY SMITH B" gives last name "Smith B".
                    If NamePieces(NamePieces.Length - 1).Length > 1 Then
                        strLast = NamePieces(NamePieces.Length - 1).Trim
                        tmp = tmp - 1
                    Else
                        tmp = tmp - 1
                        If NamePieces(NamePieces.Length - 2).Length > 1 Then
                            strLast = NamePieces(NamePieces.Length - 2).Trim & " " & NamePieces(NamePieces.Length - 1).Trim
                            tmp = tmp - 1
                        Else
                            strLast = NamePieces(NamePieces.Length - 1).Trim
                        End If
                    End If
                Else
                    'has a suffix, expand search to include next to last piece
                    tmp = tmp - 1
                    ' A suffix stays with the surname, e.g. "JOHN A SMITH JR" gives last "Smith
                    ' Jr" and first "John A".
                    If NamePieces(NamePieces.Length - 2).Length > 1 Then
                        strLast = NamePieces(NamePieces.Length - 2).Trim & " " & NamePieces(NamePieces.Length - 1).Trim
                        tmp = tmp - 1
                    Else
                        strLast = NamePieces(NamePieces.Length - 1).Trim
                    End If
                End If

                If strLast <> String.Empty Then
                    strLast = StrConv(strLast, VbStrConv.ProperCase)
                End If

                'push the rest onto strFirst
                For i = 0 To tmp
                    sbTmp.Append(NamePieces(i).Trim & " ")
                Next
                strFirst = StrConv(sbTmp.ToString.Trim, VbStrConv.ProperCase)

                ' Each part is capped at 50 characters.
                If strFirst.Length > 50 Then
                    strFirst = strFirst.Substring(0, 50)
                End If

                If strLast.Length > 50 Then
                    strLast = strLast.Substring(0, 50)
                End If

            End If

            retVal.Add("FirstName", strFirst)
            retVal.Add("LastName", strLast)

            Return retVal
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    '+++ VB+++

    'UPGRADE_NOTE: Str was upgraded to Str_Renamed. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
    Public Function CnvDate(ByRef str_Renamed As String) As Date
        ' Convert tape date to IP date (can't do a straight Cdate
        ' because the year part has a default at the end.

        Dim sMonth, sDay, sYear As String

        If str_Renamed Is Nothing Then Return New DateTime(1900, 1, 1)
        If str_Renamed.Trim = String.Empty Then Return New DateTime(1900, 1, 1)
        If Mid(str_Renamed, 1, 1) = "?" Then Return New DateTime(1900, 1, 1)

        ' Eight characters are read as yyyyMMdd, anything else as yyMMdd, e.g. "20190315" becomes
        ' "03/15/2019".
        If str_Renamed.Length = 8 Then
            sYear = Mid(str_Renamed, 1, 4)
            sMonth = Mid(str_Renamed, 5, 2)
            sDay = Mid(str_Renamed, 7, 2)
        Else
            sYear = Mid(str_Renamed, 1, 2)
            sMonth = Mid(str_Renamed, 3, 2)
            sDay = Mid(str_Renamed, 5, 2)
        End If

        Try
            ' CDate parses with the current culture, so this month/day/year order relies on it.
            CnvDate = CDate(sMonth & "/" & sDay & "/" & sYear)
        Catch ex As Exception
            ' An unparseable date falls back to today, unlike blank or "?" input, which gives 1
            ' Jan 1900.
            CnvDate = LocalTime.Date
        End Try

    End Function
    '+++ VB+++

    'UPGRADE_NOTE: Str was upgraded to Str_Renamed. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="A9E4979A-37FA-4718-9994-97DD76ED70A7"'
    Public Function CnvCur(ByRef str_Renamed As String) As Decimal

        'convert 99999999- value to 999999.99 value

        CnvCur = 0
        str_Renamed = Trim(str_Renamed)

        If Not IsNumeric(str_Renamed) Then CnvCur = 0 : Exit Function
        If str_Renamed = String.Empty Then
            CnvCur = 0.0
            Exit Function
        ElseIf Strings.Left(str_Renamed, 2) = "??" Then
            CnvCur = 0.0
            Exit Function
        ElseIf Strings.Right(str_Renamed, 1) = "-" Then
            CnvCur = CDec(Strings.Left(str_Renamed, str_Renamed.Length - 3) & "." & Strings.Right(str_Renamed, 3))
        ElseIf Strings.Right(str_Renamed, 1) = "+" Then
            CnvCur = CDec(Strings.Left(str_Renamed, str_Renamed.Length - 3) & "." & Strings.Right(str_Renamed, 3))
        Else
            ' Unsigned amounts carry two implied decimals, e.g. "12345" becomes 123.45.
            CnvCur = CDec(Strings.Left(str_Renamed, str_Renamed.Length - 2) & "." & Strings.Right(str_Renamed, 2))
        End If

    End Function

    Private Sub AddDriverName(ByRef str As String)
        ' Only drivers 1 to 6 have name columns; other numbers are ignored.
        If iDrvNum < 1 Or iDrvNum > 6 Then Exit Sub
        Dim strLast As String = String.Empty
        Dim strFirst As String = String.Empty

        ' The first character of the field is dropped before parsing.
        str = str.Remove(0, 1).Trim
        If str = String.Empty Then Exit Sub

        Dim NamePieces As String() = str.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

        Dim sbTmp As New StringBuilder
        Dim count As Integer = 0

        ' Only a leading title is dropped, matched without regard to case.
        Select Case NamePieces(0).ToString.ToLower
            Case "mr", "mrs", "ms", "miss", "dr", "mr.", "mrs.", "ms.", "dr."
                count = 1
            Case Else
                count = 0
        End Select

        While count <= NamePieces.Length - 1
            sbTmp.Append(NamePieces(count) & " ")
            count += 1
        End While

        Dim td As New Dictionary(Of String, String)
        td = ParseNameParts(sbTmp.ToString.Trim)


        If td.ContainsKey("FirstName") Then
            strFirst = td.Item("FirstName")
        Else
            strFirst = StrLeft(str, 20)
        End If

        If td.ContainsKey("LastName") Then
            strLast = td.Item("LastName")
        Else
            strLast = Strings.Right(str, 20).Trim
        End If


        If strFirst.EndsWith(",") Then
            strLast = strFirst
            strFirst = strLast.Remove(strLast.Length - 2)
            strLast = strFirst
        End If

        'Add more tests to the name
        datProcess("lname" & iDrvNum) = StrConv(strFirst.Trim, VbStrConv.ProperCase)
        datProcess("fname" & iDrvNum) = StrConv(strLast.Trim, VbStrConv.ProperCase)


    End Sub

    Private Sub PrepareLimit(ByRef str_Renamed As String, ByRef strLimit As String)

        ' Add a coverage limit to the string after converting it.
        ' All coverage type amounts can have multiples,
        ' either CSL (individual amounts) or BI/accident (2 amounts).

        ' Coverage limit retrieved from coding file.  It is an amount
        ' in pennies that should always end in "00".  Some coding
        ' files have the amount stored in dollars instead.  Check for this
        ' problem and turn it to pennies.  HACK!!!  BUG!!!!

        '+++ VB+++

        If str_Renamed.Trim = String.Empty Then Exit Sub
        Dim iQuotient, iRemainder As Integer
        Dim dAmt As Double = 0

        Try
            dAmt = CDbl(str_Renamed)
        Catch ex As Exception
            ' Non-numeric text is written as the limit "0".
            dAmt = 0
        End Try


        ' A nonzero amount that is an exact multiple of 1000 is divided by 1000, e.g. "25000"
        ' gives 25; "500" stays 500.
        iQuotient = Math.DivRem(CInt(dAmt), 1000, iRemainder)

        If iQuotient <> 0 AndAlso iRemainder = 0 Then
            dAmt = dAmt / 1000
        End If

        If strLimit = String.Empty Then

            strLimit = String.Format("{0:0}", dAmt)

        Else

            ' A second call appends after a slash, e.g. 25000 then 50000 gives "25/50".
            strLimit = strLimit & "/" & String.Format("{0:0}", dAmt)

        End If

    End Sub

    Private Sub FigureBI(ByRef str_Renamed As String)

        ' Convert the bodily injury coverage amount to a printable string
        ' with a slash between two amounts.

        If sBICov.Length < 5 Then

            ' Once the text reaches five characters, such as "25/50", later amounts are ignored.
            PrepareLimit(str_Renamed, sBICov)

        End If

    End Sub

    Private Sub FigureUM(ByRef str_Renamed As String)

        ' Convert the uninsured motorist coverage amount to a printable string
        ' with a slash between two amounts.

        If sUNCov.Length < 5 Then

            PrepareLimit(str_Renamed, sUNCov)

        End If

    End Sub

    Private Sub FigureBICSL(ByRef str_Renamed As String)

        ' Convert the bodily injury CSL coverage amount to a printable string.

        If sBICov.Length < 5 Then

            PrepareLimit(str_Renamed, sBICov)

            If sBICov.Length > 0 Then
                ' After " CSL" is added the text is longer than four characters, so no further
                ' amount is appended.
                sBICov = sBICov & " CSL"
            End If

        End If

    End Sub

    Private Sub FigureUMCSL(ByRef str_Renamed As String)

        ' Convert the uninsured motorist coverage CSL amount to a printable string.

        If sUNCov.Length < 5 Then

            PrepareLimit(str_Renamed, sUNCov)

            If sUNCov.Length > 0 Then
                sUNCov = sUNCov & " CSL"
            End If

        End If

    End Sub

    '+++ VB+++

    Private Sub FigureUIMBI(ByRef str_Renamed As String)

        ' Convert the uninsured motorist bodily injury coverage amount to a printable string
        ' with a slash between two amounts.

        If sUIMBICov.Length < 5 Then

            PrepareLimit(str_Renamed, sUIMBICov)

        End If

    End Sub

    Private Function CastTypeDouble(ByVal objPass As Object) As Double
        ' Nothing or an empty string gives 0 rather than a conversion error.
        Dim retVal As Double = CDbl(IIf(String.IsNullOrEmpty(CStr(objPass)), "0", objPass))
        Return retVal
    End Function

    Private Function CastTypeDate(ByVal objPass As Object) As Date
        Dim retVal As Date = CDate(objPass)
        Return retVal
    End Function
End Class
