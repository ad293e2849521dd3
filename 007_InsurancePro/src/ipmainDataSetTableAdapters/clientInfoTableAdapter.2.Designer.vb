Namespace ipmainDataSetTableAdapters
    
    Partial Public Class clientInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_clientID As Integer, ByVal Original_policyEffDate As Global.System.Nullable(Of Date), ByVal Original_policyTerm As String, ByVal Original_policyTermIndex As Global.System.Nullable(Of Integer), ByVal Original_policyExpDate As Global.System.Nullable(Of Date), ByVal Original_policyRenDate As Global.System.Nullable(Of Date), ByVal Original_policyType As String, ByVal Original_policyTypeIndex As Global.System.Nullable(Of Integer), ByVal Original_applicantName As String, ByVal Original_addressStreet As String, ByVal Original_addressCity As String, ByVal Original_addressState As String, ByVal Original_addressZip As String, ByVal Original_homePhone As String, ByVal Original_workPhone As String, ByVal Original_ownHome As Global.System.Nullable(Of Short), ByVal Original_priorInsurance As Global.System.Nullable(Of Short), ByVal Original_priorMarket As String, ByVal Original_priorMarketIndex As Global.System.Nullable(Of Integer), ByVal Original_priorLapse As String, ByVal Original_priorLapseIndex As Global.System.Nullable(Of Integer), ByVal Original_numDrivers As Global.System.Nullable(Of Integer), ByVal Original_numVeh As Global.System.Nullable(Of Integer), ByVal Original_fName1 As String, ByVal Original_lName1 As String, ByVal Original_dob1 As String, ByVal Original_gender1 As String, ByVal Original_gender1index As Global.System.Nullable(Of Integer), ByVal Original_married1 As String, ByVal Original_married1index As Global.System.Nullable(Of Integer), ByVal Original_relation1 As String, ByVal Original_relation1index As Global.System.Nullable(Of Integer), ByVal Original_dl1 As String, ByVal Original_dlstate1 As String, ByVal Original_dlyear1 As String, ByVal Original_ssn1 As String, ByVal Original_fName2 As String, ByVal Original_lName2 As String, ByVal Original_dob2 As String, ByVal Original_gender2 As String, ByVal Original_married2 As String, ByVal Original_relation2 As String, ByVal Original_gender2index As Global.System.Nullable(Of Integer), ByVal Original_married2index As Global.System.Nullable(Of Integer), ByVal Original_relation2index As Global.System.Nullable(Of Integer), ByVal Original_dl2 As String, ByVal Original_dlstate2 As String, ByVal Original_dlyear2 As String, ByVal Original_ssn2 As String, ByVal Original_fName3 As String, ByVal Original_lName3 As String, ByVal Original_dob3 As String, ByVal Original_gender3 As String, ByVal Original_married3 As String, ByVal Original_relation3 As String, ByVal Original_gender3index As Global.System.Nullable(Of Integer), ByVal Original_married3index As Global.System.Nullable(Of Integer), ByVal Original_relation3index As Global.System.Nullable(Of Integer), ByVal Original_dl3 As String, ByVal Original_dlstate3 As String, ByVal Original_dlyear3 As String, ByVal Original_ssn3 As String, ByVal Original_fName4 As String, ByVal Original_lName4 As String, ByVal Original_dob4 As String, ByVal Original_gender4 As String, ByVal Original_married4 As String, ByVal Original_relation4 As String, ByVal Original_gender4index As Global.System.Nullable(Of Integer), ByVal Original_married4index As Global.System.Nullable(Of Integer), ByVal Original_relation4index As Global.System.Nullable(Of Integer), ByVal Original_dl4 As String, ByVal Original_dlstate4 As String, ByVal Original_dlyear4 As String, ByVal Original_dlyear1Index As Global.System.Nullable(Of Integer), ByVal Original_dlyear2Index As Global.System.Nullable(Of Integer), ByVal Original_dlyear3Index As Global.System.Nullable(Of Integer), ByVal Original_dlyear4Index As Global.System.Nullable(Of Integer), ByVal Original_ssn4 As String, ByVal Original_bodily As String, ByVal Original_property As String, ByVal Original_medical As String, ByVal Original_pip As String, ByVal Original_unbi As String, ByVal Original_unpd As String, ByVal Original_bodilyIndex As Global.System.Nullable(Of Integer), ByVal Original_propertyIndex As Global.System.Nullable(Of Integer), ByVal Original_medicalIndex As Global.System.Nullable(Of Integer), ByVal Original_pipIndex As Global.System.Nullable(Of Integer), ByVal Original_unbiIndex As Global.System.Nullable(Of Integer), ByVal Original_unpdIndex As Global.System.Nullable(Of Integer), ByVal Original_vin1 As String, ByVal Original_year1 As String, ByVal Original_make1 As String, ByVal Original_model1 As String, ByVal Original_style1 As String, ByVal Original_coll1 As String, ByVal Original_comp1 As String, ByVal Original_rent1 As String, ByVal Original_tow1 As String, ByVal Original_vin2 As String, ByVal Original_year2 As String, ByVal Original_make2 As String, ByVal Original_model2 As String, ByVal Original_style2 As String, ByVal Original_coll2 As String, ByVal Original_comp2 As String, ByVal Original_rent2 As String, ByVal Original_tow2 As String, ByVal Original_vin3 As String, ByVal Original_year3 As String, ByVal Original_make3 As String, ByVal Original_model3 As String, ByVal Original_style3 As String, ByVal Original_coll3 As String, ByVal Original_comp3 As String, ByVal Original_rent3 As String, ByVal Original_tow3 As String, ByVal Original_vin4 As String, ByVal Original_year4 As String, ByVal Original_make4 As String, ByVal Original_model4 As String, ByVal Original_style4 As String, ByVal Original_coll4 As String, ByVal Original_comp4 As String, ByVal Original_rent4 As String, ByVal Original_tow4 As String, ByVal Original_make1Index As Global.System.Nullable(Of Integer), ByVal Original_model1Index As Global.System.Nullable(Of Integer), ByVal Original_style1Index As Global.System.Nullable(Of Integer), ByVal Original_make2Index As Global.System.Nullable(Of Integer), ByVal Original_model2Index As Global.System.Nullable(Of Integer), ByVal Original_style2Index As Global.System.Nullable(Of Integer), ByVal Original_make3Index As Global.System.Nullable(Of Integer), ByVal Original_model3Index As Global.System.Nullable(Of Integer), ByVal Original_style3Index As Global.System.Nullable(Of Integer), ByVal Original_make4Index As Global.System.Nullable(Of Integer), ByVal Original_model4Index As Global.System.Nullable(Of Integer), ByVal Original_style4Index As Global.System.Nullable(Of Integer), ByVal Original_quoteStatus As String, ByVal Original_policyNum As String, ByVal Original_fileNum As String, ByVal Original_companyID As Global.System.Nullable(Of Integer), ByVal Original_agentID As Global.System.Nullable(Of Integer), ByVal Original_premium As Global.System.Nullable(Of Decimal), ByVal Original_companyFee As Global.System.Nullable(Of Decimal), ByVal Original_agencyFee As Global.System.Nullable(Of Decimal), ByVal Original_agencyCommission As Global.System.Nullable(Of Decimal), ByVal Original_agentCommission As Global.System.Nullable(Of Decimal), ByVal Original_downPayment As Global.System.Nullable(Of Decimal), ByVal Original_monthlyPayment As Global.System.Nullable(Of Decimal), ByVal Original_polCanDate As Global.System.Nullable(Of Date), ByVal Original_businessName As String, ByVal Original_uec As Global.System.Nullable(Of Decimal), ByVal Original_DnPayType As String, ByVal Original_Coverage As String, ByVal Original_email As String, ByVal Original_sellDate As Global.System.Nullable(Of Date), ByVal Original_clientEmail As String, ByVal Original_Assoc As Global.System.Nullable(Of Integer), ByVal Original_aaClientID As Global.System.Nullable(Of Integer), ByVal Original_AAcid As String, ByVal Original_AApid As String, ByVal Original_agencyID As Global.System.Nullable(Of Integer), ByVal Original_cellPhone As String, ByVal Original_otherPhone As String, ByVal Original_agentPaid As Global.System.Nullable(Of Short), ByVal Original_MAddLine1 As String, ByVal Original_MAddCity As String, ByVal Original_MAddSt As String, ByVal Original_MAddZip As String, ByVal Original_policyNum2 As String, ByVal Original_Carrier1 As String, ByVal Original_Carrier2 As String, ByVal Original_pmtDueDay As Global.System.Nullable(Of Integer), ByVal Original_directDebit As Global.System.Nullable(Of Short), ByVal Original_pmtType As Global.System.Nullable(Of Integer), ByVal Original_SearchName As String, ByVal Original_edited As Global.System.Nullable(Of Short), ByVal Original_finCo As String, ByVal Original_dateCreated As Global.System.Nullable(Of Date), ByVal Original_dateModified As Global.System.Nullable(Of Date), ByVal Original_dateAccessed As Global.System.Nullable(Of Date), ByVal Original_agentID2 As Global.System.Nullable(Of Integer), ByVal Original_agentCommission2 As Global.System.Nullable(Of Decimal), ByVal Original_drExclude1 As Global.System.Nullable(Of Short), ByVal Original_drExclude2 As Global.System.Nullable(Of Short), ByVal Original_drExclude3 As Global.System.Nullable(Of Short), ByVal Original_drExclude4 As Global.System.Nullable(Of Short), ByVal Original_drSR22_1 As Global.System.Nullable(Of Short), ByVal Original_drSR22_2 As Global.System.Nullable(Of Short), ByVal Original_drSR22_3 As Global.System.Nullable(Of Short), ByVal Original_drSR22_4 As Global.System.Nullable(Of Short), ByVal Original_ueprem As Global.System.Nullable(Of Decimal), ByVal Original_ueCommAg1 As Global.System.Nullable(Of Decimal), ByVal Original_ueCommAg2 As Global.System.Nullable(Of Decimal), ByVal Original_agentPaid2 As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_clientID,Integer)
            If (Original_policyEffDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_policyEffDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_policyTerm Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_policyTerm,String)
            End If
            If (Original_policyTermIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_policyTermIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_policyExpDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_policyExpDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_policyRenDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_policyRenDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_policyType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_policyType,String)
            End If
            If (Original_policyTypeIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_policyTypeIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_applicantName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_applicantName,String)
            End If
            If (Original_addressStreet Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_addressStreet,String)
            End If
            If (Original_addressCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_addressCity,String)
            End If
            If (Original_addressState Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_addressState,String)
            End If
            If (Original_addressZip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_addressZip,String)
            End If
            If (Original_homePhone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_homePhone,String)
            End If
            If (Original_workPhone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_workPhone,String)
            End If
            If (Original_ownHome.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ownHome.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_priorInsurance.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_priorInsurance.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_priorMarket Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_priorMarket,String)
            End If
            If (Original_priorMarketIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_priorMarketIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_priorLapse Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_priorLapse,String)
            End If
            If (Original_priorLapseIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_priorLapseIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_numDrivers.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_numDrivers.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_numVeh.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_numVeh.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_fName1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_fName1,String)
            End If
            If (Original_lName1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_lName1,String)
            End If
            If (Original_dob1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_dob1,String)
            End If
            If (Original_gender1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_gender1,String)
            End If
            If (Original_gender1index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_gender1index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_married1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_married1,String)
            End If
            If (Original_married1index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_married1index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_relation1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_relation1,String)
            End If
            If (Original_relation1index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_relation1index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_dl1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_dl1,String)
            End If
            If (Original_dlstate1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_dlstate1,String)
            End If
            If (Original_dlyear1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_dlyear1,String)
            End If
            If (Original_ssn1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_ssn1,String)
            End If
            If (Original_fName2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_fName2,String)
            End If
            If (Original_lName2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_lName2,String)
            End If
            If (Original_dob2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_dob2,String)
            End If
            If (Original_gender2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_gender2,String)
            End If
            If (Original_married2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_married2,String)
            End If
            If (Original_relation2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_relation2,String)
            End If
            If (Original_gender2index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_gender2index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_married2index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_married2index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_relation2index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_relation2index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_dl2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_dl2,String)
            End If
            If (Original_dlstate2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_dlstate2,String)
            End If
            If (Original_dlyear2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_dlyear2,String)
            End If
            If (Original_ssn2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_ssn2,String)
            End If
            If (Original_fName3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_fName3,String)
            End If
            If (Original_lName3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_lName3,String)
            End If
            If (Original_dob3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_dob3,String)
            End If
            If (Original_gender3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_gender3,String)
            End If
            If (Original_married3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_married3,String)
            End If
            If (Original_relation3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_relation3,String)
            End If
            If (Original_gender3index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_gender3index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_married3index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_married3index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_relation3index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_relation3index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_dl3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_dl3,String)
            End If
            If (Original_dlstate3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_dlstate3,String)
            End If
            If (Original_dlyear3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_dlyear3,String)
            End If
            If (Original_ssn3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_ssn3,String)
            End If
            If (Original_fName4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_fName4,String)
            End If
            If (Original_lName4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_lName4,String)
            End If
            If (Original_dob4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_dob4,String)
            End If
            If (Original_gender4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_gender4,String)
            End If
            If (Original_married4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_married4,String)
            End If
            If (Original_relation4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_relation4,String)
            End If
            If (Original_gender4index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_gender4index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_married4index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_married4index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_relation4index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_relation4index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_dl4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_dl4,String)
            End If
            If (Original_dlstate4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_dlstate4,String)
            End If
            If (Original_dlyear4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_dlyear4,String)
            End If
            If (Original_dlyear1Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_dlyear1Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear2Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_dlyear2Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear3Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_dlyear3Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_dlyear4Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_dlyear4Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_ssn4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_ssn4,String)
            End If
            If (Original_bodily Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_bodily,String)
            End If
            If (Original_property Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_property,String)
            End If
            If (Original_medical Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_medical,String)
            End If
            If (Original_pip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_pip,String)
            End If
            If (Original_unbi Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_unbi,String)
            End If
            If (Original_unpd Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_unpd,String)
            End If
            If (Original_bodilyIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_bodilyIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_propertyIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_propertyIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_medicalIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_medicalIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_pipIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_pipIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (Original_unbiIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_unbiIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_unpdIndex.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_unpdIndex.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (Original_vin1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_vin1,String)
            End If
            If (Original_year1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_year1,String)
            End If
            If (Original_make1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_make1,String)
            End If
            If (Original_model1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_model1,String)
            End If
            If (Original_style1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_style1,String)
            End If
            If (Original_coll1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_coll1,String)
            End If
            If (Original_comp1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_comp1,String)
            End If
            If (Original_rent1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_rent1,String)
            End If
            If (Original_tow1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_tow1,String)
            End If
            If (Original_vin2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_vin2,String)
            End If
            If (Original_year2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_year2,String)
            End If
            If (Original_make2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_make2,String)
            End If
            If (Original_model2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Original_model2,String)
            End If
            If (Original_style2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Original_style2,String)
            End If
            If (Original_coll2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Original_coll2,String)
            End If
            If (Original_comp2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(Original_comp2,String)
            End If
            If (Original_rent2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(Original_rent2,String)
            End If
            If (Original_tow2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(Original_tow2,String)
            End If
            If (Original_vin3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(Original_vin3,String)
            End If
            If (Original_year3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(Original_year3,String)
            End If
            If (Original_make3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(Original_make3,String)
            End If
            If (Original_model3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_model3,String)
            End If
            If (Original_style3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_style3,String)
            End If
            If (Original_coll3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_coll3,String)
            End If
            If (Original_comp3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_comp3,String)
            End If
            If (Original_rent3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_rent3,String)
            End If
            If (Original_tow3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Original_tow3,String)
            End If
            If (Original_vin4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Original_vin4,String)
            End If
            If (Original_year4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Original_year4,String)
            End If
            If (Original_make4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Original_make4,String)
            End If
            If (Original_model4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Original_model4,String)
            End If
            If (Original_style4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Original_style4,String)
            End If
            If (Original_coll4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Original_coll4,String)
            End If
            If (Original_comp4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Original_comp4,String)
            End If
            If (Original_rent4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = CType(Original_rent4,String)
            End If
            If (Original_tow4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = CType(Original_tow4,String)
            End If
            If (Original_make1Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = CType(Original_make1Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_model1Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = CType(Original_model1Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_style1Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = CType(Original_style1Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_make2Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = CType(Original_make2Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_model2Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = CType(Original_model2Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_style2Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = CType(Original_style2Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_make3Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = CType(Original_make3Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_model3Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = CType(Original_model3Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_style3Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(270).Value = CType(Original_style3Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_make4Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = CType(Original_make4Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_model4Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = CType(Original_model4Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_style4Index.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = CType(Original_style4Index.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_quoteStatus Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(278).Value = CType(Original_quoteStatus,String)
            End If
            If (Original_policyNum Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = CType(Original_policyNum,String)
            End If
            If (Original_fileNum Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = CType(Original_fileNum,String)
            End If
            If (Original_companyID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(284).Value = CType(Original_companyID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_agentID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(286).Value = CType(Original_agentID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_premium.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = CType(Original_premium.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_companyFee.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = CType(Original_companyFee.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_agencyFee.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = CType(Original_agencyFee.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_agencyCommission.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = CType(Original_agencyCommission.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_agentCommission.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = CType(Original_agentCommission.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_downPayment.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = CType(Original_downPayment.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_monthlyPayment.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = CType(Original_monthlyPayment.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_polCanDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = CType(Original_polCanDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_businessName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = CType(Original_businessName,String)
            End If
            If (Original_uec.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = CType(Original_uec.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_DnPayType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = CType(Original_DnPayType,String)
            End If
            If (Original_Coverage Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(310).Value = CType(Original_Coverage,String)
            End If
            If (Original_email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = CType(Original_email,String)
            End If
            If (Original_sellDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = CType(Original_sellDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_clientEmail Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(316).Value = CType(Original_clientEmail,String)
            End If
            If (Original_Assoc.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(318).Value = CType(Original_Assoc.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_aaClientID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(320).Value = CType(Original_aaClientID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_AAcid Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(322).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(322).Value = CType(Original_AAcid,String)
            End If
            If (Original_AApid Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(324).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(324).Value = CType(Original_AApid,String)
            End If
            If (Original_agencyID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(326).Value = CType(Original_agencyID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_cellPhone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(328).Value = CType(Original_cellPhone,String)
            End If
            If (Original_otherPhone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(330).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(330).Value = CType(Original_otherPhone,String)
            End If
            If (Original_agentPaid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(332).Value = CType(Original_agentPaid.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_MAddLine1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(334).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(334).Value = CType(Original_MAddLine1,String)
            End If
            If (Original_MAddCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(336).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(336).Value = CType(Original_MAddCity,String)
            End If
            If (Original_MAddSt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(338).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(338).Value = CType(Original_MAddSt,String)
            End If
            If (Original_MAddZip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(340).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(340).Value = CType(Original_MAddZip,String)
            End If
            If (Original_policyNum2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(342).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(342).Value = CType(Original_policyNum2,String)
            End If
            If (Original_Carrier1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(344).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(344).Value = CType(Original_Carrier1,String)
            End If
            If (Original_Carrier2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(346).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(346).Value = CType(Original_Carrier2,String)
            End If
            If (Original_pmtDueDay.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(348).Value = CType(Original_pmtDueDay.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_directDebit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(350).Value = CType(Original_directDebit.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(350).Value = Global.System.DBNull.Value
            End If
            If (Original_pmtType.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(352).Value = CType(Original_pmtType.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_SearchName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(354).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(354).Value = CType(Original_SearchName,String)
            End If
            If (Original_edited.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(356).Value = CType(Original_edited.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_finCo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(358).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(358).Value = CType(Original_finCo,String)
            End If
            If (Original_dateCreated.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(360).Value = CType(Original_dateCreated.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_dateModified.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(362).Value = CType(Original_dateModified.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_dateAccessed.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(364).Value = CType(Original_dateAccessed.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_agentID2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(366).Value = CType(Original_agentID2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_agentCommission2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(368).Value = CType(Original_agentCommission2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(370).Value = CType(Original_drExclude1.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(372).Value = CType(Original_drExclude2.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(374).Value = CType(Original_drExclude3.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_drExclude4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(376).Value = CType(Original_drExclude4.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(378).Value = CType(Original_drSR22_1.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(380).Value = CType(Original_drSR22_2.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(382).Value = CType(Original_drSR22_3.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_drSR22_4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(384).Value = CType(Original_drSR22_4.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(384).Value = Global.System.DBNull.Value
            End If
            If (Original_ueprem.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(386).Value = CType(Original_ueprem.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(386).Value = Global.System.DBNull.Value
            End If
            If (Original_ueCommAg1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(388).Value = CType(Original_ueCommAg1.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(388).Value = Global.System.DBNull.Value
            End If
            If (Original_ueCommAg2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(390).Value = CType(Original_ueCommAg2.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(390).Value = Global.System.DBNull.Value
            End If
            If (Original_agentPaid2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(392).Value = CType(Original_agentPaid2.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(392).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
