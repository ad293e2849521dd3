' Prints the current check in datCheck.RecordSet on the Printer object, then marks that check as
' printed in the writeCheck table. Before printing it copies the check number shown in lvChecks
' back to the database if the two differ. It builds the amount-in-words line from FigureToWord,
' places the date, payee, numeric amount, words and memo at offsets taken from the txtSet boxes,
' and adds an optional header, check number, payee address and one or two stubs depending on the
' Check1–Check4 boxes and optStyle. datLoad handles writes to writeCheck, and datOther handles the
' address lookups.
Imports InsurancePro.IPDataControls
Partial Class frmWriteMCheck
    Inherits System.Windows.Forms.Form

    Private Sub PrintCheckFromDatCheck()
        ' Points datLoad at a query that can return no rows, so it holds no writeCheck record
        ' until a specific checkID is loaded below.
        datLoad.RecordSource = "SELECT * FROM writeCheck WITH (nolock) WHERE 0 = 1"
        datLoad.Refresh2()
        Dim lvwNewRecord As ListViewItem
        Dim strAmount1 As String
        Dim strAmount2 As String
        Dim pos As Short
        ' Longest words string, in characters, that fits on the first amount line; longer strings
        ' are split at a space.
        Dim lenAmount As Object = 80
        Dim i As Short
        Dim startLoc As String = String.Empty
        Dim cityStateLoc As String = String.Empty
        Dim address As New System.Text.StringBuilder
        Dim fieldValue As String = String.Empty

        With datCheck.RecordSet
            Cursor.Current = Cursors.WaitCursor

            ' Finds the list row whose text equals this checkID; its second column holds the check
            ' number currently shown to the user.
            lvwNewRecord = lvChecks.FindItemWithText(.Item("checkID"), True, 0)
            ' When the list shows a different check number from the record, the list value wins
            ' and is written to writeCheck, so the printed number and the stored number match.
            If .Item("checkNum") <> lvwNewRecord.SubItems(1).Text Then
                datLoad.RecordSource = "SELECT * FROM writeCheck WITH (nolock) WHERE checkID = " & .Item("checkID")
                datLoad.Refresh2()
                datLoad.RecordSet("checkNum") = lvwNewRecord.SubItems(1).Text
                datLoad.RecordSet.Update()
            End If

            'Create Amount Lines
            strAmount2 = FigureToWord(.Item("amount"))
            ' Short amounts fill one line padded with asterisks to a fixed width. For example, a
            ' 50-character phrase gets 80 + 3 - 50 = 33 stars, giving 4 + 50 + 1 + 33 = 88
            ' characters. A phrase of exactly 80 gets " ***", which is also 88.
            If Len(strAmount2) <= lenAmount Then
                strAmount1 = strAmount2
                If Len(strAmount2) < lenAmount Then
                    strAmount1 = "*** " & strAmount1 & Space(1) & New String("*", CInt(lenAmount + 3 - Len(strAmount2)))
                Else
                    strAmount1 = "*** " & strAmount1 & " ***"
                End If
                strAmount2 = String.Empty
            Else
                ' Scans back from character 80 to the nearest space, so the split never cuts a
                ' word. This assumes a space exists at or before position 80.
                i = lenAmount
                Do While Mid(strAmount2, i, 1) <> " "
                    i -= 1
                Loop
                ' The first line keeps the trailing space at position i. For example, with 95
                ' characters and a space at 77, line one is characters 1–77 and line two is the
                ' remaining 18 characters plus " ***".
                strAmount1 = Microsoft.VisualBasic.Left(strAmount2, i)
                strAmount1 = "*** " & strAmount1 & Space(4)
                strAmount2 = Microsoft.VisualBasic.Right(strAmount2, Len(strAmount2) - i) & " ***"
            End If

            'Print Check Info
            If optStyle(0).Checked Or optStyle(1).Checked Then
                ' Optional header block at the top left. Printer.Print() with no text advances a
                ' line, and the font is switched back to Times New Roman so later fields do not
                ' inherit Arial.
                If Check1.CheckState Then
                    Printer.CurrentX = (Visio2Twips * 0.5)
                    Printer.CurrentY = (Visio2Twips * 0.3)
                    Printer.Font = FontChangeName(Printer.Font, "Arial")
                    Printer.FontBold = True
                    Printer.FontSize = 12
                    Printer.Print()
                    Printer.CurrentX = Visio2Twips * 0.5
                    Printer.FontBold = False
                    Printer.FontSize = 10
                    Printer.Print()
                    Printer.CurrentX = Visio2Twips * 0.5
                    Printer.Print()
                    Printer.Font = FontChangeName(Printer.Font, "Times New Roman")
                End If

                ' Optional check number printed near the top right of the check.
                If Check2.CheckState Then
                    Printer.CurrentX = 6.3 * Visio2Twips
                    Printer.CurrentY = (Visio2Twips * 0.4)
                    Printer.Print(("# " & .Item("checkNum")))
                End If

                ' Each field's position comes from a pair of txtSet boxes: the even index holds
                ' the vertical offset and the odd index the horizontal one, both scaled by
                ' Visio2Twips. Val turns blank or non-numeric text into 0.
                Printer.CurrentX = CSng(Val(txtSet(1).Text) * Visio2Twips)
                Printer.CurrentY = CSng(Val(txtSet(0).Text) * Visio2Twips)
                Printer.Print(.Item("checkDate"))

                Printer.CurrentX = CSng(Val(txtSet(3).Text) * Visio2Twips)
                Printer.CurrentY = CSng(Val(txtSet(2).Text) * Visio2Twips)
                Printer.Print(.Item("payTo"))

                Printer.CurrentX = CSng(Val(txtSet(5).Text) * Visio2Twips)
                Printer.CurrentY = CSng(Val(txtSet(4).Text) * Visio2Twips)
                ' Numeric amount with thousands separators and two decimals, for example 1234.5
                ' prints as $1,234.50.
                Printer.Print(Vb6Format(.Item("amount"), "$###,##0.00"))

                Printer.CurrentX = CSng(Val(txtSet(7).Text) * Visio2Twips)
                Printer.CurrentY = CSng(Val(txtSet(6).Text) * Visio2Twips)
                ' Only the first amount line is placed here.
                Printer.Print(strAmount1)

                Printer.CurrentX = CSng(Val(txtSet(9).Text) * Visio2Twips)
                Printer.CurrentY = CSng(Val(txtSet(8).Text) * Visio2Twips)
                Printer.Print(.Item("Memo"))
                'The memo is not allowed to be more than one line
                'and not all checks use a memo

                If Check4.CheckState Then
                    ' Address lookup order is companyInfo (non-deleted rows only), then clientInfo
                    ' by applicant name, then agentInfo by agent name, and finally the user is
                    ' asked. The payee text goes through fixApostrophe before it is placed in the
                    ' SQL.
                    datOther.RecordSource = "SELECT * FROM companyInfo WITH (nolock) WHERE companyInfo.Deleted = 0 AND coName = '" & fixApostrophe(.Item("payTo")) & "'"
                    datOther.Refresh2()
                    If datOther.RecordSet.EOF Then
                        datOther.RecordSource = "SELECT * FROM clientInfo WITH (nolock) WHERE applicantName = '" & fixApostrophe(.Item("payTo")) & "'"
                        datOther.Refresh2()
                        If Not datOther.RecordSet.EOF Then
                            ' Client and agent addresses come straight from the table, and empty
                            ' parts are not prompted for. fieldValue stays empty on this path, so
                            ' no middle line prints.
                            startLoc = datOther.RecordSet("addressStreet").ToString
                            cityStateLoc = datOther.RecordSet("AddressCity") & ", " & datOther.RecordSet("AddressState") & ", " & datOther.RecordSet("AddressZip")
                        Else
                            datOther.RecordSource = "SELECT * FROM agentInfo WITH (nolock) WHERE agentName = '" & fixApostrophe(.Item("payTo")) & "'"
                            datOther.Refresh2()
                            If Not datOther.RecordSet.EOF Then
                                startLoc = datOther.RecordSet("agentAddressLine1").ToString
                                cityStateLoc = datOther.RecordSet("agentAddressCity") & ", " & datOther.RecordSet("agentAddressState") & ", " & datOther.RecordSet("agentAddressZip")
                            Else
                                'Have to get from user
                                startLoc = InputBox("Please Enter first line of Payee's Address" & vbCrLf & "(Payee is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                                cityStateLoc = InputBox("Please Enter second line of Payee's Address" & vbCrLf & "(Payee is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                            End If
                        End If
                    Else
                        'Company Information Found put together name and address
                        If datOther.RecordSet("coAddressLine1").ToString <> String.Empty Then
                            startLoc = datOther.RecordSet("coAddressLine1").ToString
                        Else
                            startLoc = InputBox("Please Enter first line of Company's Address" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                        End If

                        If Not IsDBNull(datOther.RecordSet("coAddressLine2")) AndAlso datOther.RecordSet("coAddressLine2").ToString <> String.Empty Then
                            fieldValue = datOther.RecordSet("coAddressLine2").ToString
                        Else
                            fieldValue = InputBox("Please Enter second line of Company's Address" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                        End If

                        If Not IsDBNull(datOther.RecordSet("coAddressCity")) AndAlso datOther.RecordSet("coAddressCity").ToString.ToString <> String.Empty Then
                            ' City, state and zip are joined with ", " in that order. A part left
                            ' blank in both the table and the prompt is omitted, but its
                            ' neighbour's trailing separator remains.
                            address.Append(datOther.RecordSet("coAddressCity") & ", ")
                        Else
                            Dim cityCo As String = String.Empty
                            cityCo = InputBox("Please Enter the Company's City" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                            If cityCo <> String.Empty Then
                                address.Append(cityCo & ", ")
                            End If
                        End If

                        If Not IsDBNull(datOther.RecordSet("coAddressState")) AndAlso datOther.RecordSet("coAddressState").ToString <> String.Empty Then
                            address.Append(datOther.RecordSet("coAddressState") & ", ")
                        Else
                            Dim stateCo As String = String.Empty
                            stateCo = InputBox("Please Enter the Company's State" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                            If stateCo <> String.Empty Then
                                address.Append(stateCo & ", ")
                            End If
                        End If
                        If Not IsDBNull(datOther.RecordSet("coAddressZip")) AndAlso datOther.RecordSet("coAddressZip").ToString <> String.Empty Then
                            address.Append(datOther.RecordSet("coAddressZip"))
                        Else
                            Dim zipCo As String = String.Empty
                            zipCo = InputBox("Please Enter the Company's Zip" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                            If zipCo <> String.Empty Then
                                address.Append(zipCo)
                            End If
                        End If

                        ' Only if all three parts came out empty does the user get one combined
                        ' prompt for city, state and zip.
                        If address.ToString <> String.Empty Then
                            cityStateLoc = address.ToString
                        Else
                            cityStateLoc = InputBox("Please enter the Company's City,State and Zip separate by commas" & vbCrLf & "(Company is " & .Item("payTo") & ")", "Input Address for Check #" & .Item("checkNum"))
                        End If
                    End If

                    ' Address block: the payee starts at a fixed height, and each Print moves
                    ' CurrentY down one line, so the following lines stack beneath it at the same
                    ' left margin.
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.CurrentY = (1.8 * Visio2Twips)
                    Printer.Print(.Item("payTo"))

                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print(startLoc)
                    If Trim(fieldValue) <> String.Empty Then
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print(fieldValue)
                    End If
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print(cityStateLoc)
                End If

                ' Stub section. pos saves the row's height so the right-hand column at 4.2 can be
                ' printed on the same row as the left-hand text.
                If Check3.CheckState Then
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.CurrentY = (3.8 * Visio2Twips)
                    pos = CShort(Printer.CurrentY)
                    Printer.Print("Check Date: " & .Item("checkDate"))
                    Printer.CurrentX = 4.2 * Visio2Twips
                    Printer.CurrentY = CShort(pos)
                    Printer.Print("Check Number: " & .Item("checkNum"))

                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print(" ")

                    pos = CShort(Printer.CurrentY)
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print("Paid To: " & .Item("payTo"))
                    Printer.CurrentX = 4.2 * Visio2Twips
                    Printer.CurrentY = pos
                    Printer.Print("Payment for Account: " & .Item("Account"))
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print("Payment Amount: " & Vb6Format(.Item("amount"), "$###,##0.00"))
                    Printer.CurrentX = 1.1 * Visio2Twips
                    Printer.Print("Memo: " & (.Item("Memo")))

                    ' Policy details are added only when the check is tied to a client.
                    If .Item("clientID") > 0 Then
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print(" ")
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Insured: " & .Item("applicantName"))
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Policy #: " & .Item("policyNum"))
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Insurance Company: " & .Item("coName"))
                    End If

                    ' A second, identical stub lower on the page. Style 0 prints both stubs, and
                    ' style 1 prints only the upper one.
                    If Not optStyle(1).Checked Then
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.CurrentY = (7.5 * Visio2Twips)
                        pos = CShort(Printer.CurrentY)
                        Printer.Print("Check Date: " & .Item("checkDate"))
                        Printer.CurrentX = 4.2 * Visio2Twips
                        Printer.CurrentY = CShort(pos)
                        Printer.Print("Check Number: " & .Item("checkNum"))

                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print(" ")

                        pos = CShort(Printer.CurrentY)
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Paid To: " & .Item("payTo"))
                        Printer.CurrentX = 4.2 * Visio2Twips
                        Printer.CurrentY = pos
                        Printer.Print("Payment for Account: " & .Item("Account"))
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Payment Amount: " & Vb6Format(.Item("amount"), "$###,##0.00"))
                        Printer.CurrentX = 1.1 * Visio2Twips
                        Printer.Print("Memo: " & (.Item("Memo")))

                        If .Item("clientID") > 0 Then
                            Printer.CurrentX = 1.1 * Visio2Twips
                            Printer.Print(" ")
                            Printer.CurrentX = 1.1 * Visio2Twips
                            Printer.Print("Insured: " & .Item("applicantName"))
                            Printer.CurrentX = 1.1 * Visio2Twips
                            Printer.Print("Policy #: " & .Item("policyNum"))
                            Printer.CurrentX = 1.1 * Visio2Twips
                            Printer.Print("Insurance Company: " & .Item("coName"))
                        End If
                    End If
                End If
            End If
            ' The document name is set before EndDoc, which ends the job and sends it to the
            ' printer.
            Printer.NewPage()
            Printer.DocumentName = "Check #" & .Item("checkNum")
            Printer.EndDoc()

            ' Reloads the check by ID and flags it as printed, so the same record is not treated
            ' as unprinted afterwards.
            datLoad.RecordSource = "SELECT * FROM writeCheck WITH (nolock) WHERE checkID = " & .Item("checkID")
            datLoad.Refresh2()
            datLoad.RecordSet("printed") = CBool(True)
            datLoad.RecordSet("printNoShow") = CBool(True)
            datLoad.RecordSet.Update()
        End With
    End Sub
End Class
