' Fills the current row of datAdoNet.RecordSet with blank starting values and supplies
' CleanPolicy, which strips leading zeros from a string. InitializeClient only assigns columns by
' name into whatever row RecordSet exposes; it does not add a row itself, so the caller must put
' the target row in place first. Text columns are set to String.Empty, numeric and index columns
' to 0, dates to today, and flags to False. The defaults cover the client, the policy, up to six
' drivers, up to six vehicles, coverage limits and payment terms. The one value taken from outside
' the record is currentAgencyLocation.RecordID, which is read at call time. CleanPolicy reads no
' shared state and works only on the string passed to it.
Partial Friend Class frmDownTrans
    Inherits System.Windows.Forms.Form
#Region "iPipeline object model code generated."
#Region "InitializeClient- Creates new record in the Data Set, and initiates the values to their defaults."
    Private Sub InitializeClient()
        ' CDate parses by the current culture, but "1/1/1900" reads the same whether day or month
        ' comes first, so sellDate gets the same date under either order.
        datAdoNet.RecordSet("sellDate") = CDate("1/1/1900")

        datAdoNet.RecordSet("clientEmail") = String.Empty
        ' LocalTime() is called again for each date column, and .Date drops the time of day. The
        ' effective, expiration and renewal dates therefore all start as the same day, which gives
        ' a zero-length term until the user changes them.
        datAdoNet.RecordSet("policyEffDate") = LocalTime().Date
        datAdoNet.RecordSet("policyTerm") = String.Empty

        ' Each text column that has a matching "Index" column is reset together with it, text to
        ' empty and index to 0, so both start at their defaults.
        datAdoNet.RecordSet("policyTermIndex") = 0

        datAdoNet.RecordSet("policyExpDate") = LocalTime().Date
        datAdoNet.RecordSet("policyType") = String.Empty

        datAdoNet.RecordSet("policyTypeIndex") = 0

        datAdoNet.RecordSet("applicantName") = String.Empty
        datAdoNet.RecordSet("businessName") = String.Empty

        datAdoNet.RecordSet("addressStreet") = String.Empty
        datAdoNet.RecordSet("AddressCity") = String.Empty
        datAdoNet.RecordSet("AddressState") = String.Empty
        datAdoNet.RecordSet("AddressZip") = String.Empty
        datAdoNet.RecordSet("MAddLine1") = String.Empty
        datAdoNet.RecordSet("MAddCity") = String.Empty
        datAdoNet.RecordSet("MAddSt") = String.Empty
        datAdoNet.RecordSet("MAddZip") = String.Empty


        datAdoNet.RecordSet("homePhone") = String.Empty
        datAdoNet.RecordSet("workphone") = String.Empty
        datAdoNet.RecordSet("cellPhone") = String.Empty
        datAdoNet.RecordSet("otherPhone") = String.Empty

        datAdoNet.RecordSet("ownHome") = 0
        datAdoNet.RecordSet("priorInsurance") = 0

        datAdoNet.RecordSet("priorMarket") = String.Empty

        datAdoNet.RecordSet("priorMarketIndex") = 0


        datAdoNet.RecordSet("priorLapse") = String.Empty

        datAdoNet.RecordSet("priorLapseIndex") = 0

        datAdoNet.RecordSet("numDrivers") = 0
        datAdoNet.RecordSet("numVeh") = 0

        ' Drivers one to six use the same set of column names with the driver number as a suffix.
        ' Date of birth, licence year and the other driver values are stored as text here, not as
        ' dates or numbers.
        datAdoNet.RecordSet("fname1") = String.Empty
        datAdoNet.RecordSet("lname1") = String.Empty
        datAdoNet.RecordSet("dob1") = String.Empty
        datAdoNet.RecordSet("gender1") = String.Empty
        datAdoNet.RecordSet("married1") = String.Empty
        datAdoNet.RecordSet("relation1") = String.Empty
        datAdoNet.RecordSet("dl1") = String.Empty
        datAdoNet.RecordSet("dlstate1") = String.Empty
        datAdoNet.RecordSet("dlyear1") = String.Empty
        datAdoNet.RecordSet("ssn1") = String.Empty

        ' Index columns are reset here only for drivers one to four. Drivers five and six get
        ' their text columns reset and nothing else in this method.
        datAdoNet.RecordSet("gender1index") = 0

        datAdoNet.RecordSet("married1index") = 0

        datAdoNet.RecordSet("relation1index") = 0


        datAdoNet.RecordSet("dlyear1Index") = 0

        datAdoNet.RecordSet("fname2") = String.Empty
        datAdoNet.RecordSet("lname2") = String.Empty
        datAdoNet.RecordSet("dob2") = String.Empty
        datAdoNet.RecordSet("gender2") = String.Empty
        datAdoNet.RecordSet("married2") = String.Empty
        datAdoNet.RecordSet("relation2") = String.Empty
        datAdoNet.RecordSet("dl2") = String.Empty
        datAdoNet.RecordSet("dlstate2") = String.Empty
        datAdoNet.RecordSet("dlyear2") = String.Empty
        datAdoNet.RecordSet("ssn2") = String.Empty

        datAdoNet.RecordSet("gender2index") = 0

        datAdoNet.RecordSet("married2index") = 0

        datAdoNet.RecordSet("relation2Index") = 0


        datAdoNet.RecordSet("dlyear2Index") = 0

        datAdoNet.RecordSet("fname3") = String.Empty
        datAdoNet.RecordSet("lname3") = String.Empty
        datAdoNet.RecordSet("dob3") = String.Empty
        datAdoNet.RecordSet("gender3") = String.Empty
        datAdoNet.RecordSet("married3") = String.Empty
        datAdoNet.RecordSet("relation3") = String.Empty
        datAdoNet.RecordSet("dl3") = String.Empty
        datAdoNet.RecordSet("dlstate3") = String.Empty
        datAdoNet.RecordSet("dlyear3") = String.Empty
        datAdoNet.RecordSet("ssn3") = String.Empty

        datAdoNet.RecordSet("gender3index") = 0

        datAdoNet.RecordSet("married3index") = 0

        datAdoNet.RecordSet("relation3Index") = 0


        datAdoNet.RecordSet("dlyear3Index") = 0

        datAdoNet.RecordSet("fname4") = String.Empty
        datAdoNet.RecordSet("lname4") = String.Empty
        datAdoNet.RecordSet("dob4") = String.Empty
        datAdoNet.RecordSet("gender4") = String.Empty
        datAdoNet.RecordSet("married4") = String.Empty
        datAdoNet.RecordSet("relation4") = String.Empty
        datAdoNet.RecordSet("dl4") = String.Empty
        datAdoNet.RecordSet("dlstate4") = String.Empty
        datAdoNet.RecordSet("dlyear4") = String.Empty
        datAdoNet.RecordSet("ssn4") = String.Empty

        datAdoNet.RecordSet("gender4index") = 0

        datAdoNet.RecordSet("married4index") = 0

        datAdoNet.RecordSet("relation4Index") = 0


        datAdoNet.RecordSet("dlyear4Index") = 0

        datAdoNet.RecordSet("fname5") = String.Empty
        datAdoNet.RecordSet("lname5") = String.Empty
        datAdoNet.RecordSet("dob5") = String.Empty
        datAdoNet.RecordSet("gender5") = String.Empty
        datAdoNet.RecordSet("married5") = String.Empty
        datAdoNet.RecordSet("relation5") = String.Empty
        datAdoNet.RecordSet("dl5") = String.Empty
        datAdoNet.RecordSet("dlstate5") = String.Empty
        datAdoNet.RecordSet("dlyear5") = String.Empty
        datAdoNet.RecordSet("ssn5") = String.Empty

        datAdoNet.RecordSet("fname6") = String.Empty
        datAdoNet.RecordSet("lname6") = String.Empty
        datAdoNet.RecordSet("dob6") = String.Empty
        datAdoNet.RecordSet("gender6") = String.Empty
        datAdoNet.RecordSet("married6") = String.Empty
        datAdoNet.RecordSet("relation6") = String.Empty
        datAdoNet.RecordSet("dl6") = String.Empty
        datAdoNet.RecordSet("dlstate6") = String.Empty
        datAdoNet.RecordSet("dlyear6") = String.Empty
        datAdoNet.RecordSet("ssn6") = String.Empty

        ' Vehicles one to six each get the same nine text columns, all blank, whatever value
        ' numVeh holds.
        datAdoNet.RecordSet("vin1") = String.Empty
        datAdoNet.RecordSet("year1") = String.Empty
        datAdoNet.RecordSet("make1") = String.Empty
        datAdoNet.RecordSet("model1") = String.Empty
        datAdoNet.RecordSet("style1") = String.Empty
        datAdoNet.RecordSet("coll1") = String.Empty
        datAdoNet.RecordSet("comp1") = String.Empty
        datAdoNet.RecordSet("rent1") = String.Empty
        datAdoNet.RecordSet("tow1") = String.Empty

        datAdoNet.RecordSet("vin2") = String.Empty
        datAdoNet.RecordSet("year2") = String.Empty
        datAdoNet.RecordSet("make2") = String.Empty
        datAdoNet.RecordSet("model2") = String.Empty
        datAdoNet.RecordSet("style2") = String.Empty
        datAdoNet.RecordSet("coll2") = String.Empty
        datAdoNet.RecordSet("comp2") = String.Empty
        datAdoNet.RecordSet("rent2") = String.Empty
        datAdoNet.RecordSet("tow2") = String.Empty

        datAdoNet.RecordSet("vin3") = String.Empty
        datAdoNet.RecordSet("year3") = String.Empty
        datAdoNet.RecordSet("make3") = String.Empty
        datAdoNet.RecordSet("model3") = String.Empty
        datAdoNet.RecordSet("style3") = String.Empty
        datAdoNet.RecordSet("coll3") = String.Empty
        datAdoNet.RecordSet("comp3") = String.Empty
        datAdoNet.RecordSet("rent3") = String.Empty
        datAdoNet.RecordSet("tow3") = String.Empty

        datAdoNet.RecordSet("vin4") = String.Empty
        datAdoNet.RecordSet("year4") = String.Empty
        datAdoNet.RecordSet("make4") = String.Empty
        datAdoNet.RecordSet("model4") = String.Empty
        datAdoNet.RecordSet("style4") = String.Empty
        datAdoNet.RecordSet("coll4") = String.Empty
        datAdoNet.RecordSet("comp4") = String.Empty
        datAdoNet.RecordSet("rent4") = String.Empty
        datAdoNet.RecordSet("tow4") = String.Empty

        datAdoNet.RecordSet("vin5") = String.Empty
        datAdoNet.RecordSet("year5") = String.Empty
        datAdoNet.RecordSet("make5") = String.Empty
        datAdoNet.RecordSet("model5") = String.Empty
        datAdoNet.RecordSet("style5") = String.Empty
        datAdoNet.RecordSet("coll5") = String.Empty
        datAdoNet.RecordSet("comp5") = String.Empty
        datAdoNet.RecordSet("rent5") = String.Empty
        datAdoNet.RecordSet("tow5") = String.Empty

        datAdoNet.RecordSet("vin6") = String.Empty
        datAdoNet.RecordSet("year6") = String.Empty
        datAdoNet.RecordSet("make6") = String.Empty
        datAdoNet.RecordSet("model6") = String.Empty
        datAdoNet.RecordSet("style6") = String.Empty
        datAdoNet.RecordSet("coll6") = String.Empty
        datAdoNet.RecordSet("comp6") = String.Empty
        datAdoNet.RecordSet("rent6") = String.Empty
        datAdoNet.RecordSet("tow6") = String.Empty

        datAdoNet.RecordSet("bodily") = String.Empty
        datAdoNet.RecordSet("Property") = String.Empty
        datAdoNet.RecordSet("medical") = String.Empty
        datAdoNet.RecordSet("pip") = String.Empty
        datAdoNet.RecordSet("unbi") = String.Empty
        datAdoNet.RecordSet("unpd") = String.Empty
        datAdoNet.RecordSet("quoteStatus") = String.Empty

        datAdoNet.RecordSet("policyNum") = String.Empty
        datAdoNet.RecordSet("fileNum") = String.Empty
        datAdoNet.RecordSet("policyNum2") = String.Empty
        datAdoNet.RecordSet("carrier1") = String.Empty
        datAdoNet.RecordSet("carrier2") = String.Empty
        ' finCo starts as the literal "None" instead of an empty string. It is the only text
        ' column in this method with a non-empty default.
        datAdoNet.RecordSet("finCo") = "None"
        datAdoNet.RecordSet("companyID") = 0

        datAdoNet.RecordSet("agentID") = 0
        ' This ties the new record to the agency location that is current when the method runs, so
        ' that location must be set before this is called.
        datAdoNet.RecordSet("agencyID") = currentAgencyLocation.RecordID
        datAdoNet.RecordSet("premium") = 0
        datAdoNet.RecordSet("companyFee") = 0
        datAdoNet.RecordSet("agencyFee") = 0
        datAdoNet.RecordSet("agencyCommission") = 0
        datAdoNet.RecordSet("agentCommission") = 0
        datAdoNet.RecordSet("downPayment") = 0
        datAdoNet.RecordSet("monthlyPayment") = 0
        datAdoNet.RecordSet("clientNote") = String.Empty
        datAdoNet.RecordSet("DnPayType") = String.Empty
        datAdoNet.RecordSet("Coverage") = String.Empty

        datAdoNet.RecordSet("policyRenDate") = LocalTime().Date
        datAdoNet.RecordSet("agentPaid") = 0
        ' pmtDueDay and pmtType are fixed constants. They are not worked out from any of the dates
        ' set above.
        datAdoNet.RecordSet("pmtDueDay") = 23
        datAdoNet.RecordSet("pmtType") = 1

        datAdoNet.RecordSet("directDebit") = 0
        datAdoNet.RecordSet("HoForm") = String.Empty
        datAdoNet.RecordSet("Const") = String.Empty
        datAdoNet.RecordSet("yrBuilt") = String.Empty
        datAdoNet.RecordSet("sqft") = String.Empty
        datAdoNet.RecordSet("Ded") = 0
        ' Uploaded and Deleted are the only columns set to Boolean False; every other flag-like
        ' column here is set to the number 0.
        datAdoNet.RecordSet("Uploaded") = False
        datAdoNet.RecordSet("Deleted") = False
        datAdoNet.RecordSet("uimbi") = String.Empty
        datAdoNet.RecordSet("uimpd") = String.Empty

        ' All six driver exclusion columns are reset, including drivers five and six, which got no
        ' index resets above.
        datAdoNet.RecordSet("drExclude1") = 0
        datAdoNet.RecordSet("drExclude2") = 0
        datAdoNet.RecordSet("drExclude3") = 0
        datAdoNet.RecordSet("drExclude4") = 0
        datAdoNet.RecordSet("drExclude5") = 0
        datAdoNet.RecordSet("drExclude6") = 0

    End Sub

#End Region
#End Region


    ''' <summary>
    ''' Returns str_Renamed with its leading "0" characters removed. No return type is declared, so
    ''' the result comes back as Object. The argument is passed ByRef but is never changed. Worked
    ''' example: "00123" has length 5. Positions 1 and 2 are "0", the loop stops at position 3, and
    ''' Mid gives "123". If str_Renamed is Nothing, .Length throws before any work is done.
    ''' </summary>
    Function CleanPolicy(ByRef str_Renamed As String)

        Dim intI As Integer
        Dim StrL As Integer
        StrL = str_Renamed.Length
        ' For an empty string StrL is 0, so the loop body never runs, intI stays 1, and Mid("", 1)
        ' returns "". If every character is "0", the loop finishes with intI = StrL + 1; for "000"
        ' that is 4, and Mid returns "".
        For intI = 1 To StrL
            ' Mid uses 1-based positions. Only the character "0" is skipped, so a leading space or
            ' other character stops the stripping: " 012" comes back unchanged.
            If Mid(str_Renamed, intI, 1) <> "0" Then Exit For
        Next intI
        ' After Exit For, intI holds the position of the first character that is not "0". Mid
        ' without a length argument returns everything from that position to the end of the
        ' string.
        CleanPolicy = Mid(str_Renamed, intI)

    End Function

End Class
