Namespace ipmainDataSetTableAdapters
    
    Partial Public Class bridgeInfoTableAdapter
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
            Me._commandCollection(0).CommandText = "SELECT clientID, policyEffDate, policyTerm, policyTermIndex, policyExpDate, poli"& _ 
                "cyRenDate, policyType, policyTypeIndex, applicantName, addressStreet, addressCit"& _ 
                "y, addressState, addressZip, homePhone, workPhone, ownHome, priorInsurance, prio"& _ 
                "rMarket, priorMarketIndex, priorLapse, priorLapseIndex, numDrivers, numVeh, fName"& _ 
                "1, lName1, dob1, gender1, gender1index, married1, married1index, relation1, relat"& _ 
                "ion1index, dl1, dlstate1, dlyear1, ssn1, fName2, lName2, dob2, gender2, married2"& _ 
                ", relation2, gender2index, married2index, relation2index, dl2, dlstate2, dlyear2"& _ 
                ", ssn2, fName3, lName3, dob3, gender3, married3, relation3, gender3index, married"& _ 
                "3index, relation3index, dl3, dlstate3, dlyear3, ssn3, fName4, lName4, dob4, gende"& _ 
                "r4, married4, relation4, gender4index, married4index, relation4index, dl4, dlstat"& _ 
                "e4, dlyear4, dlyear1Index, dlyear2Index, dlyear3Index, dlyear4Index, ssn4, bodily"& _ 
                ", property, medical, pip, unbi, unpd, bodilyIndex, propertyIndex, medicalIndex, p"& _ 
                "ipIndex, unbiIndex, unpdIndex, vin1, year1, make1, model1, style1, coll1, comp1,"& _ 
                " rent1, tow1, vin2, year2, make2, model2, style2, coll2, comp2, rent2, tow2, vin"& _ 
                "3, year3, make3, model3, style3, coll3, comp3, rent3, tow3, vin4, year4, make4, "& _ 
                "model4, style4, coll4, comp4, rent4, tow4, make1Index, model1Index, style1Index,"& _ 
                " make2Index, model2Index, style2Index, make3Index, model3Index, style3Index, make"& _ 
                "4Index, model4Index, style4Index, quoteStatus, policyNum, fileNum, companyID, age"& _ 
                "ntID, premium, companyFee, agencyFee, agencyCommission, agentCommission, downPaym"& _ 
                "ent, monthlyPayment, polCanDate, businessName, uec, DnPayType, Coverage, email, "& _ 
                "sellDate, clientEmail, Assoc, aaClientID, AAcid, AApid, agencyID, cellPhone, othe"& _ 
                "rPhone, agentPaid, MAddLine1, MAddCity, MAddSt, MAddZip, policyNum2, Carrier1, Ca"& _ 
                "rrier2, pmtDueDay, directDebit, pmtType, clientNote, drExclude1, drExclude2, drEx"& _ 
                "clude3, drExclude4, drSR22_1, drSR22_2, drSR22_3, drSR22_4, id FROM dbo.bridgeInf"& _ 
                "o"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As ipmainDataSet.bridgeInfoDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As ipmainDataSet.bridgeInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ipmainDataSet.bridgeInfoDataTable = New ipmainDataSet.bridgeInfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As ipmainDataSet.bridgeInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As ipmainDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "bridgeInfo")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
