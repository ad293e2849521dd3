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
                    ByVal Original_id As Global.System.Nullable(Of Integer),  _
                    ByVal clientID As Integer) As Integer
            If (policyEffDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(policyEffDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (policyTerm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(policyTerm,String)
            End If
            If (policyTermIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(policyTermIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (policyExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(policyExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (policyRenDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(policyRenDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (policyType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(policyType,String)
            End If
            If (policyTypeIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(policyTypeIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (applicantName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(applicantName,String)
            End If
            If (addressStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(addressStreet,String)
            End If
            If (addressCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(addressCity,String)
            End If
            If (addressState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(addressState,String)
            End If
            If (addressZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(addressZip,String)
            End If
            If (homePhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(homePhone,String)
            End If
            If (workPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(workPhone,String)
            End If
            If (ownHome.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ownHome.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (priorInsurance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(priorInsurance.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (priorMarket Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(priorMarket,String)
            End If
            If (priorMarketIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(priorMarketIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (priorLapse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(priorLapse,String)
            End If
            If (priorLapseIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(priorLapseIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (numDrivers.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(numDrivers.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (numVeh.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(numVeh.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (fName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(fName1,String)
            End If
            If (lName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(lName1,String)
            End If
            If (dob1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(dob1,String)
            End If
            If (gender1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(gender1,String)
            End If
            If (gender1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(gender1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (married1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(married1,String)
            End If
            If (married1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(married1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (relation1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(relation1,String)
            End If
            If (relation1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(relation1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (dl1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(dl1,String)
            End If
            If (dlstate1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(dlstate1,String)
            End If
            If (dlyear1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(dlyear1,String)
            End If
            If (ssn1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ssn1,String)
            End If
            If (fName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(fName2,String)
            End If
            If (lName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(lName2,String)
            End If
            If (dob2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(dob2,String)
            End If
            If (gender2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(gender2,String)
            End If
            If (married2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(married2,String)
            End If
            If (relation2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(relation2,String)
            End If
            If (gender2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(gender2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (married2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(married2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (relation2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(relation2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (dl2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(dl2,String)
            End If
            If (dlstate2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(dlstate2,String)
            End If
            If (dlyear2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(dlyear2,String)
            End If
            If (ssn2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(ssn2,String)
            End If
            If (fName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(fName3,String)
            End If
            If (lName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(lName3,String)
            End If
            If (dob3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(dob3,String)
            End If
            If (gender3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(gender3,String)
            End If
            If (married3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(married3,String)
            End If
            If (relation3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(relation3,String)
            End If
            If (gender3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(gender3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (married3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(married3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (relation3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(relation3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (dl3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(dl3,String)
            End If
            If (dlstate3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(dlstate3,String)
            End If
            If (dlyear3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(dlyear3,String)
            End If
            If (ssn3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(ssn3,String)
            End If
            If (fName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(fName4,String)
            End If
            If (lName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(lName4,String)
            End If
            If (dob4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(dob4,String)
            End If
            If (gender4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(gender4,String)
            End If
            If (married4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(married4,String)
            End If
            If (relation4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(relation4,String)
            End If
            If (gender4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(gender4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (married4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(married4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (relation4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(relation4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (dl4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(dl4,String)
            End If
            If (dlstate4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(dlstate4,String)
            End If
            If (dlyear4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(dlyear4,String)
            End If
            If (dlyear1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(dlyear1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (dlyear2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(dlyear2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (dlyear3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(dlyear3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (dlyear4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(dlyear4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ssn4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ssn4,String)
            End If
            If (bodily Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(bodily,String)
            End If
            If (_property Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(_property,String)
            End If
            If (medical Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(medical,String)
            End If
            If (pip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(pip,String)
            End If
            If (unbi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(unbi,String)
            End If
            If (unpd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(unpd,String)
            End If
            If (bodilyIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(bodilyIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (propertyIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(propertyIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (medicalIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(medicalIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (pipIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(pipIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (unbiIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(unbiIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (unpdIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(unpdIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (vin1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(vin1,String)
            End If
            If (year1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(year1,String)
            End If
            If (make1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(make1,String)
            End If
            If (model1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(model1,String)
            End If
            If (style1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(style1,String)
            End If
            If (coll1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(coll1,String)
            End If
            If (comp1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(comp1,String)
            End If
            If (rent1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(rent1,String)
            End If
            If (tow1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(tow1,String)
            End If
            If (vin2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(vin2,String)
            End If
            If (year2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(year2,String)
            End If
            If (make2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(make2,String)
            End If
            If (model2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(model2,String)
            End If
            If (style2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(style2,String)
            End If
            If (coll2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(coll2,String)
            End If
            If (comp2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(comp2,String)
            End If
            If (rent2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(rent2,String)
            End If
            If (tow2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(tow2,String)
            End If
            If (vin3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(vin3,String)
            End If
            If (year3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(year3,String)
            End If
            If (make3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(make3,String)
            End If
            If (model3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(model3,String)
            End If
            If (style3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(style3,String)
            End If
            If (coll3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(coll3,String)
            End If
            If (comp3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(comp3,String)
            End If
            If (rent3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(rent3,String)
            End If
            If (tow3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(tow3,String)
            End If
            If (vin4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(vin4,String)
            End If
            If (year4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(year4,String)
            End If
            If (make4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(make4,String)
            End If
            If (model4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(model4,String)
            End If
            If (style4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(style4,String)
            End If
            If (coll4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(coll4,String)
            End If
            If (comp4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(comp4,String)
            End If
            If (rent4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(rent4,String)
            End If
            If (tow4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(tow4,String)
            End If
            If (make1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(make1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (model1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(model1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (style1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(style1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (make2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(make2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (model2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(model2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (style2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(style2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (make3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(make3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (model3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(model3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (style3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(style3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (make4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(make4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (model4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(model4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (style4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(style4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (quoteStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(quoteStatus,String)
            End If
            If (policyNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(policyNum,String)
            End If
            If (fileNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(fileNum,String)
            End If
            If (companyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(companyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (agentID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(agentID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (premium.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(premium.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (companyFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(companyFee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (agencyFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(agencyFee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (agencyCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(agencyCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (agentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(agentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (downPayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(downPayment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (monthlyPayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(monthlyPayment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (polCanDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(polCanDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (businessName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(businessName,String)
            End If
            If (uec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(uec.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (DnPayType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(DnPayType,String)
            End If
            If (Coverage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Coverage,String)
            End If
            If (email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(email,String)
            End If
            If (sellDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(sellDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (clientEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(clientEmail,String)
            End If
            If (Assoc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Assoc.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (aaClientID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(aaClientID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (AAcid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(AAcid,String)
            End If
            If (AApid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(AApid,String)
            End If
            If (agencyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(agencyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (cellPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(cellPhone,String)
            End If
            If (otherPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(otherPhone,String)
            End If
            If (agentPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(agentPaid.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (MAddLine1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(MAddLine1,String)
            End If
            If (MAddCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(MAddCity,String)
            End If
            If (MAddSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(MAddSt,String)
            End If
            If (MAddZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(MAddZip,String)
            End If
            If (policyNum2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(policyNum2,String)
            End If
            If (Carrier1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Carrier1,String)
            End If
            If (Carrier2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Carrier2,String)
            End If
            If (pmtDueDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(pmtDueDay.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (directDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(directDebit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (pmtType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(pmtType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (clientNote Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(clientNote,String)
            End If
            If (drExclude1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(drExclude1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (drExclude2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(drExclude2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (drExclude3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(drExclude3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (drExclude4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(drExclude4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (drSR22_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(drSR22_1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (drSR22_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(drSR22_2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (drSR22_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(drSR22_3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (drSR22_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(drSR22_4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(id.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_clientID,Integer)
            If (Original_policyEffDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_policyEffDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (Original_policyTerm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_policyTerm,String)
            End If
            If (Original_policyTermIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_policyTermIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_policyExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_policyExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_policyRenDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_policyRenDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (Original_policyType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_policyType,String)
            End If
            If (Original_policyTypeIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_policyTypeIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (Original_applicantName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_applicantName,String)
            End If
            If (Original_addressStreet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_addressStreet,String)
            End If
            If (Original_addressCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_addressCity,String)
            End If
            If (Original_addressState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_addressState,String)
            End If
            If (Original_addressZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_addressZip,String)
            End If
            If (Original_homePhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_homePhone,String)
            End If
            If (Original_workPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_workPhone,String)
            End If
            If (Original_ownHome.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_ownHome.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_priorInsurance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_priorInsurance.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_priorMarket Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_priorMarket,String)
            End If
            If (Original_priorMarketIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_priorMarketIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_priorLapse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_priorLapse,String)
            End If
            If (Original_priorLapseIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_priorLapseIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_numDrivers.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_numDrivers.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_numVeh.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_numVeh.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_fName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_fName1,String)
            End If
            If (Original_lName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_lName1,String)
            End If
            If (Original_dob1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_dob1,String)
            End If
            If (Original_gender1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_gender1,String)
            End If
            If (Original_gender1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_gender1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_married1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_married1,String)
            End If
            If (Original_married1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_married1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (Original_relation1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_relation1,String)
            End If
            If (Original_relation1index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_relation1index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (Original_dl1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_dl1,String)
            End If
            If (Original_dlstate1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_dlstate1,String)
            End If
            If (Original_dlyear1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_dlyear1,String)
            End If
            If (Original_ssn1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_ssn1,String)
            End If
            If (Original_fName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_fName2,String)
            End If
            If (Original_lName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_lName2,String)
            End If
            If (Original_dob2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_dob2,String)
            End If
            If (Original_gender2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_gender2,String)
            End If
            If (Original_married2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_married2,String)
            End If
            If (Original_relation2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_relation2,String)
            End If
            If (Original_gender2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_gender2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_married2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_married2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_relation2index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_relation2index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_dl2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_dl2,String)
            End If
            If (Original_dlstate2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_dlstate2,String)
            End If
            If (Original_dlyear2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_dlyear2,String)
            End If
            If (Original_ssn2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_ssn2,String)
            End If
            If (Original_fName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_fName3,String)
            End If
            If (Original_lName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_lName3,String)
            End If
            If (Original_dob3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_dob3,String)
            End If
            If (Original_gender3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_gender3,String)
            End If
            If (Original_married3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_married3,String)
            End If
            If (Original_relation3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_relation3,String)
            End If
            If (Original_gender3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_gender3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_married3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_married3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_relation3index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_relation3index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_dl3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_dl3,String)
            End If
            If (Original_dlstate3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_dlstate3,String)
            End If
            If (Original_dlyear3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_dlyear3,String)
            End If
            If (Original_ssn3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_ssn3,String)
            End If
            If (Original_fName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_fName4,String)
            End If
            If (Original_lName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_lName4,String)
            End If
            If (Original_dob4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_dob4,String)
            End If
            If (Original_gender4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_gender4,String)
            End If
            If (Original_married4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_married4,String)
            End If
            If (Original_relation4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_relation4,String)
            End If
            If (Original_gender4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_gender4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_married4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_married4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_relation4index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_relation4index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_dl4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_dl4,String)
            End If
            If (Original_dlstate4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_dlstate4,String)
            End If
            If (Original_dlyear4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_dlyear4,String)
            End If
            If (Original_dlyear1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_dlyear1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_dlyear2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_dlyear3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_dlyear4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_ssn4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_ssn4,String)
            End If
            If (Original_bodily Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_bodily,String)
            End If
            If (Original_property Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_property,String)
            End If
            If (Original_medical Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_medical,String)
            End If
            If (Original_pip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_pip,String)
            End If
            If (Original_unbi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_unbi,String)
            End If
            If (Original_unpd Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_unpd,String)
            End If
            If (Original_bodilyIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_bodilyIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_propertyIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_propertyIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_medicalIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_medicalIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_pipIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_pipIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_unbiIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_unbiIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_unpdIndex.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_unpdIndex.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_vin1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_vin1,String)
            End If
            If (Original_year1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_year1,String)
            End If
            If (Original_make1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_make1,String)
            End If
            If (Original_model1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_model1,String)
            End If
            If (Original_style1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_style1,String)
            End If
            If (Original_coll1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_coll1,String)
            End If
            If (Original_comp1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_comp1,String)
            End If
            If (Original_rent1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_rent1,String)
            End If
            If (Original_tow1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_tow1,String)
            End If
            If (Original_vin2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_vin2,String)
            End If
            If (Original_year2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_year2,String)
            End If
            If (Original_make2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_make2,String)
            End If
            If (Original_model2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_model2,String)
            End If
            If (Original_style2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_style2,String)
            End If
            If (Original_coll2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_coll2,String)
            End If
            If (Original_comp2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_comp2,String)
            End If
            If (Original_rent2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_rent2,String)
            End If
            If (Original_tow2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_tow2,String)
            End If
            If (Original_vin3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_vin3,String)
            End If
            If (Original_year3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_year3,String)
            End If
            If (Original_make3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_make3,String)
            End If
            If (Original_model3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_model3,String)
            End If
            If (Original_style3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_style3,String)
            End If
            If (Original_coll3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_coll3,String)
            End If
            If (Original_comp3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_comp3,String)
            End If
            If (Original_rent3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_rent3,String)
            End If
            If (Original_tow3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_tow3,String)
            End If
            If (Original_vin4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_vin4,String)
            End If
            If (Original_year4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(Original_year4,String)
            End If
            If (Original_make4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(Original_make4,String)
            End If
            If (Original_model4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(Original_model4,String)
            End If
            If (Original_style4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(Original_style4,String)
            End If
            If (Original_coll4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(Original_coll4,String)
            End If
            If (Original_comp4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(Original_comp4,String)
            End If
            If (Original_rent4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(Original_rent4,String)
            End If
            If (Original_tow4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(Original_tow4,String)
            End If
            If (Original_make1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(Original_make1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = Global.System.DBNull.Value
            End If
            If (Original_model1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(Original_model1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = Global.System.DBNull.Value
            End If
            If (Original_style1Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = CType(Original_style1Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = Global.System.DBNull.Value
            End If
            If (Original_make2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(Original_make2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = Global.System.DBNull.Value
            End If
            If (Original_model2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(Original_model2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = Global.System.DBNull.Value
            End If
            If (Original_style2Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(Original_style2Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = Global.System.DBNull.Value
            End If
            If (Original_make3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(Original_make3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = Global.System.DBNull.Value
            End If
            If (Original_model3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(Original_model3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = Global.System.DBNull.Value
            End If
            If (Original_style3Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(Original_style3Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = Global.System.DBNull.Value
            End If
            If (Original_make4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(Original_make4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = Global.System.DBNull.Value
            End If
            If (Original_model4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(Original_model4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = Global.System.DBNull.Value
            End If
            If (Original_style4Index.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(Original_style4Index.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = Global.System.DBNull.Value
            End If
            If (Original_quoteStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(Original_quoteStatus,String)
            End If
            If (Original_policyNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(Original_policyNum,String)
            End If
            If (Original_fileNum Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = CType(Original_fileNum,String)
            End If
            If (Original_companyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(Original_companyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = Global.System.DBNull.Value
            End If
            If (Original_agentID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(Original_agentID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = Global.System.DBNull.Value
            End If
            If (Original_premium.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = CType(Original_premium.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = Global.System.DBNull.Value
            End If
            If (Original_companyFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = CType(Original_companyFee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = Global.System.DBNull.Value
            End If
            If (Original_agencyFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = CType(Original_agencyFee.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = Global.System.DBNull.Value
            End If
            If (Original_agencyCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = CType(Original_agencyCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = Global.System.DBNull.Value
            End If
            If (Original_agentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = CType(Original_agentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = Global.System.DBNull.Value
            End If
            If (Original_downPayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = CType(Original_downPayment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = Global.System.DBNull.Value
            End If
            If (Original_monthlyPayment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = CType(Original_monthlyPayment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = Global.System.DBNull.Value
            End If
            If (Original_polCanDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = CType(Original_polCanDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = Global.System.DBNull.Value
            End If
            If (Original_businessName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = CType(Original_businessName,String)
            End If
            If (Original_uec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = CType(Original_uec.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = Global.System.DBNull.Value
            End If
            If (Original_DnPayType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = CType(Original_DnPayType,String)
            End If
            If (Original_Coverage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = CType(Original_Coverage,String)
            End If
            If (Original_email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = CType(Original_email,String)
            End If
            If (Original_sellDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = CType(Original_sellDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = Global.System.DBNull.Value
            End If
            If (Original_clientEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = CType(Original_clientEmail,String)
            End If
            If (Original_Assoc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = CType(Original_Assoc.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = Global.System.DBNull.Value
            End If
            If (Original_aaClientID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = CType(Original_aaClientID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = Global.System.DBNull.Value
            End If
            If (Original_AAcid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = CType(Original_AAcid,String)
            End If
            If (Original_AApid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(Original_AApid,String)
            End If
            If (Original_agencyID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = CType(Original_agencyID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = Global.System.DBNull.Value
            End If
            If (Original_cellPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = CType(Original_cellPhone,String)
            End If
            If (Original_otherPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = CType(Original_otherPhone,String)
            End If
            If (Original_agentPaid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = CType(Original_agentPaid.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = Global.System.DBNull.Value
            End If
            If (Original_MAddLine1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = CType(Original_MAddLine1,String)
            End If
            If (Original_MAddCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = CType(Original_MAddCity,String)
            End If
            If (Original_MAddSt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = CType(Original_MAddSt,String)
            End If
            If (Original_MAddZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = CType(Original_MAddZip,String)
            End If
            If (Original_policyNum2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(Original_policyNum2,String)
            End If
            If (Original_Carrier1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = CType(Original_Carrier1,String)
            End If
            If (Original_Carrier2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = CType(Original_Carrier2,String)
            End If
            If (Original_pmtDueDay.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = CType(Original_pmtDueDay.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = Global.System.DBNull.Value
            End If
            If (Original_directDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = CType(Original_directDebit.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = Global.System.DBNull.Value
            End If
            If (Original_pmtType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = CType(Original_pmtType.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = CType(Original_drExclude1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = CType(Original_drExclude2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(Original_drExclude3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(Original_drExclude4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = CType(Original_drSR22_1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = CType(Original_drSR22_2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = CType(Original_drSR22_3.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = CType(Original_drSR22_4.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = Global.System.DBNull.Value
            End If
            If (Original_id.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = CType(Original_id.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(557).Value = CType(clientID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
