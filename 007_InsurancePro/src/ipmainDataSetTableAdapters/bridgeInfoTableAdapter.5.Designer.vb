Option Strict Off
Option Explicit On

Namespace ipmainDataSetTableAdapters
    
    Partial Public Class bridgeInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal policyEffDate As Global.System.Nullable(Of Date),  _
                    ByVal policyTerm As String,  _
                    ByVal policyTermIndex As Global.System.Nullable(Of Integer),  _
                    ByVal policyExpDate As Global.System.Nullable(Of Date),  _
                    ByVal policyRenDate As Global.System.Nullable(Of Date),  _
                    ByVal policyType As String,  _
                    ByVal policyTypeIndex As Global.System.Nullable(Of Integer),  _
                    ByVal applicantName As String,  _
                    ByVal addressStreet As String,  _
                    ByVal addressCity As String,  _
                    ByVal addressState As String,  _
                    ByVal addressZip As String,  _
                    ByVal homePhone As String,  _
                    ByVal workPhone As String,  _
                    ByVal ownHome As Global.System.Nullable(Of Short),  _
                    ByVal priorInsurance As Global.System.Nullable(Of Short),  _
                    ByVal priorMarket As String,  _
                    ByVal priorMarketIndex As Global.System.Nullable(Of Integer),  _
                    ByVal priorLapse As String,  _
                    ByVal priorLapseIndex As Global.System.Nullable(Of Integer),  _
                    ByVal numDrivers As Global.System.Nullable(Of Integer),  _
                    ByVal numVeh As Global.System.Nullable(Of Integer),  _
                    ByVal fName1 As String,  _
                    ByVal lName1 As String,  _
                    ByVal dob1 As String,  _
                    ByVal gender1 As String,  _
                    ByVal gender1index As Global.System.Nullable(Of Integer),  _
                    ByVal married1 As String,  _
                    ByVal married1index As Global.System.Nullable(Of Integer),  _
                    ByVal relation1 As String,  _
                    ByVal relation1index As Global.System.Nullable(Of Integer),  _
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
                    ByVal gender2index As Global.System.Nullable(Of Integer),  _
                    ByVal married2index As Global.System.Nullable(Of Integer),  _
                    ByVal relation2index As Global.System.Nullable(Of Integer),  _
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
                    ByVal gender3index As Global.System.Nullable(Of Integer),  _
                    ByVal married3index As Global.System.Nullable(Of Integer),  _
                    ByVal relation3index As Global.System.Nullable(Of Integer),  _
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
                    ByVal gender4index As Global.System.Nullable(Of Integer),  _
                    ByVal married4index As Global.System.Nullable(Of Integer),  _
                    ByVal relation4index As Global.System.Nullable(Of Integer),  _
                    ByVal dl4 As String,  _
                    ByVal dlstate4 As String,  _
                    ByVal dlyear4 As String,  _
                    ByVal dlyear1Index As Global.System.Nullable(Of Integer),  _
                    ByVal dlyear2Index As Global.System.Nullable(Of Integer),  _
                    ByVal dlyear3Index As Global.System.Nullable(Of Integer),  _
                    ByVal dlyear4Index As Global.System.Nullable(Of Integer),  _
                    ByVal ssn4 As String,  _
                    ByVal bodily As String,  _
                    ByVal _property As String,  _
                    ByVal medical As String,  _
                    ByVal pip As String,  _
                    ByVal unbi As String,  _
                    ByVal unpd As String,  _
                    ByVal bodilyIndex As Global.System.Nullable(Of Integer),  _
                    ByVal propertyIndex As Global.System.Nullable(Of Integer),  _
                    ByVal medicalIndex As Global.System.Nullable(Of Integer),  _
                    ByVal pipIndex As Global.System.Nullable(Of Integer),  _
                    ByVal unbiIndex As Global.System.Nullable(Of Integer),  _
                    ByVal unpdIndex As Global.System.Nullable(Of Integer),  _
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
                    ByVal make1Index As Global.System.Nullable(Of Integer),  _
                    ByVal model1Index As Global.System.Nullable(Of Integer),  _
                    ByVal style1Index As Global.System.Nullable(Of Integer),  _
                    ByVal make2Index As Global.System.Nullable(Of Integer),  _
                    ByVal model2Index As Global.System.Nullable(Of Integer),  _
                    ByVal style2Index As Global.System.Nullable(Of Integer),  _
                    ByVal make3Index As Global.System.Nullable(Of Integer),  _
                    ByVal model3Index As Global.System.Nullable(Of Integer),  _
                    ByVal style3Index As Global.System.Nullable(Of Integer),  _
                    ByVal make4Index As Global.System.Nullable(Of Integer),  _
                    ByVal model4Index As Global.System.Nullable(Of Integer),  _
                    ByVal style4Index As Global.System.Nullable(Of Integer),  _
                    ByVal quoteStatus As String,  _
                    ByVal policyNum As String,  _
                    ByVal fileNum As String,  _
                    ByVal companyID As Global.System.Nullable(Of Integer),  _
                    ByVal agentID As Global.System.Nullable(Of Integer),  _
                    ByVal premium As Global.System.Nullable(Of Decimal),  _
                    ByVal companyFee As Global.System.Nullable(Of Decimal),  _
                    ByVal agencyFee As Global.System.Nullable(Of Decimal),  _
                    ByVal agencyCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal agentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal downPayment As Global.System.Nullable(Of Decimal),  _
                    ByVal monthlyPayment As Global.System.Nullable(Of Decimal),  _
                    ByVal polCanDate As Global.System.Nullable(Of Date),  _
                    ByVal businessName As String,  _
                    ByVal uec As Global.System.Nullable(Of Decimal),  _
                    ByVal DnPayType As String,  _
                    ByVal Coverage As String,  _
                    ByVal email As String,  _
                    ByVal sellDate As Global.System.Nullable(Of Date),  _
                    ByVal clientEmail As String,  _
                    ByVal Assoc As Global.System.Nullable(Of Integer),  _
                    ByVal aaClientID As Global.System.Nullable(Of Integer),  _
                    ByVal AAcid As String,  _
                    ByVal AApid As String,  _
                    ByVal agencyID As Global.System.Nullable(Of Integer),  _
                    ByVal cellPhone As String,  _
                    ByVal otherPhone As String,  _
                    ByVal agentPaid As Global.System.Nullable(Of Short),  _
                    ByVal MAddLine1 As String,  _
                    ByVal MAddCity As String,  _
                    ByVal MAddSt As String,  _
                    ByVal MAddZip As String,  _
                    ByVal policyNum2 As String,  _
                    ByVal Carrier1 As String,  _
                    ByVal Carrier2 As String,  _
                    ByVal pmtDueDay As Global.System.Nullable(Of Short),  _
                    ByVal directDebit As Global.System.Nullable(Of Short),  _
                    ByVal pmtType As Global.System.Nullable(Of Short),  _
                    ByVal clientNote As String,  _
                    ByVal drExclude1 As Global.System.Nullable(Of Short),  _
                    ByVal drExclude2 As Global.System.Nullable(Of Short),  _
                    ByVal drExclude3 As Global.System.Nullable(Of Short),  _
                    ByVal drExclude4 As Global.System.Nullable(Of Short),  _
                    ByVal drSR22_1 As Global.System.Nullable(Of Short),  _
                    ByVal drSR22_2 As Global.System.Nullable(Of Short),  _
                    ByVal drSR22_3 As Global.System.Nullable(Of Short),  _
                    ByVal drSR22_4 As Global.System.Nullable(Of Short),  _
                    ByVal id As Global.System.Nullable(Of Integer),  _
                    ByVal Original_clientID As Integer,  _
                    ByVal Original_policyEffDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_policyTerm As String,  _
                    ByVal Original_policyTermIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_policyExpDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_policyRenDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_policyType As String,  _
                    ByVal Original_policyTypeIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_applicantName As String,  _
                    ByVal Original_addressStreet As String,  _
                    ByVal Original_addressCity As String,  _
                    ByVal Original_addressState As String,  _
                    ByVal Original_addressZip As String,  _
                    ByVal Original_homePhone As String,  _
                    ByVal Original_workPhone As String,  _
                    ByVal Original_ownHome As Global.System.Nullable(Of Short),  _
                    ByVal Original_priorInsurance As Global.System.Nullable(Of Short),  _
                    ByVal Original_priorMarket As String,  _
                    ByVal Original_priorMarketIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_priorLapse As String,  _
                    ByVal Original_priorLapseIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_numDrivers As Global.System.Nullable(Of Integer),  _
                    ByVal Original_numVeh As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fName1 As String,  _
                    ByVal Original_lName1 As String,  _
                    ByVal Original_dob1 As String,  _
                    ByVal Original_gender1 As String,  _
                    ByVal Original_gender1index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_married1 As String,  _
                    ByVal Original_married1index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_relation1 As String,  _
                    ByVal Original_relation1index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dl1 As String,  _
                    ByVal Original_dlstate1 As String,  _
                    ByVal Original_dlyear1 As String,  _
                    ByVal Original_ssn1 As String,  _
                    ByVal Original_fName2 As String,  _
                    ByVal Original_lName2 As String,  _
                    ByVal Original_dob2 As String,  _
                    ByVal Original_gender2 As String,  _
                    ByVal Original_married2 As String,  _
                    ByVal Original_relation2 As String,  _
                    ByVal Original_gender2index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_married2index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_relation2index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dl2 As String,  _
                    ByVal Original_dlstate2 As String,  _
                    ByVal Original_dlyear2 As String,  _
                    ByVal Original_ssn2 As String,  _
                    ByVal Original_fName3 As String,  _
                    ByVal Original_lName3 As String,  _
                    ByVal Original_dob3 As String,  _
                    ByVal Original_gender3 As String,  _
                    ByVal Original_married3 As String,  _
                    ByVal Original_relation3 As String,  _
                    ByVal Original_gender3index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_married3index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_relation3index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dl3 As String,  _
                    ByVal Original_dlstate3 As String,  _
                    ByVal Original_dlyear3 As String,  _
                    ByVal Original_ssn3 As String,  _
                    ByVal Original_fName4 As String,  _
                    ByVal Original_lName4 As String,  _
                    ByVal Original_dob4 As String,  _
                    ByVal Original_gender4 As String,  _
                    ByVal Original_married4 As String,  _
                    ByVal Original_relation4 As String,  _
                    ByVal Original_gender4index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_married4index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_relation4index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dl4 As String,  _
                    ByVal Original_dlstate4 As String,  _
                    ByVal Original_dlyear4 As String,  _
                    ByVal Original_dlyear1Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dlyear2Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dlyear3Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_dlyear4Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ssn4 As String,  _
                    ByVal Original_bodily As String,  _
                    ByVal Original_property As String,  _
                    ByVal Original_medical As String,  _
                    ByVal Original_pip As String,  _
                    ByVal Original_unbi As String,  _
                    ByVal Original_unpd As String,  _
                    ByVal Original_bodilyIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_propertyIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_medicalIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_pipIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_unbiIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_unpdIndex As Global.System.Nullable(Of Integer),  _
                    ByVal Original_vin1 As String,  _
                    ByVal Original_year1 As String,  _
                    ByVal Original_make1 As String,  _
                    ByVal Original_model1 As String,  _
                    ByVal Original_style1 As String,  _
                    ByVal Original_coll1 As String,  _
                    ByVal Original_comp1 As String,  _
                    ByVal Original_rent1 As String,  _
                    ByVal Original_tow1 As String,  _
                    ByVal Original_vin2 As String,  _
                    ByVal Original_year2 As String,  _
                    ByVal Original_make2 As String,  _
                    ByVal Original_model2 As String,  _
                    ByVal Original_style2 As String,  _
                    ByVal Original_coll2 As String,  _
                    ByVal Original_comp2 As String,  _
                    ByVal Original_rent2 As String,  _
                    ByVal Original_tow2 As String,  _
                    ByVal Original_vin3 As String,  _
                    ByVal Original_year3 As String,  _
                    ByVal Original_make3 As String,  _
                    ByVal Original_model3 As String,  _
                    ByVal Original_style3 As String,  _
                    ByVal Original_coll3 As String,  _
                    ByVal Original_comp3 As String,  _
                    ByVal Original_rent3 As String,  _
                    ByVal Original_tow3 As String,  _
                    ByVal Original_vin4 As String,  _
                    ByVal Original_year4 As String,  _
                    ByVal Original_make4 As String,  _
                    ByVal Original_model4 As String,  _
                    ByVal Original_style4 As String,  _
                    ByVal Original_coll4 As String,  _
                    ByVal Original_comp4 As String,  _
                    ByVal Original_rent4 As String,  _
                    ByVal Original_tow4 As String,  _
                    ByVal Original_make1Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_model1Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_style1Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_make2Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_model2Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_style2Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_make3Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_model3Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_style3Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_make4Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_model4Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_style4Index As Global.System.Nullable(Of Integer),  _
                    ByVal Original_quoteStatus As String,  _
                    ByVal Original_policyNum As String,  _
                    ByVal Original_fileNum As String,  _
                    ByVal Original_companyID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_agentID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_premium As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_companyFee As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_agencyFee As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_agencyCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_agentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_downPayment As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_monthlyPayment As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_polCanDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_businessName As String,  _
                    ByVal Original_uec As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DnPayType As String,  _
                    ByVal Original_Coverage As String,  _
                    ByVal Original_email As String,  _
                    ByVal Original_sellDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_clientEmail As String,  _
                    ByVal Original_Assoc As Global.System.Nullable(Of Integer),  _
                    ByVal Original_aaClientID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AAcid As String,  _
                    ByVal Original_AApid As String,  _
                    ByVal Original_agencyID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cellPhone As String,  _
                    ByVal Original_otherPhone As String,  _
                    ByVal Original_agentPaid As Global.System.Nullable(Of Short),  _
                    ByVal Original_MAddLine1 As String,  _
                    ByVal Original_MAddCity As String,  _
                    ByVal Original_MAddSt As String,  _
                    ByVal Original_MAddZip As String,  _
                    ByVal Original_policyNum2 As String,  _
                    ByVal Original_Carrier1 As String,  _
                    ByVal Original_Carrier2 As String,  _
                    ByVal Original_pmtDueDay As Global.System.Nullable(Of Short),  _
                    ByVal Original_directDebit As Global.System.Nullable(Of Short),  _
                    ByVal Original_pmtType As Global.System.Nullable(Of Short),  _
                    ByVal Original_drExclude1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drExclude2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drExclude3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drExclude4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drSR22_1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drSR22_2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drSR22_3 As Global.System.Nullable(Of Short),  _
                    ByVal Original_drSR22_4 As Global.System.Nullable(Of Short),  _
                    ByVal Original_id As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(policyEffDate, policyTerm, policyTermIndex, policyExpDate, policyRenDate, policyType, policyTypeIndex, applicantName, addressStreet, addressCity, addressState, addressZip, homePhone, workPhone, ownHome, priorInsurance, priorMarket, priorMarketIndex, priorLapse, priorLapseIndex, numDrivers, numVeh, fName1, lName1, dob1, gender1, gender1index, married1, married1index, relation1, relation1index, dl1, dlstate1, dlyear1, ssn1, fName2, lName2, dob2, gender2, married2, relation2, gender2index, married2index, relation2index, dl2, dlstate2, dlyear2, ssn2, fName3, lName3, dob3, gender3, married3, relation3, gender3index, married3index, relation3index, dl3, dlstate3, dlyear3, ssn3, fName4, lName4, dob4, gender4, married4, relation4, gender4index, married4index, relation4index, dl4, dlstate4, dlyear4, dlyear1Index, dlyear2Index, dlyear3Index, dlyear4Index, ssn4, bodily, _property, medical, pip, unbi, unpd, bodilyIndex, propertyIndex, medicalIndex, pipIndex, unbiIndex, unpdIndex, vin1, year1, make1, model1, style1, coll1, comp1, rent1, tow1, vin2, year2, make2, model2, style2, coll2, comp2, rent2, tow2, vin3, year3, make3, model3, style3, coll3, comp3, rent3, tow3, vin4, year4, make4, model4, style4, coll4, comp4, rent4, tow4, make1Index, model1Index, style1Index, make2Index, model2Index, style2Index, make3Index, model3Index, style3Index, make4Index, model4Index, style4Index, quoteStatus, policyNum, fileNum, companyID, agentID, premium, companyFee, agencyFee, agencyCommission, agentCommission, downPayment, monthlyPayment, polCanDate, businessName, uec, DnPayType, Coverage, email, sellDate, clientEmail, Assoc, aaClientID, AAcid, AApid, agencyID, cellPhone, otherPhone, agentPaid, MAddLine1, MAddCity, MAddSt, MAddZip, policyNum2, Carrier1, Carrier2, pmtDueDay, directDebit, pmtType, clientNote, drExclude1, drExclude2, drExclude3, drExclude4, drSR22_1, drSR22_2, drSR22_3, drSR22_4, id, Original_clientID, Original_policyEffDate, Original_policyTerm, Original_policyTermIndex, Original_policyExpDate, Original_policyRenDate, Original_policyType, Original_policyTypeIndex, Original_applicantName, Original_addressStreet, Original_addressCity, Original_addressState, Original_addressZip, Original_homePhone, Original_workPhone, Original_ownHome, Original_priorInsurance, Original_priorMarket, Original_priorMarketIndex, Original_priorLapse, Original_priorLapseIndex, Original_numDrivers, Original_numVeh, Original_fName1, Original_lName1, Original_dob1, Original_gender1, Original_gender1index, Original_married1, Original_married1index, Original_relation1, Original_relation1index, Original_dl1, Original_dlstate1, Original_dlyear1, Original_ssn1, Original_fName2, Original_lName2, Original_dob2, Original_gender2, Original_married2, Original_relation2, Original_gender2index, Original_married2index, Original_relation2index, Original_dl2, Original_dlstate2, Original_dlyear2, Original_ssn2, Original_fName3, Original_lName3, Original_dob3, Original_gender3, Original_married3, Original_relation3, Original_gender3index, Original_married3index, Original_relation3index, Original_dl3, Original_dlstate3, Original_dlyear3, Original_ssn3, Original_fName4, Original_lName4, Original_dob4, Original_gender4, Original_married4, Original_relation4, Original_gender4index, Original_married4index, Original_relation4index, Original_dl4, Original_dlstate4, Original_dlyear4, Original_dlyear1Index, Original_dlyear2Index, Original_dlyear3Index, Original_dlyear4Index, Original_ssn4, Original_bodily, Original_property, Original_medical, Original_pip, Original_unbi, Original_unpd, Original_bodilyIndex, Original_propertyIndex, Original_medicalIndex, Original_pipIndex, Original_unbiIndex, Original_unpdIndex, Original_vin1, Original_year1, Original_make1, Original_model1, Original_style1, Original_coll1, Original_comp1, Original_rent1, Original_tow1, Original_vin2, Original_year2, Original_make2, Original_model2, Original_style2, Original_coll2, Original_comp2, Original_rent2, Original_tow2, Original_vin3, Original_year3, Original_make3, Original_model3, Original_style3, Original_coll3, Original_comp3, Original_rent3, Original_tow3, Original_vin4, Original_year4, Original_make4, Original_model4, Original_style4, Original_coll4, Original_comp4, Original_rent4, Original_tow4, Original_make1Index, Original_model1Index, Original_style1Index, Original_make2Index, Original_model2Index, Original_style2Index, Original_make3Index, Original_model3Index, Original_style3Index, Original_make4Index, Original_model4Index, Original_style4Index, Original_quoteStatus, Original_policyNum, Original_fileNum, Original_companyID, Original_agentID, Original_premium, Original_companyFee, Original_agencyFee, Original_agencyCommission, Original_agentCommission, Original_downPayment, Original_monthlyPayment, Original_polCanDate, Original_businessName, Original_uec, Original_DnPayType, Original_Coverage, Original_email, Original_sellDate, Original_clientEmail, Original_Assoc, Original_aaClientID, Original_AAcid, Original_AApid, Original_agencyID, Original_cellPhone, Original_otherPhone, Original_agentPaid, Original_MAddLine1, Original_MAddCity, Original_MAddSt, Original_MAddZip, Original_policyNum2, Original_Carrier1, Original_Carrier2, Original_pmtDueDay, Original_directDebit, Original_pmtType, Original_drExclude1, Original_drExclude2, Original_drExclude3, Original_drExclude4, Original_drSR22_1, Original_drSR22_2, Original_drSR22_3, Original_drSR22_4, Original_id, Original_clientID)
        End Function
    End Class
End Namespace
