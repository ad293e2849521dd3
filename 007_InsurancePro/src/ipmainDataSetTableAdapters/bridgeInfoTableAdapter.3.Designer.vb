Namespace ipmainDataSetTableAdapters

    Partial Public Class bridgeInfoTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal policyEffDate As Global.System.Nullable(Of Date), ByVal policyTerm As String, ByVal policyTermIndex As Global.System.Nullable(Of Integer), ByVal policyExpDate As Global.System.Nullable(Of Date), ByVal policyRenDate As Global.System.Nullable(Of Date), ByVal policyType As String, ByVal policyTypeIndex As Global.System.Nullable(Of Integer), ByVal applicantName As String, ByVal addressStreet As String, ByVal addressCity As String, ByVal addressState As String, ByVal addressZip As String, ByVal homePhone As String, ByVal workPhone As String, ByVal ownHome As Global.System.Nullable(Of Short), ByVal priorInsurance As Global.System.Nullable(Of Short), ByVal priorMarket As String, ByVal priorMarketIndex As Global.System.Nullable(Of Integer), ByVal priorLapse As String, ByVal priorLapseIndex As Global.System.Nullable(Of Integer), ByVal numDrivers As Global.System.Nullable(Of Integer), ByVal numVeh As Global.System.Nullable(Of Integer), ByVal fName1 As String, ByVal lName1 As String, ByVal dob1 As String, ByVal gender1 As String, ByVal gender1index As Global.System.Nullable(Of Integer), ByVal married1 As String, ByVal married1index As Global.System.Nullable(Of Integer), ByVal relation1 As String, ByVal relation1index As Global.System.Nullable(Of Integer), ByVal dl1 As String, ByVal dlstate1 As String, ByVal dlyear1 As String, ByVal ssn1 As String, ByVal fName2 As String, ByVal lName2 As String, ByVal dob2 As String, ByVal gender2 As String, ByVal married2 As String, ByVal relation2 As String, ByVal gender2index As Global.System.Nullable(Of Integer), ByVal married2index As Global.System.Nullable(Of Integer), ByVal relation2index As Global.System.Nullable(Of Integer), ByVal dl2 As String, ByVal dlstate2 As String, ByVal dlyear2 As String, ByVal ssn2 As String, ByVal fName3 As String, ByVal lName3 As String, ByVal dob3 As String, ByVal gender3 As String, ByVal married3 As String, ByVal relation3 As String, ByVal gender3index As Global.System.Nullable(Of Integer), ByVal married3index As Global.System.Nullable(Of Integer), ByVal relation3index As Global.System.Nullable(Of Integer), ByVal dl3 As String, ByVal dlstate3 As String, ByVal dlyear3 As String, ByVal ssn3 As String, ByVal fName4 As String, ByVal lName4 As String, ByVal dob4 As String, ByVal gender4 As String, ByVal married4 As String, ByVal relation4 As String, ByVal gender4index As Global.System.Nullable(Of Integer), ByVal married4index As Global.System.Nullable(Of Integer), ByVal relation4index As Global.System.Nullable(Of Integer), ByVal dl4 As String, ByVal dlstate4 As String, ByVal dlyear4 As String, ByVal dlyear1Index As Global.System.Nullable(Of Integer), ByVal dlyear2Index As Global.System.Nullable(Of Integer), ByVal dlyear3Index As Global.System.Nullable(Of Integer), ByVal dlyear4Index As Global.System.Nullable(Of Integer), ByVal ssn4 As String, ByVal bodily As String, ByVal _property As String, ByVal medical As String, ByVal pip As String, ByVal unbi As String, ByVal unpd As String, ByVal bodilyIndex As Global.System.Nullable(Of Integer), ByVal propertyIndex As Global.System.Nullable(Of Integer), ByVal medicalIndex As Global.System.Nullable(Of Integer), ByVal pipIndex As Global.System.Nullable(Of Integer), ByVal unbiIndex As Global.System.Nullable(Of Integer), ByVal unpdIndex As Global.System.Nullable(Of Integer), ByVal vin1 As String, ByVal year1 As String, ByVal make1 As String, ByVal model1 As String, ByVal style1 As String, ByVal coll1 As String, ByVal comp1 As String, ByVal rent1 As String, ByVal tow1 As String, ByVal vin2 As String, ByVal year2 As String, ByVal make2 As String, ByVal model2 As String, ByVal style2 As String, ByVal coll2 As String, ByVal comp2 As String, ByVal rent2 As String, ByVal tow2 As String, ByVal vin3 As String, ByVal year3 As String, ByVal make3 As String, ByVal model3 As String, ByVal style3 As String, ByVal coll3 As String, ByVal comp3 As String, ByVal rent3 As String, ByVal tow3 As String, ByVal vin4 As String, ByVal year4 As String, ByVal make4 As String, ByVal model4 As String, ByVal style4 As String, ByVal coll4 As String, ByVal comp4 As String, ByVal rent4 As String, ByVal tow4 As String, ByVal make1Index As Global.System.Nullable(Of Integer), ByVal model1Index As Global.System.Nullable(Of Integer), ByVal style1Index As Global.System.Nullable(Of Integer), ByVal make2Index As Global.System.Nullable(Of Integer), ByVal model2Index As Global.System.Nullable(Of Integer), ByVal style2Index As Global.System.Nullable(Of Integer), ByVal make3Index As Global.System.Nullable(Of Integer), ByVal model3Index As Global.System.Nullable(Of Integer), ByVal style3Index As Global.System.Nullable(Of Integer), ByVal make4Index As Global.System.Nullable(Of Integer), ByVal model4Index As Global.System.Nullable(Of Integer), ByVal style4Index As Global.System.Nullable(Of Integer), ByVal quoteStatus As String, ByVal policyNum As String, ByVal fileNum As String, ByVal companyID As Global.System.Nullable(Of Integer), ByVal agentID As Global.System.Nullable(Of Integer), ByVal premium As Global.System.Nullable(Of Decimal), ByVal companyFee As Global.System.Nullable(Of Decimal), ByVal agencyFee As Global.System.Nullable(Of Decimal), ByVal agencyCommission As Global.System.Nullable(Of Decimal), ByVal agentCommission As Global.System.Nullable(Of Decimal), ByVal downPayment As Global.System.Nullable(Of Decimal), ByVal monthlyPayment As Global.System.Nullable(Of Decimal), ByVal polCanDate As Global.System.Nullable(Of Date), ByVal businessName As String, ByVal uec As Global.System.Nullable(Of Decimal), ByVal DnPayType As String, ByVal Coverage As String, ByVal email As String, ByVal sellDate As Global.System.Nullable(Of Date), ByVal clientEmail As String, ByVal Assoc As Global.System.Nullable(Of Integer), ByVal aaClientID As Global.System.Nullable(Of Integer), ByVal AAcid As String, ByVal AApid As String, ByVal agencyID As Global.System.Nullable(Of Integer), ByVal cellPhone As String, ByVal otherPhone As String, ByVal agentPaid As Global.System.Nullable(Of Short), ByVal MAddLine1 As String, ByVal MAddCity As String, ByVal MAddSt As String, ByVal MAddZip As String, ByVal policyNum2 As String, ByVal Carrier1 As String, ByVal Carrier2 As String, ByVal pmtDueDay As Global.System.Nullable(Of Short), ByVal directDebit As Global.System.Nullable(Of Short), ByVal pmtType As Global.System.Nullable(Of Short), ByVal clientNote As String, ByVal drExclude1 As Global.System.Nullable(Of Short), ByVal drExclude2 As Global.System.Nullable(Of Short), ByVal drExclude3 As Global.System.Nullable(Of Short), ByVal drExclude4 As Global.System.Nullable(Of Short), ByVal drSR22_1 As Global.System.Nullable(Of Short), ByVal drSR22_2 As Global.System.Nullable(Of Short), ByVal drSR22_3 As Global.System.Nullable(Of Short), ByVal drSR22_4 As Global.System.Nullable(Of Short), ByVal id As Global.System.Nullable(Of Integer)) As Integer
            If (policyEffDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(policyEffDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (policyTerm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(policyTerm, String)
            End If
            If (policyTermIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(policyTermIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (policyExpDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(policyExpDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (policyRenDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(policyRenDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (policyType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(policyType, String)
            End If
            If (policyTypeIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(policyTypeIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (applicantName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(applicantName, String)
            End If
            If (addressStreet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(addressStreet, String)
            End If
            If (addressCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(addressCity, String)
            End If
            If (addressState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(addressState, String)
            End If
            If (addressZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(addressZip, String)
            End If
            If (homePhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(homePhone, String)
            End If
            If (workPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(workPhone, String)
            End If
            If (ownHome.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ownHome.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (priorInsurance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(priorInsurance.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (priorMarket Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(priorMarket, String)
            End If
            If (priorMarketIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(priorMarketIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (priorLapse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(priorLapse, String)
            End If
            If (priorLapseIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(priorLapseIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (numDrivers.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(numDrivers.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (numVeh.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(numVeh.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (fName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(fName1, String)
            End If
            If (lName1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(lName1, String)
            End If
            If (dob1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(dob1, String)
            End If
            If (gender1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(gender1, String)
            End If
            If (gender1index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(gender1index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (married1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(married1, String)
            End If
            If (married1index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(married1index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (relation1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(relation1, String)
            End If
            If (relation1index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(relation1index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (dl1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(dl1, String)
            End If
            If (dlstate1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(dlstate1, String)
            End If
            If (dlyear1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(dlyear1, String)
            End If
            If (ssn1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ssn1, String)
            End If
            If (fName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(fName2, String)
            End If
            If (lName2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(lName2, String)
            End If
            If (dob2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(dob2, String)
            End If
            If (gender2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(gender2, String)
            End If
            If (married2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(married2, String)
            End If
            If (relation2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(relation2, String)
            End If
            If (gender2index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(gender2index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (married2index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(married2index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (relation2index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(relation2index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (dl2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(dl2, String)
            End If
            If (dlstate2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(dlstate2, String)
            End If
            If (dlyear2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(dlyear2, String)
            End If
            If (ssn2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ssn2, String)
            End If
            If (fName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(fName3, String)
            End If
            If (lName3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(lName3, String)
            End If
            If (dob3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(dob3, String)
            End If
            If (gender3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(gender3, String)
            End If
            If (married3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(married3, String)
            End If
            If (relation3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(relation3, String)
            End If
            If (gender3index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(gender3index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (married3index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(married3index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (relation3index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(relation3index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (dl3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(dl3, String)
            End If
            If (dlstate3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(dlstate3, String)
            End If
            If (dlyear3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(dlyear3, String)
            End If
            If (ssn3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(ssn3, String)
            End If
            If (fName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(fName4, String)
            End If
            If (lName4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(lName4, String)
            End If
            If (dob4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(dob4, String)
            End If
            If (gender4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(gender4, String)
            End If
            If (married4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(married4, String)
            End If
            If (relation4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(relation4, String)
            End If
            If (gender4index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(gender4index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (married4index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(married4index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (relation4index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(relation4index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (dl4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(dl4, String)
            End If
            If (dlstate4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(dlstate4, String)
            End If
            If (dlyear4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(dlyear4, String)
            End If
            If (dlyear1Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(dlyear1Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (dlyear2Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(dlyear2Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (dlyear3Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(dlyear3Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (dlyear4Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(dlyear4Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ssn4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ssn4, String)
            End If
            If (bodily Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(bodily, String)
            End If
            If (_property Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(_property, String)
            End If
            If (medical Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(medical, String)
            End If
            If (pip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(pip, String)
            End If
            If (unbi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(unbi, String)
            End If
            If (unpd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(unpd, String)
            End If
            If (bodilyIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(bodilyIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (propertyIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(propertyIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (medicalIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(medicalIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (pipIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(pipIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (unbiIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(unbiIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (unpdIndex.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(unpdIndex.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (vin1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(vin1, String)
            End If
            If (year1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(year1, String)
            End If
            If (make1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(make1, String)
            End If
            If (model1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(model1, String)
            End If
            If (style1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(style1, String)
            End If
            If (coll1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(coll1, String)
            End If
            If (comp1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(comp1, String)
            End If
            If (rent1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(rent1, String)
            End If
            If (tow1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(tow1, String)
            End If
            If (vin2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(vin2, String)
            End If
            If (year2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(year2, String)
            End If
            If (make2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(make2, String)
            End If
            If (model2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(model2, String)
            End If
            If (style2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(style2, String)
            End If
            If (coll2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(coll2, String)
            End If
            If (comp2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(comp2, String)
            End If
            If (rent2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(rent2, String)
            End If
            If (tow2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(tow2, String)
            End If
            If (vin3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(vin3, String)
            End If
            If (year3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(year3, String)
            End If
            If (make3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(make3, String)
            End If
            If (model3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(model3, String)
            End If
            If (style3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(style3, String)
            End If
            If (coll3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(coll3, String)
            End If
            If (comp3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(comp3, String)
            End If
            If (rent3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(rent3, String)
            End If
            If (tow3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(tow3, String)
            End If
            If (vin4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(vin4, String)
            End If
            If (year4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(year4, String)
            End If
            If (make4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(make4, String)
            End If
            If (model4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(model4, String)
            End If
            If (style4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(style4, String)
            End If
            If (coll4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(coll4, String)
            End If
            If (comp4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(comp4, String)
            End If
            If (rent4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(rent4, String)
            End If
            If (tow4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(tow4, String)
            End If
            If (make1Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(make1Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (model1Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(model1Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (style1Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(style1Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (make2Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(make2Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (model2Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(model2Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (style2Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(style2Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (make3Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(make3Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (model3Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(model3Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (style3Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(style3Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (make4Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(make4Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (model4Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(model4Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (style4Index.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(style4Index.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (quoteStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(quoteStatus, String)
            End If
            If (policyNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(policyNum, String)
            End If
            If (fileNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(fileNum, String)
            End If
            If (companyID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(companyID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (agentID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(agentID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (premium.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(premium.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (companyFee.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(companyFee.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (agencyFee.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(agencyFee.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (agencyCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(agencyCommission.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (agentCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(agentCommission.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (downPayment.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(downPayment.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (monthlyPayment.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(monthlyPayment.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (polCanDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(polCanDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (businessName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(businessName, String)
            End If
            If (uec.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(uec.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (DnPayType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(DnPayType, String)
            End If
            If (Coverage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(Coverage, String)
            End If
            If (email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(email, String)
            End If
            If (sellDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(sellDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (clientEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(clientEmail, String)
            End If
            If (Assoc.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(Assoc.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (aaClientID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(aaClientID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (AAcid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(AAcid, String)
            End If
            If (AApid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(AApid, String)
            End If
            If (agencyID.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(agencyID.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (cellPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(cellPhone, String)
            End If
            If (otherPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(otherPhone, String)
            End If
            If (agentPaid.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(agentPaid.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (MAddLine1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(MAddLine1, String)
            End If
            If (MAddCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(MAddCity, String)
            End If
            If (MAddSt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(MAddSt, String)
            End If
            If (MAddZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(MAddZip, String)
            End If
            If (policyNum2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(policyNum2, String)
            End If
            If (Carrier1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(Carrier1, String)
            End If
            If (Carrier2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(Carrier2, String)
            End If
            If (pmtDueDay.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(pmtDueDay.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (directDebit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(directDebit.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (pmtType.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(pmtType.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (clientNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(clientNote, String)
            End If
            If (drExclude1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(drExclude1.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (drExclude2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(drExclude2.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (drExclude3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(drExclude3.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (drExclude4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(drExclude4.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (drSR22_1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(drSR22_1.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (drSR22_2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(drSR22_2.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (drSR22_3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(drSR22_3.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (drSR22_4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(drSR22_4.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (id.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(id.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function

    End Class

End Namespace
