Partial Class frmWriteMCheck

    ''' <summary>
    ''' Prints one check for a group of same-payee checks: the current datCheck row holds the
    ''' payee, the shared check number and the summed amount (SumAmount). Positions come from the
    ''' print settings boxes (even index the top, odd index the left, in inches), as for single
    ''' checks.
    ''' </summary>
    Private Sub PrintOneGroupCheck()
        With datCheck.RecordSet
            If .EOF Then Exit Sub
            Dim amount As Double = DataConvert.ToDouble(.Item("SumAmount").Value, 0)
            Dim words As String = "*** " & FigureToWord(amount) & " ***"

            If Check2.CheckState Then
                Printer.CurrentX = 6.3 * Visio2Twips
                Printer.CurrentY = Visio2Twips * 0.4
                Printer.Print("# " & .Item("checkNum").Value.ToString)
            End If

            Printer.CurrentX = CSng(Val(txtSet(1).Text) * Visio2Twips)
            Printer.CurrentY = CSng(Val(txtSet(0).Text) * Visio2Twips)
            Printer.Print(LocalTime().ToShortDateString)

            Printer.CurrentX = CSng(Val(txtSet(3).Text) * Visio2Twips)
            Printer.CurrentY = CSng(Val(txtSet(2).Text) * Visio2Twips)
            Printer.Print(.Item("payTo").Value.ToString)

            Printer.CurrentX = CSng(Val(txtSet(5).Text) * Visio2Twips)
            Printer.CurrentY = CSng(Val(txtSet(4).Text) * Visio2Twips)
            Printer.Print(Vb6Format(amount, "$###,##0.00"))

            Printer.CurrentX = CSng(Val(txtSet(7).Text) * Visio2Twips)
            Printer.CurrentY = CSng(Val(txtSet(6).Text) * Visio2Twips)
            Printer.Print(words)

            Printer.NewPage()
            Printer.DocumentName = "Check #" & .Item("checkNum").Value.ToString
            Printer.EndDoc()
        End With
    End Sub

End Class
