Option Strict Off
Option Explicit On

Namespace ipmainDataSetTableAdapters
    
    Partial Public Class clientInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.IPmainConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT clientID, policyEffDate, policyTerm, policyTermIndex, policyExpDate, poli" & _
                "cyRenDate, policyType, policyTypeIndex, applicantName, addressStreet, addressCit" & _
                "y, addressState, addressZip, homePhone, workPhone, ownHome, priorInsurance, prio" & _
                "rMarket, priorMarketIndex, priorLapse, priorLapseIndex, numDrivers, numVeh, fNam" & _
                "e1, lName1, dob1, gender1, gender1index, married1, married1index, relation1, rel" & _
                "ation1index, dl1, dlstate1, dlyear1, ssn1, fName2, lName2, dob2, gender2, marrie" & _
                "d2, relation2, gender2index, married2index, relation2index, dl2, dlstate2, dlyea" & _
                "r2, ssn2, fName3, lName3, dob3, gender3, married3, relation3, gender3index, married3in" & _
                "dex, relation3index, dl3, dlstate3, dlyear3, ssn3, fName4, lName4, dob4, gender4, marr" & _
                "ied4, relation4, gender4index, married4index, relation4index, dl4, dlstate4, dly" & _
                "ear4, dlyear1Index, dlyear2Index, dlyear3Index, dlyear4Index, ssn4, bodily, prop" & _
                "erty, medical, pip, unbi, unpd, bodilyIndex, propertyIndex, medicalIndex, pipInd" & _
                "ex, unbiIndex, unpdIndex, vin1, year1, make1, model1, style1, coll1, comp1, rent" & _
                "1, tow1, vin2, year2, make2, model2, style2, coll2, comp2, rent2, tow2, vin3, ye" & _
                "ar3, make3, model3, style3, coll3, comp3, rent3, tow3, vin4, year4, make4, model" & _
                "4, style4, coll4, comp4, rent4, tow4, make1Index, model1Index, style1Index, make" & _
                "2Index, model2Index, style2Index, make3Index, model3Index, style3Index, make4Ind" & _
                "ex, model4Index, style4Index, quoteStatus, policyNum, fileNum, companyID, agentI" & _
                "D, premium, companyFee, agencyFee, agencyCommission, agentCommission, downPaymen" & _
                "t, monthlyPayment, polCanDate, businessName, uec, DnPayType, Coverage, email, se" & _
                "llDate, clientEmail, Assoc, aaClientID, AAcid, AApid, agencyID, cellPhone, otherP" & _
                "hone, agentPaid, MAddLine1, MAddCity, MAddSt, MAddZip, policyNum2, Carrier1, Car" & _
                "rier2, pmtDueDay, directDebit, pmtType, clientNote, SearchName, edited, finCo, d" & _
                "ateCreated, dateModified, dateAccessed, agentID2, agentCommission2, drExclude1, " & _
                "drExclude2, drExclude3, drExclude4, drSR22_1, drSR22_2, drSR22_3, drSR22_4, uepre" & _
                "m, ueCommAg1, ueCommAg2, agentPaid2,uimbi,uimpd FROM dbo.clientInfo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ipmainDataSet.clientInfoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ipmainDataSet.clientInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ipmainDataSet.clientInfoDataTable = New ipmainDataSet.clientInfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ipmainDataSet.clientInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ipmainDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "clientInfo")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
    End Class
    
End Namespace
