Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bridgeInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of bridgeInfoRow)
        
        Private columnclientID As Global.System.Data.DataColumn
        
        Private columnpolicyEffDate As Global.System.Data.DataColumn
        
        Private columnpolicyTerm As Global.System.Data.DataColumn
        
        Private columnpolicyTermIndex As Global.System.Data.DataColumn
        
        Private columnpolicyExpDate As Global.System.Data.DataColumn
        
        Private columnpolicyRenDate As Global.System.Data.DataColumn
        
        Private columnpolicyType As Global.System.Data.DataColumn
        
        Private columnpolicyTypeIndex As Global.System.Data.DataColumn
        
        Private columnapplicantName As Global.System.Data.DataColumn
        
        Private columnaddressStreet As Global.System.Data.DataColumn
        
        Private columnaddressCity As Global.System.Data.DataColumn
        
        Private columnaddressState As Global.System.Data.DataColumn
        
        Private columnaddressZip As Global.System.Data.DataColumn
        
        Private columnhomePhone As Global.System.Data.DataColumn
        
        Private columnworkPhone As Global.System.Data.DataColumn
        
        Private columnownHome As Global.System.Data.DataColumn
        
        Private columnpriorInsurance As Global.System.Data.DataColumn
        
        Private columnpriorMarket As Global.System.Data.DataColumn
        
        Private columnpriorMarketIndex As Global.System.Data.DataColumn
        
        Private columnpriorLapse As Global.System.Data.DataColumn
        
        Private columnpriorLapseIndex As Global.System.Data.DataColumn
        
        Private columnnumDrivers As Global.System.Data.DataColumn
        
        Private columnnumVeh As Global.System.Data.DataColumn
        
        Private columnfName1 As Global.System.Data.DataColumn
        
        Private columnlName1 As Global.System.Data.DataColumn
        
        Private columndob1 As Global.System.Data.DataColumn
        
        Private columngender1 As Global.System.Data.DataColumn
        
        Private columngender1index As Global.System.Data.DataColumn
        
        Private columnmarried1 As Global.System.Data.DataColumn
        
        Private columnmarried1index As Global.System.Data.DataColumn
        
        Private columnrelation1 As Global.System.Data.DataColumn
        
        Private columnrelation1index As Global.System.Data.DataColumn
        
        Private columndl1 As Global.System.Data.DataColumn
        
        Private columndlstate1 As Global.System.Data.DataColumn
        
        Private columndlyear1 As Global.System.Data.DataColumn
        
        Private columnssn1 As Global.System.Data.DataColumn
        
        Private columnfName2 As Global.System.Data.DataColumn
        
        Private columnlName2 As Global.System.Data.DataColumn
        
        Private columndob2 As Global.System.Data.DataColumn
        
        Private columngender2 As Global.System.Data.DataColumn
        
        Private columnmarried2 As Global.System.Data.DataColumn
        
        Private columnrelation2 As Global.System.Data.DataColumn
        
        Private columngender2index As Global.System.Data.DataColumn
        
        Private columnmarried2index As Global.System.Data.DataColumn
        
        Private columnrelation2index As Global.System.Data.DataColumn
        
        Private columndl2 As Global.System.Data.DataColumn
        
        Private columndlstate2 As Global.System.Data.DataColumn
        
        Private columndlyear2 As Global.System.Data.DataColumn
        
        Private columnssn2 As Global.System.Data.DataColumn
        
        Private columnfName3 As Global.System.Data.DataColumn
        
        Private columnlName3 As Global.System.Data.DataColumn
        
        Private columndob3 As Global.System.Data.DataColumn
        
        Private columngender3 As Global.System.Data.DataColumn
        
        Private columnmarried3 As Global.System.Data.DataColumn
        
        Private columnrelation3 As Global.System.Data.DataColumn
        
        Private columngender3index As Global.System.Data.DataColumn
        
        Private columnmarried3index As Global.System.Data.DataColumn
        
        Private columnrelation3index As Global.System.Data.DataColumn
        
        Private columndl3 As Global.System.Data.DataColumn
        
        Private columndlstate3 As Global.System.Data.DataColumn
        
        Private columndlyear3 As Global.System.Data.DataColumn
        
        Private columnssn3 As Global.System.Data.DataColumn
        
        Private columnfName4 As Global.System.Data.DataColumn
        
        Private columnlName4 As Global.System.Data.DataColumn
        
        Private columndob4 As Global.System.Data.DataColumn
        
        Private columngender4 As Global.System.Data.DataColumn
        
        Private columnmarried4 As Global.System.Data.DataColumn
        
        Private columnrelation4 As Global.System.Data.DataColumn
        
        Private columngender4index As Global.System.Data.DataColumn
        
        Private columnmarried4index As Global.System.Data.DataColumn
        
        Private columnrelation4index As Global.System.Data.DataColumn
        
        Private columndl4 As Global.System.Data.DataColumn
        
        Private columndlstate4 As Global.System.Data.DataColumn
        
        Private columndlyear4 As Global.System.Data.DataColumn
        
        Private columndlyear1Index As Global.System.Data.DataColumn
        
        Private columndlyear2Index As Global.System.Data.DataColumn
        
        Private columndlyear3Index As Global.System.Data.DataColumn
        
        Private columndlyear4Index As Global.System.Data.DataColumn
        
        Private columnssn4 As Global.System.Data.DataColumn
        
        Private columnbodily As Global.System.Data.DataColumn
        
        Private columnproperty As Global.System.Data.DataColumn
        
        Private columnmedical As Global.System.Data.DataColumn
        
        Private columnpip As Global.System.Data.DataColumn
        
        Private columnunbi As Global.System.Data.DataColumn
        
        Private columnunpd As Global.System.Data.DataColumn
        
        Private columnuimbi As Global.System.Data.DataColumn
        
        Private columnuimpd As Global.System.Data.DataColumn
        
        Private columnbodilyIndex As Global.System.Data.DataColumn
        
        Private columnpropertyIndex As Global.System.Data.DataColumn
        
        Private columnmedicalIndex As Global.System.Data.DataColumn
        
        Private columnpipIndex As Global.System.Data.DataColumn
        
        Private columnunbiIndex As Global.System.Data.DataColumn
        
        Private columnunpdIndex As Global.System.Data.DataColumn
        
        Private columnvin1 As Global.System.Data.DataColumn
        
        Private columnyear1 As Global.System.Data.DataColumn
        
        Private columnmake1 As Global.System.Data.DataColumn
        
        Private columnmodel1 As Global.System.Data.DataColumn
        
        Private columnstyle1 As Global.System.Data.DataColumn
        
        Private columncoll1 As Global.System.Data.DataColumn
        
        Private columncomp1 As Global.System.Data.DataColumn
        
        Private columnrent1 As Global.System.Data.DataColumn
        
        Private columntow1 As Global.System.Data.DataColumn
        
        Private columnvin2 As Global.System.Data.DataColumn
        
        Private columnyear2 As Global.System.Data.DataColumn
        
        Private columnmake2 As Global.System.Data.DataColumn
        
        Private columnmodel2 As Global.System.Data.DataColumn
        
        Private columnstyle2 As Global.System.Data.DataColumn
        
        Private columncoll2 As Global.System.Data.DataColumn
        
        Private columncomp2 As Global.System.Data.DataColumn
        
        Private columnrent2 As Global.System.Data.DataColumn
        
        Private columntow2 As Global.System.Data.DataColumn
        
        Private columnvin3 As Global.System.Data.DataColumn
        
        Private columnyear3 As Global.System.Data.DataColumn
        
        Private columnmake3 As Global.System.Data.DataColumn
        
        Private columnmodel3 As Global.System.Data.DataColumn
        
        Private columnstyle3 As Global.System.Data.DataColumn
        
        Private columncoll3 As Global.System.Data.DataColumn
        
        Private columncomp3 As Global.System.Data.DataColumn
        
        Private columnrent3 As Global.System.Data.DataColumn
        
        Private columntow3 As Global.System.Data.DataColumn
        
        Private columnvin4 As Global.System.Data.DataColumn
        
        Private columnyear4 As Global.System.Data.DataColumn
        
        Private columnmake4 As Global.System.Data.DataColumn
        
        Private columnmodel4 As Global.System.Data.DataColumn
        
        Private columnstyle4 As Global.System.Data.DataColumn
        
        Private columncoll4 As Global.System.Data.DataColumn
        
        Private columncomp4 As Global.System.Data.DataColumn
        
        Private columnrent4 As Global.System.Data.DataColumn
        
        Private columntow4 As Global.System.Data.DataColumn
        
        Private columnmake1Index As Global.System.Data.DataColumn
        
        Private columnmodel1Index As Global.System.Data.DataColumn
        
        Private columnstyle1Index As Global.System.Data.DataColumn
        
        Private columnmake2Index As Global.System.Data.DataColumn
        
        Private columnmodel2Index As Global.System.Data.DataColumn
        
        Private columnstyle2Index As Global.System.Data.DataColumn
        
        Private columnmake3Index As Global.System.Data.DataColumn
        
        Private columnmodel3Index As Global.System.Data.DataColumn
        
        Private columnstyle3Index As Global.System.Data.DataColumn
        
        Private columnmake4Index As Global.System.Data.DataColumn
        
        Private columnmodel4Index As Global.System.Data.DataColumn
        
        Private columnstyle4Index As Global.System.Data.DataColumn
        
        Private columnquoteStatus As Global.System.Data.DataColumn
        
        Private columnpolicyNum As Global.System.Data.DataColumn
        
        Private columnfileNum As Global.System.Data.DataColumn
        
        Private columncompanyID As Global.System.Data.DataColumn
        
        Private columnagentID As Global.System.Data.DataColumn
        
        Private columnpremium As Global.System.Data.DataColumn
        
        Private columncompanyFee As Global.System.Data.DataColumn
        
        Private columnagencyFee As Global.System.Data.DataColumn
        
        Private columnagencyCommission As Global.System.Data.DataColumn
        
        Private columnagentCommission As Global.System.Data.DataColumn
        
        Private columndownPayment As Global.System.Data.DataColumn
        
        Private columnmonthlyPayment As Global.System.Data.DataColumn
        
        Private columnpolCanDate As Global.System.Data.DataColumn
        
        Private columnbusinessName As Global.System.Data.DataColumn
        
        Private columnuec As Global.System.Data.DataColumn
        
        Private columnDnPayType As Global.System.Data.DataColumn
        
        Private columnCoverage As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnsellDate As Global.System.Data.DataColumn
        
        Private columnclientEmail As Global.System.Data.DataColumn
        
        Private columnAssoc As Global.System.Data.DataColumn
        
        Private columnaaClientID As Global.System.Data.DataColumn
        
        Private columnAAcid As Global.System.Data.DataColumn
        
        Private columnAApid As Global.System.Data.DataColumn
        
        Private columnagencyID As Global.System.Data.DataColumn
        
        Private columncellPhone As Global.System.Data.DataColumn
        
        Private columnotherPhone As Global.System.Data.DataColumn
        
        Private columnagentPaid As Global.System.Data.DataColumn
        
        Private columnMAddLine1 As Global.System.Data.DataColumn
        
        Private columnMAddCity As Global.System.Data.DataColumn
        
        Private columnMAddSt As Global.System.Data.DataColumn
        
        Private columnMAddZip As Global.System.Data.DataColumn
        
        Private columnpolicyNum2 As Global.System.Data.DataColumn
        
        Private columnCarrier1 As Global.System.Data.DataColumn
        
        Private columnCarrier2 As Global.System.Data.DataColumn
        
        Private columnpmtDueDay As Global.System.Data.DataColumn
        
        Private columndirectDebit As Global.System.Data.DataColumn
        
        Private columnpmtType As Global.System.Data.DataColumn
        
        Private columnclientNote As Global.System.Data.DataColumn
        
        Private columndrExclude1 As Global.System.Data.DataColumn
        
        Private columndrExclude2 As Global.System.Data.DataColumn
        
        Private columndrExclude3 As Global.System.Data.DataColumn
        
        Private columndrExclude4 As Global.System.Data.DataColumn
        
        Private columndrSR22_1 As Global.System.Data.DataColumn
        
        Private columndrSR22_2 As Global.System.Data.DataColumn
        
        Private columndrSR22_3 As Global.System.Data.DataColumn
        
        Private columndrSR22_4 As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddbridgeInfoRow( _
                    ByVal policyEffDate As Date,  _
                    ByVal policyTerm As String,  _
                    ByVal policyTermIndex As Integer,  _
                    ByVal policyExpDate As Date,  _
                    ByVal policyRenDate As Date,  _
                    ByVal policyType As String,  _
                    ByVal policyTypeIndex As Integer,  _
                    ByVal applicantName As String,  _
                    ByVal addressStreet As String,  _
                    ByVal addressCity As String,  _
                    ByVal addressState As String,  _
                    ByVal addressZip As String,  _
                    ByVal homePhone As String,  _
                    ByVal workPhone As String,  _
                    ByVal ownHome As Short,  _
                    ByVal priorInsurance As Short,  _
                    ByVal priorMarket As String,  _
                    ByVal priorMarketIndex As Integer,  _
                    ByVal priorLapse As String,  _
                    ByVal priorLapseIndex As Integer,  _
                    ByVal numDrivers As Integer,  _
                    ByVal numVeh As Integer,  _
                    ByVal fName1 As String,  _
                    ByVal lName1 As String,  _
                    ByVal dob1 As String,  _
                    ByVal gender1 As String,  _
                    ByVal gender1index As Integer,  _
                    ByVal married1 As String,  _
                    ByVal married1index As Integer,  _
                    ByVal relation1 As String,  _
                    ByVal relation1index As Integer,  _
                    ByVal dl1 As String,  _
                    ByVal dlstate1 As String,  _
                    ByVal dlyear1 As String,  _
                    ByVal ssn1 As String,  _
                    ByVal fName2 As String,  _
                    ByVal lName2 As String,  _
                    ByVal dob2 As String,  _
                    ByVal gender2 As String,  _
                    ByVal married2 As String,  _
                    ByVal relation2 As String,  _
                    ByVal gender2index As Integer,  _
                    ByVal married2index As Integer,  _
                    ByVal relation2index As Integer,  _
                    ByVal dl2 As String,  _
                    ByVal dlstate2 As String,  _
                    ByVal dlyear2 As String,  _
                    ByVal ssn2 As String,  _
                    ByVal fName3 As String,  _
                    ByVal lName3 As String,  _
                    ByVal dob3 As String,  _
                    ByVal gender3 As String,  _
                    ByVal married3 As String,  _
                    ByVal relation3 As String,  _
                    ByVal gender3index As Integer,  _
                    ByVal married3index As Integer,  _
                    ByVal relation3index As Integer,  _
                    ByVal dl3 As String,  _
                    ByVal dlstate3 As String,  _
                    ByVal dlyear3 As String,  _
                    ByVal ssn3 As String,  _
                    ByVal fName4 As String,  _
                    ByVal lName4 As String,  _
                    ByVal dob4 As String,  _
                    ByVal gender4 As String,  _
                    ByVal married4 As String,  _
                    ByVal relation4 As String,  _
                    ByVal gender4index As Integer,  _
                    ByVal married4index As Integer,  _
                    ByVal relation4index As Integer,  _
                    ByVal dl4 As String,  _
                    ByVal dlstate4 As String,  _
                    ByVal dlyear4 As String,  _
                    ByVal dlyear1Index As Integer,  _
                    ByVal dlyear2Index As Integer,  _
                    ByVal dlyear3Index As Integer,  _
                    ByVal dlyear4Index As Integer,  _
                    ByVal ssn4 As String,  _
                    ByVal bodily As String,  _
                    ByVal _property As String,  _
                    ByVal medical As String,  _
                    ByVal pip As String,  _
                    ByVal unbi As String,  _
                    ByVal unpd As String,  _
                    ByVal uimbi As String,  _
                    ByVal uimpd As String,  _
                    ByVal bodilyIndex As Integer,  _
                    ByVal propertyIndex As Integer,  _
                    ByVal medicalIndex As Integer,  _
                    ByVal pipIndex As Integer,  _
                    ByVal unbiIndex As Integer,  _
                    ByVal unpdIndex As Integer,  _
                    ByVal vin1 As String,  _
                    ByVal year1 As String,  _
                    ByVal make1 As String,  _
                    ByVal model1 As String,  _
                    ByVal style1 As String,  _
                    ByVal coll1 As String,  _
                    ByVal comp1 As String,  _
                    ByVal rent1 As String,  _
                    ByVal tow1 As String,  _
                    ByVal vin2 As String,  _
                    ByVal year2 As String,  _
                    ByVal make2 As String,  _
                    ByVal model2 As String,  _
                    ByVal style2 As String,  _
                    ByVal coll2 As String,  _
                    ByVal comp2 As String,  _
                    ByVal rent2 As String,  _
                    ByVal tow2 As String,  _
                    ByVal vin3 As String,  _
                    ByVal year3 As String,  _
                    ByVal make3 As String,  _
                    ByVal model3 As String,  _
                    ByVal style3 As String,  _
                    ByVal coll3 As String,  _
                    ByVal comp3 As String,  _
                    ByVal rent3 As String,  _
                    ByVal tow3 As String,  _
                    ByVal vin4 As String,  _
                    ByVal year4 As String,  _
                    ByVal make4 As String,  _
                    ByVal model4 As String,  _
                    ByVal style4 As String,  _
                    ByVal coll4 As String,  _
                    ByVal comp4 As String,  _
                    ByVal rent4 As String,  _
                    ByVal tow4 As String,  _
                    ByVal make1Index As Integer,  _
                    ByVal model1Index As Integer,  _
                    ByVal style1Index As Integer,  _
                    ByVal make2Index As Integer,  _
                    ByVal model2Index As Integer,  _
                    ByVal style2Index As Integer,  _
                    ByVal make3Index As Integer,  _
                    ByVal model3Index As Integer,  _
                    ByVal style3Index As Integer,  _
                    ByVal make4Index As Integer,  _
                    ByVal model4Index As Integer,  _
                    ByVal style4Index As Integer,  _
                    ByVal quoteStatus As String,  _
                    ByVal policyNum As String,  _
                    ByVal fileNum As String,  _
                    ByVal companyID As Integer,  _
                    ByVal agentID As Integer,  _
                    ByVal premium As Decimal,  _
                    ByVal companyFee As Decimal,  _
                    ByVal agencyFee As Decimal,  _
                    ByVal agencyCommission As Decimal,  _
                    ByVal agentCommission As Decimal,  _
                    ByVal downPayment As Decimal,  _
                    ByVal monthlyPayment As Decimal,  _
                    ByVal polCanDate As Date,  _
                    ByVal businessName As String,  _
                    ByVal uec As Decimal,  _
                    ByVal DnPayType As String,  _
                    ByVal Coverage As String,  _
                    ByVal email As String,  _
                    ByVal sellDate As Date,  _
                    ByVal clientEmail As String,  _
                    ByVal Assoc As Integer,  _
                    ByVal aaClientID As Integer,  _
                    ByVal AAcid As String,  _
                    ByVal AApid As String,  _
                    ByVal agencyID As Integer,  _
                    ByVal cellPhone As String,  _
                    ByVal otherPhone As String,  _
                    ByVal agentPaid As Short,  _
                    ByVal MAddLine1 As String,  _
                    ByVal MAddCity As String,  _
                    ByVal MAddSt As String,  _
                    ByVal MAddZip As String,  _
                    ByVal policyNum2 As String,  _
                    ByVal Carrier1 As String,  _
                    ByVal Carrier2 As String,  _
                    ByVal pmtDueDay As Short,  _
                    ByVal directDebit As Short,  _
                    ByVal pmtType As Short,  _
                    ByVal clientNote As String,  _
                    ByVal drExclude1 As Short,  _
                    ByVal drExclude2 As Short,  _
                    ByVal drExclude3 As Short,  _
                    ByVal drExclude4 As Short,  _
                    ByVal drSR22_1 As Short,  _
                    ByVal drSR22_2 As Short,  _
                    ByVal drSR22_3 As Short,  _
                    ByVal drSR22_4 As Short,  _
                    ByVal id As Integer) As bridgeInfoRow
            Dim rowbridgeInfoRow As bridgeInfoRow = CType(Me.NewRow,bridgeInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, policyEffDate, policyTerm, policyTermIndex, policyExpDate, policyRenDate, policyType, policyTypeIndex, applicantName, addressStreet, addressCity, addressState, addressZip, homePhone, workPhone, ownHome, priorInsurance, priorMarket, priorMarketIndex, priorLapse, priorLapseIndex, numDrivers, numVeh, fName1, lName1, dob1, gender1, gender1index, married1, married1index, relation1, relation1index, dl1, dlstate1, dlyear1, ssn1, fName2, lName2, dob2, gender2, married2, relation2, gender2index, married2index, relation2index, dl2, dlstate2, dlyear2, ssn2, fName3, lName3, dob3, gender3, married3, relation3, gender3index, married3index, relation3index, dl3, dlstate3, dlyear3, ssn3, fName4, lName4, dob4, gender4, married4, relation4, gender4index, married4index, relation4index, dl4, dlstate4, dlyear4, dlyear1Index, dlyear2Index, dlyear3Index, dlyear4Index, ssn4, bodily, _property, medical, pip, unbi, unpd, uimbi, uimpd, bodilyIndex, propertyIndex, medicalIndex, pipIndex, unbiIndex, unpdIndex, vin1, year1, make1, model1, style1, coll1, comp1, rent1, tow1, vin2, year2, make2, model2, style2, coll2, comp2, rent2, tow2, vin3, year3, make3, model3, style3, coll3, comp3, rent3, tow3, vin4, year4, make4, model4, style4, coll4, comp4, rent4, tow4, make1Index, model1Index, style1Index, make2Index, model2Index, style2Index, make3Index, model3Index, style3Index, make4Index, model4Index, style4Index, quoteStatus, policyNum, fileNum, companyID, agentID, premium, companyFee, agencyFee, agencyCommission, agentCommission, downPayment, monthlyPayment, polCanDate, businessName, uec, DnPayType, Coverage, email, sellDate, clientEmail, Assoc, aaClientID, AAcid, AApid, agencyID, cellPhone, otherPhone, agentPaid, MAddLine1, MAddCity, MAddSt, MAddZip, policyNum2, Carrier1, Carrier2, pmtDueDay, directDebit, pmtType, clientNote, drExclude1, drExclude2, drExclude3, drExclude4, drSR22_1, drSR22_2, drSR22_3, drSR22_4, id}
            rowbridgeInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbridgeInfoRow)
            Return rowbridgeInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByclientID(ByVal clientID As Integer) As bridgeInfoRow
            Return CType(Me.Rows.Find(New Object() {clientID}),bridgeInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As bridgeInfoDataTable = CType(MyBase.Clone,bridgeInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New bridgeInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnclientID = MyBase.Columns("clientID")
            Me.columnpolicyEffDate = MyBase.Columns("policyEffDate")
            Me.columnpolicyTerm = MyBase.Columns("policyTerm")
            Me.columnpolicyTermIndex = MyBase.Columns("policyTermIndex")
            Me.columnpolicyExpDate = MyBase.Columns("policyExpDate")
            Me.columnpolicyRenDate = MyBase.Columns("policyRenDate")
            Me.columnpolicyType = MyBase.Columns("policyType")
            Me.columnpolicyTypeIndex = MyBase.Columns("policyTypeIndex")
            Me.columnapplicantName = MyBase.Columns("applicantName")
            Me.columnaddressStreet = MyBase.Columns("addressStreet")
            Me.columnaddressCity = MyBase.Columns("addressCity")
            Me.columnaddressState = MyBase.Columns("addressState")
            Me.columnaddressZip = MyBase.Columns("addressZip")
            Me.columnhomePhone = MyBase.Columns("homePhone")
            Me.columnworkPhone = MyBase.Columns("workPhone")
            Me.columnownHome = MyBase.Columns("ownHome")
            Me.columnpriorInsurance = MyBase.Columns("priorInsurance")
            Me.columnpriorMarket = MyBase.Columns("priorMarket")
            Me.columnpriorMarketIndex = MyBase.Columns("priorMarketIndex")
            Me.columnpriorLapse = MyBase.Columns("priorLapse")
            Me.columnpriorLapseIndex = MyBase.Columns("priorLapseIndex")
            Me.columnnumDrivers = MyBase.Columns("numDrivers")
            Me.columnnumVeh = MyBase.Columns("numVeh")
            Me.columnfName1 = MyBase.Columns("fName1")
            Me.columnlName1 = MyBase.Columns("lName1")
            Me.columndob1 = MyBase.Columns("dob1")
            Me.columngender1 = MyBase.Columns("gender1")
            Me.columngender1index = MyBase.Columns("gender1index")
            Me.columnmarried1 = MyBase.Columns("married1")
            Me.columnmarried1index = MyBase.Columns("married1index")
            Me.columnrelation1 = MyBase.Columns("relation1")
            Me.columnrelation1index = MyBase.Columns("relation1index")
            Me.columndl1 = MyBase.Columns("dl1")
            Me.columndlstate1 = MyBase.Columns("dlstate1")
            Me.columndlyear1 = MyBase.Columns("dlyear1")
            Me.columnssn1 = MyBase.Columns("ssn1")
            Me.columnfName2 = MyBase.Columns("fName2")
            Me.columnlName2 = MyBase.Columns("lName2")
            Me.columndob2 = MyBase.Columns("dob2")
            Me.columngender2 = MyBase.Columns("gender2")
            Me.columnmarried2 = MyBase.Columns("married2")
            Me.columnrelation2 = MyBase.Columns("relation2")
            Me.columngender2index = MyBase.Columns("gender2index")
            Me.columnmarried2index = MyBase.Columns("married2index")
            Me.columnrelation2index = MyBase.Columns("relation2index")
            Me.columndl2 = MyBase.Columns("dl2")
            Me.columndlstate2 = MyBase.Columns("dlstate2")
            Me.columndlyear2 = MyBase.Columns("dlyear2")
            Me.columnssn2 = MyBase.Columns("ssn2")
            Me.columnfName3 = MyBase.Columns("fName3")
            Me.columnlName3 = MyBase.Columns("lName3")
            Me.columndob3 = MyBase.Columns("dob3")
            Me.columngender3 = MyBase.Columns("gender3")
            Me.columnmarried3 = MyBase.Columns("married3")
            Me.columnrelation3 = MyBase.Columns("relation3")
            Me.columngender3index = MyBase.Columns("gender3index")
            Me.columnmarried3index = MyBase.Columns("married3index")
            Me.columnrelation3index = MyBase.Columns("relation3index")
            Me.columndl3 = MyBase.Columns("dl3")
            Me.columndlstate3 = MyBase.Columns("dlstate3")
            Me.columndlyear3 = MyBase.Columns("dlyear3")
            Me.columnssn3 = MyBase.Columns("ssn3")
            Me.columnfName4 = MyBase.Columns("fName4")
            Me.columnlName4 = MyBase.Columns("lName4")
            Me.columndob4 = MyBase.Columns("dob4")
            Me.columngender4 = MyBase.Columns("gender4")
            Me.columnmarried4 = MyBase.Columns("married4")
            Me.columnrelation4 = MyBase.Columns("relation4")
            Me.columngender4index = MyBase.Columns("gender4index")
            Me.columnmarried4index = MyBase.Columns("married4index")
            Me.columnrelation4index = MyBase.Columns("relation4index")
            Me.columndl4 = MyBase.Columns("dl4")
            Me.columndlstate4 = MyBase.Columns("dlstate4")
            Me.columndlyear4 = MyBase.Columns("dlyear4")
            Me.columndlyear1Index = MyBase.Columns("dlyear1Index")
            Me.columndlyear2Index = MyBase.Columns("dlyear2Index")
            Me.columndlyear3Index = MyBase.Columns("dlyear3Index")
            Me.columndlyear4Index = MyBase.Columns("dlyear4Index")
            Me.columnssn4 = MyBase.Columns("ssn4")
            Me.columnbodily = MyBase.Columns("bodily")
            Me.columnproperty = MyBase.Columns("property")
            Me.columnmedical = MyBase.Columns("medical")
            Me.columnpip = MyBase.Columns("pip")
            Me.columnunbi = MyBase.Columns("unbi")
            Me.columnunpd = MyBase.Columns("unpd")
            Me.columnuimbi = MyBase.Columns("uimbi")
            Me.columnuimpd = MyBase.Columns("uimpd")
            Me.columnbodilyIndex = MyBase.Columns("bodilyIndex")
            Me.columnpropertyIndex = MyBase.Columns("propertyIndex")
            Me.columnmedicalIndex = MyBase.Columns("medicalIndex")
            Me.columnpipIndex = MyBase.Columns("pipIndex")
            Me.columnunbiIndex = MyBase.Columns("unbiIndex")
            Me.columnunpdIndex = MyBase.Columns("unpdIndex")
            Me.columnvin1 = MyBase.Columns("vin1")
            Me.columnyear1 = MyBase.Columns("year1")
            Me.columnmake1 = MyBase.Columns("make1")
            Me.columnmodel1 = MyBase.Columns("model1")
            Me.columnstyle1 = MyBase.Columns("style1")
            Me.columncoll1 = MyBase.Columns("coll1")
            Me.columncomp1 = MyBase.Columns("comp1")
            Me.columnrent1 = MyBase.Columns("rent1")
            Me.columntow1 = MyBase.Columns("tow1")
            Me.columnvin2 = MyBase.Columns("vin2")
            Me.columnyear2 = MyBase.Columns("year2")
            Me.columnmake2 = MyBase.Columns("make2")
            Me.columnmodel2 = MyBase.Columns("model2")
            Me.columnstyle2 = MyBase.Columns("style2")
            Me.columncoll2 = MyBase.Columns("coll2")
            Me.columncomp2 = MyBase.Columns("comp2")
            Me.columnrent2 = MyBase.Columns("rent2")
            Me.columntow2 = MyBase.Columns("tow2")
            Me.columnvin3 = MyBase.Columns("vin3")
            Me.columnyear3 = MyBase.Columns("year3")
            Me.columnmake3 = MyBase.Columns("make3")
            Me.columnmodel3 = MyBase.Columns("model3")
            Me.columnstyle3 = MyBase.Columns("style3")
            Me.columncoll3 = MyBase.Columns("coll3")
            Me.columncomp3 = MyBase.Columns("comp3")
            Me.columnrent3 = MyBase.Columns("rent3")
            Me.columntow3 = MyBase.Columns("tow3")
            Me.columnvin4 = MyBase.Columns("vin4")
            Me.columnyear4 = MyBase.Columns("year4")
            Me.columnmake4 = MyBase.Columns("make4")
            Me.columnmodel4 = MyBase.Columns("model4")
            Me.columnstyle4 = MyBase.Columns("style4")
            Me.columncoll4 = MyBase.Columns("coll4")
            Me.columncomp4 = MyBase.Columns("comp4")
            Me.columnrent4 = MyBase.Columns("rent4")
            Me.columntow4 = MyBase.Columns("tow4")
            Me.columnmake1Index = MyBase.Columns("make1Index")
            Me.columnmodel1Index = MyBase.Columns("model1Index")
            Me.columnstyle1Index = MyBase.Columns("style1Index")
            Me.columnmake2Index = MyBase.Columns("make2Index")
            Me.columnmodel2Index = MyBase.Columns("model2Index")
            Me.columnstyle2Index = MyBase.Columns("style2Index")
            Me.columnmake3Index = MyBase.Columns("make3Index")
            Me.columnmodel3Index = MyBase.Columns("model3Index")
            Me.columnstyle3Index = MyBase.Columns("style3Index")
            Me.columnmake4Index = MyBase.Columns("make4Index")
            Me.columnmodel4Index = MyBase.Columns("model4Index")
            Me.columnstyle4Index = MyBase.Columns("style4Index")
            Me.columnquoteStatus = MyBase.Columns("quoteStatus")
            Me.columnpolicyNum = MyBase.Columns("policyNum")
            Me.columnfileNum = MyBase.Columns("fileNum")
            Me.columncompanyID = MyBase.Columns("companyID")
            Me.columnagentID = MyBase.Columns("agentID")
            Me.columnpremium = MyBase.Columns("premium")
            Me.columncompanyFee = MyBase.Columns("companyFee")
            Me.columnagencyFee = MyBase.Columns("agencyFee")
            Me.columnagencyCommission = MyBase.Columns("agencyCommission")
            Me.columnagentCommission = MyBase.Columns("agentCommission")
            Me.columndownPayment = MyBase.Columns("downPayment")
            Me.columnmonthlyPayment = MyBase.Columns("monthlyPayment")
            Me.columnpolCanDate = MyBase.Columns("polCanDate")
            Me.columnbusinessName = MyBase.Columns("businessName")
            Me.columnuec = MyBase.Columns("uec")
            Me.columnDnPayType = MyBase.Columns("DnPayType")
            Me.columnCoverage = MyBase.Columns("Coverage")
            Me.columnemail = MyBase.Columns("email")
            Me.columnsellDate = MyBase.Columns("sellDate")
            Me.columnclientEmail = MyBase.Columns("clientEmail")
            Me.columnAssoc = MyBase.Columns("Assoc")
            Me.columnaaClientID = MyBase.Columns("aaClientID")
            Me.columnAAcid = MyBase.Columns("AAcid")
            Me.columnAApid = MyBase.Columns("AApid")
            Me.columnagencyID = MyBase.Columns("agencyID")
            Me.columncellPhone = MyBase.Columns("cellPhone")
            Me.columnotherPhone = MyBase.Columns("otherPhone")
            Me.columnagentPaid = MyBase.Columns("agentPaid")
            Me.columnMAddLine1 = MyBase.Columns("MAddLine1")
            Me.columnMAddCity = MyBase.Columns("MAddCity")
            Me.columnMAddSt = MyBase.Columns("MAddSt")
            Me.columnMAddZip = MyBase.Columns("MAddZip")
            Me.columnpolicyNum2 = MyBase.Columns("policyNum2")
            Me.columnCarrier1 = MyBase.Columns("Carrier1")
            Me.columnCarrier2 = MyBase.Columns("Carrier2")
            Me.columnpmtDueDay = MyBase.Columns("pmtDueDay")
            Me.columndirectDebit = MyBase.Columns("directDebit")
            Me.columnpmtType = MyBase.Columns("pmtType")
            Me.columnclientNote = MyBase.Columns("clientNote")
            Me.columndrExclude1 = MyBase.Columns("drExclude1")
            Me.columndrExclude2 = MyBase.Columns("drExclude2")
            Me.columndrExclude3 = MyBase.Columns("drExclude3")
            Me.columndrExclude4 = MyBase.Columns("drExclude4")
            Me.columndrSR22_1 = MyBase.Columns("drSR22_1")
            Me.columndrSR22_2 = MyBase.Columns("drSR22_2")
            Me.columndrSR22_3 = MyBase.Columns("drSR22_3")
            Me.columndrSR22_4 = MyBase.Columns("drSR22_4")
            Me.columnid = MyBase.Columns("id")
        End Sub
        
    End Class
    
End Class
