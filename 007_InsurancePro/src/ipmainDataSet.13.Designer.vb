Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of clientInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnclientID = New Global.System.Data.DataColumn("clientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientID)
            Me.columnpolicyEffDate = New Global.System.Data.DataColumn("policyEffDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyEffDate)
            Me.columnpolicyTerm = New Global.System.Data.DataColumn("policyTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyTerm)
            Me.columnpolicyTermIndex = New Global.System.Data.DataColumn("policyTermIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyTermIndex)
            Me.columnpolicyExpDate = New Global.System.Data.DataColumn("policyExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyExpDate)
            Me.columnpolicyRenDate = New Global.System.Data.DataColumn("policyRenDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyRenDate)
            Me.columnpolicyType = New Global.System.Data.DataColumn("policyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyType)
            Me.columnpolicyTypeIndex = New Global.System.Data.DataColumn("policyTypeIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyTypeIndex)
            Me.columnapplicantName = New Global.System.Data.DataColumn("applicantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapplicantName)
            Me.columnaddressStreet = New Global.System.Data.DataColumn("addressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddressStreet)
            Me.columnaddressCity = New Global.System.Data.DataColumn("addressCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddressCity)
            Me.columnaddressState = New Global.System.Data.DataColumn("addressState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddressState)
            Me.columnaddressZip = New Global.System.Data.DataColumn("addressZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddressZip)
            Me.columnhomePhone = New Global.System.Data.DataColumn("homePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhomePhone)
            Me.columnworkPhone = New Global.System.Data.DataColumn("workPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnworkPhone)
            Me.columnownHome = New Global.System.Data.DataColumn("ownHome", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnownHome)
            Me.columnpriorInsurance = New Global.System.Data.DataColumn("priorInsurance", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriorInsurance)
            Me.columnpriorMarket = New Global.System.Data.DataColumn("priorMarket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriorMarket)
            Me.columnpriorMarketIndex = New Global.System.Data.DataColumn("priorMarketIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriorMarketIndex)
            Me.columnpriorLapse = New Global.System.Data.DataColumn("priorLapse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriorLapse)
            Me.columnpriorLapseIndex = New Global.System.Data.DataColumn("priorLapseIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriorLapseIndex)
            Me.columnnumDrivers = New Global.System.Data.DataColumn("numDrivers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumDrivers)
            Me.columnnumVeh = New Global.System.Data.DataColumn("numVeh", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumVeh)
            Me.columnfName1 = New Global.System.Data.DataColumn("fName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfName1)
            Me.columnlName1 = New Global.System.Data.DataColumn("lName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlName1)
            Me.columndob1 = New Global.System.Data.DataColumn("dob1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob1)
            Me.columngender1 = New Global.System.Data.DataColumn("gender1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender1)
            Me.columngender1index = New Global.System.Data.DataColumn("gender1index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender1index)
            Me.columnmarried1 = New Global.System.Data.DataColumn("married1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried1)
            Me.columnmarried1index = New Global.System.Data.DataColumn("married1index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried1index)
            Me.columnrelation1 = New Global.System.Data.DataColumn("relation1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation1)
            Me.columnrelation1index = New Global.System.Data.DataColumn("relation1index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation1index)
            Me.columndl1 = New Global.System.Data.DataColumn("dl1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndl1)
            Me.columndlstate1 = New Global.System.Data.DataColumn("dlstate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlstate1)
            Me.columndlyear1 = New Global.System.Data.DataColumn("dlyear1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear1)
            Me.columnssn1 = New Global.System.Data.DataColumn("ssn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssn1)
            Me.columnfName2 = New Global.System.Data.DataColumn("fName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfName2)
            Me.columnlName2 = New Global.System.Data.DataColumn("lName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlName2)
            Me.columndob2 = New Global.System.Data.DataColumn("dob2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob2)
            Me.columngender2 = New Global.System.Data.DataColumn("gender2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender2)
            Me.columnmarried2 = New Global.System.Data.DataColumn("married2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried2)
            Me.columnrelation2 = New Global.System.Data.DataColumn("relation2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation2)
            Me.columngender2index = New Global.System.Data.DataColumn("gender2index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender2index)
            Me.columnmarried2index = New Global.System.Data.DataColumn("married2index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried2index)
            Me.columnrelation2index = New Global.System.Data.DataColumn("relation2index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation2index)
            Me.columndl2 = New Global.System.Data.DataColumn("dl2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndl2)
            Me.columndlstate2 = New Global.System.Data.DataColumn("dlstate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlstate2)
            Me.columndlyear2 = New Global.System.Data.DataColumn("dlyear2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear2)
            Me.columnssn2 = New Global.System.Data.DataColumn("ssn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssn2)
            Me.columnfName3 = New Global.System.Data.DataColumn("fName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfName3)
            Me.columnlName3 = New Global.System.Data.DataColumn("lName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlName3)
            Me.columndob3 = New Global.System.Data.DataColumn("dob3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob3)
            Me.columngender3 = New Global.System.Data.DataColumn("gender3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender3)
            Me.columnmarried3 = New Global.System.Data.DataColumn("married3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried3)
            Me.columnrelation3 = New Global.System.Data.DataColumn("relation3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation3)
            Me.columngender3index = New Global.System.Data.DataColumn("gender3index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender3index)
            Me.columnmarried3index = New Global.System.Data.DataColumn("married3index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried3index)
            Me.columnrelation3index = New Global.System.Data.DataColumn("relation3index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation3index)
            Me.columndl3 = New Global.System.Data.DataColumn("dl3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndl3)
            Me.columndlstate3 = New Global.System.Data.DataColumn("dlstate3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlstate3)
            Me.columndlyear3 = New Global.System.Data.DataColumn("dlyear3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear3)
            Me.columnssn3 = New Global.System.Data.DataColumn("ssn3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssn3)
            Me.columnfName4 = New Global.System.Data.DataColumn("fName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfName4)
            Me.columnlName4 = New Global.System.Data.DataColumn("lName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlName4)
            Me.columndob4 = New Global.System.Data.DataColumn("dob4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob4)
            Me.columngender4 = New Global.System.Data.DataColumn("gender4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender4)
            Me.columnmarried4 = New Global.System.Data.DataColumn("married4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried4)
            Me.columnrelation4 = New Global.System.Data.DataColumn("relation4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation4)
            Me.columngender4index = New Global.System.Data.DataColumn("gender4index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender4index)
            Me.columnmarried4index = New Global.System.Data.DataColumn("married4index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarried4index)
            Me.columnrelation4index = New Global.System.Data.DataColumn("relation4index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelation4index)
            Me.columndl4 = New Global.System.Data.DataColumn("dl4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndl4)
            Me.columndlstate4 = New Global.System.Data.DataColumn("dlstate4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlstate4)
            Me.columndlyear4 = New Global.System.Data.DataColumn("dlyear4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear4)
            Me.columndlyear1Index = New Global.System.Data.DataColumn("dlyear1Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear1Index)
            Me.columndlyear2Index = New Global.System.Data.DataColumn("dlyear2Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear2Index)
            Me.columndlyear3Index = New Global.System.Data.DataColumn("dlyear3Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear3Index)
            Me.columndlyear4Index = New Global.System.Data.DataColumn("dlyear4Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndlyear4Index)
            Me.columnssn4 = New Global.System.Data.DataColumn("ssn4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssn4)
            Me.columnbodily = New Global.System.Data.DataColumn("bodily", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbodily)
            Me.columnproperty = New Global.System.Data.DataColumn("property", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnproperty.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "propertyColumn")
            Me.columnproperty.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnproperty")
            Me.columnproperty.ExtendedProperties.Add("Generator_UserColumnName", "property")
            MyBase.Columns.Add(Me.columnproperty)
            Me.columnmedical = New Global.System.Data.DataColumn("medical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedical)
            Me.columnpip = New Global.System.Data.DataColumn("pip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpip)
            Me.columnunbi = New Global.System.Data.DataColumn("unbi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunbi)
            Me.columnunpd = New Global.System.Data.DataColumn("unpd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunpd)
            Me.columnbodilyIndex = New Global.System.Data.DataColumn("bodilyIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbodilyIndex)
            Me.columnpropertyIndex = New Global.System.Data.DataColumn("propertyIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpropertyIndex)
            Me.columnmedicalIndex = New Global.System.Data.DataColumn("medicalIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedicalIndex)
            Me.columnpipIndex = New Global.System.Data.DataColumn("pipIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpipIndex)
            Me.columnunbiIndex = New Global.System.Data.DataColumn("unbiIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunbiIndex)
            Me.columnunpdIndex = New Global.System.Data.DataColumn("unpdIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunpdIndex)
            Me.columnvin1 = New Global.System.Data.DataColumn("vin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin1)
            Me.columnyear1 = New Global.System.Data.DataColumn("year1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear1)
            Me.columnmake1 = New Global.System.Data.DataColumn("make1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake1)
            Me.columnmodel1 = New Global.System.Data.DataColumn("model1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel1)
            Me.columnstyle1 = New Global.System.Data.DataColumn("style1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle1)
            Me.columncoll1 = New Global.System.Data.DataColumn("coll1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoll1)
            Me.columncomp1 = New Global.System.Data.DataColumn("comp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp1)
            Me.columnrent1 = New Global.System.Data.DataColumn("rent1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrent1)
            Me.columntow1 = New Global.System.Data.DataColumn("tow1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntow1)
            Me.columnvin2 = New Global.System.Data.DataColumn("vin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin2)
            Me.columnyear2 = New Global.System.Data.DataColumn("year2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear2)
            Me.columnmake2 = New Global.System.Data.DataColumn("make2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake2)
            Me.columnmodel2 = New Global.System.Data.DataColumn("model2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel2)
            Me.columnstyle2 = New Global.System.Data.DataColumn("style2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle2)
            Me.columncoll2 = New Global.System.Data.DataColumn("coll2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoll2)
            Me.columncomp2 = New Global.System.Data.DataColumn("comp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp2)
            Me.columnrent2 = New Global.System.Data.DataColumn("rent2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrent2)
            Me.columntow2 = New Global.System.Data.DataColumn("tow2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntow2)
            Me.columnvin3 = New Global.System.Data.DataColumn("vin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin3)
            Me.columnyear3 = New Global.System.Data.DataColumn("year3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear3)
            Me.columnmake3 = New Global.System.Data.DataColumn("make3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake3)
            Me.columnmodel3 = New Global.System.Data.DataColumn("model3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel3)
            Me.columnstyle3 = New Global.System.Data.DataColumn("style3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle3)
            Me.columncoll3 = New Global.System.Data.DataColumn("coll3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoll3)
            Me.columncomp3 = New Global.System.Data.DataColumn("comp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp3)
            Me.columnrent3 = New Global.System.Data.DataColumn("rent3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrent3)
            Me.columntow3 = New Global.System.Data.DataColumn("tow3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntow3)
            Me.columnvin4 = New Global.System.Data.DataColumn("vin4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin4)
            Me.columnyear4 = New Global.System.Data.DataColumn("year4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear4)
            Me.columnmake4 = New Global.System.Data.DataColumn("make4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake4)
            Me.columnmodel4 = New Global.System.Data.DataColumn("model4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel4)
            Me.columnstyle4 = New Global.System.Data.DataColumn("style4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle4)
            Me.columncoll4 = New Global.System.Data.DataColumn("coll4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoll4)
            Me.columncomp4 = New Global.System.Data.DataColumn("comp4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomp4)
            Me.columnrent4 = New Global.System.Data.DataColumn("rent4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrent4)
            Me.columntow4 = New Global.System.Data.DataColumn("tow4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntow4)
            Me.columnmake1Index = New Global.System.Data.DataColumn("make1Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake1Index)
            Me.columnmodel1Index = New Global.System.Data.DataColumn("model1Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel1Index)
            Me.columnstyle1Index = New Global.System.Data.DataColumn("style1Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle1Index)
            Me.columnmake2Index = New Global.System.Data.DataColumn("make2Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake2Index)
            Me.columnmodel2Index = New Global.System.Data.DataColumn("model2Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel2Index)
            Me.columnstyle2Index = New Global.System.Data.DataColumn("style2Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle2Index)
            Me.columnmake3Index = New Global.System.Data.DataColumn("make3Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake3Index)
            Me.columnmodel3Index = New Global.System.Data.DataColumn("model3Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel3Index)
            Me.columnstyle3Index = New Global.System.Data.DataColumn("style3Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle3Index)
            Me.columnmake4Index = New Global.System.Data.DataColumn("make4Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmake4Index)
            Me.columnmodel4Index = New Global.System.Data.DataColumn("model4Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel4Index)
            Me.columnstyle4Index = New Global.System.Data.DataColumn("style4Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstyle4Index)
            Me.columnquoteStatus = New Global.System.Data.DataColumn("quoteStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoteStatus)
            Me.columnpolicyNum = New Global.System.Data.DataColumn("policyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyNum)
            Me.columnfileNum = New Global.System.Data.DataColumn("fileNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfileNum)
            Me.columncompanyID = New Global.System.Data.DataColumn("companyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyID)
            Me.columnagentID = New Global.System.Data.DataColumn("agentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentID)
            Me.columnpremium = New Global.System.Data.DataColumn("premium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpremium)
            Me.columncompanyFee = New Global.System.Data.DataColumn("companyFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompanyFee)
            Me.columnagencyFee = New Global.System.Data.DataColumn("agencyFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyFee)
            Me.columnagencyCommission = New Global.System.Data.DataColumn("agencyCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyCommission)
            Me.columnagentCommission = New Global.System.Data.DataColumn("agentCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentCommission)
            Me.columndownPayment = New Global.System.Data.DataColumn("downPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndownPayment)
            Me.columnmonthlyPayment = New Global.System.Data.DataColumn("monthlyPayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonthlyPayment)
            Me.columnpolCanDate = New Global.System.Data.DataColumn("polCanDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolCanDate)
            Me.columnbusinessName = New Global.System.Data.DataColumn("businessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusinessName)
            Me.columnuec = New Global.System.Data.DataColumn("uec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuec)
            Me.columnDnPayType = New Global.System.Data.DataColumn("DnPayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDnPayType)
            Me.columnCoverage = New Global.System.Data.DataColumn("Coverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoverage)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnsellDate = New Global.System.Data.DataColumn("sellDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsellDate)
            Me.columnclientEmail = New Global.System.Data.DataColumn("clientEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientEmail)
            Me.columnAssoc = New Global.System.Data.DataColumn("Assoc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssoc)
            Me.columnaaClientID = New Global.System.Data.DataColumn("aaClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaaClientID)
            Me.columnAAcid = New Global.System.Data.DataColumn("AAcid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAAcid)
            Me.columnAApid = New Global.System.Data.DataColumn("AApid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAApid)
            Me.columnagencyID = New Global.System.Data.DataColumn("agencyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagencyID)
            Me.columncellPhone = New Global.System.Data.DataColumn("cellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncellPhone)
            Me.columnotherPhone = New Global.System.Data.DataColumn("otherPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotherPhone)
            Me.columnagentPaid = New Global.System.Data.DataColumn("agentPaid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentPaid)
            Me.columnMAddLine1 = New Global.System.Data.DataColumn("MAddLine1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAddLine1)
            Me.columnMAddCity = New Global.System.Data.DataColumn("MAddCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAddCity)
            Me.columnMAddSt = New Global.System.Data.DataColumn("MAddSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAddSt)
            Me.columnMAddZip = New Global.System.Data.DataColumn("MAddZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAddZip)
            Me.columnpolicyNum2 = New Global.System.Data.DataColumn("policyNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpolicyNum2)
            Me.columnCarrier1 = New Global.System.Data.DataColumn("Carrier1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier1)
            Me.columnCarrier2 = New Global.System.Data.DataColumn("Carrier2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier2)
            Me.columnpmtDueDay = New Global.System.Data.DataColumn("pmtDueDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmtDueDay)
            Me.columndirectDebit = New Global.System.Data.DataColumn("directDebit", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndirectDebit)
            Me.columnpmtType = New Global.System.Data.DataColumn("pmtType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpmtType)
            Me.columnclientNote = New Global.System.Data.DataColumn("clientNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientNote)
            Me.columnSearchName = New Global.System.Data.DataColumn("SearchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchName)
            Me.columnedited = New Global.System.Data.DataColumn("edited", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedited)
            Me.columnfinCo = New Global.System.Data.DataColumn("finCo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinCo)
            Me.columndateCreated = New Global.System.Data.DataColumn("dateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateCreated)
            Me.columndateModified = New Global.System.Data.DataColumn("dateModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateModified)
            Me.columndateAccessed = New Global.System.Data.DataColumn("dateAccessed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateAccessed)
            Me.columnagentID2 = New Global.System.Data.DataColumn("agentID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentID2)
            Me.columnagentCommission2 = New Global.System.Data.DataColumn("agentCommission2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentCommission2)
            Me.columndrExclude1 = New Global.System.Data.DataColumn("drExclude1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrExclude1)
            Me.columndrExclude2 = New Global.System.Data.DataColumn("drExclude2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrExclude2)
            Me.columndrExclude3 = New Global.System.Data.DataColumn("drExclude3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrExclude3)
            Me.columndrExclude4 = New Global.System.Data.DataColumn("drExclude4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrExclude4)
            Me.columndrSR22_1 = New Global.System.Data.DataColumn("drSR22_1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrSR22_1)
            Me.columndrSR22_2 = New Global.System.Data.DataColumn("drSR22_2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrSR22_2)
            Me.columndrSR22_3 = New Global.System.Data.DataColumn("drSR22_3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrSR22_3)
            Me.columndrSR22_4 = New Global.System.Data.DataColumn("drSR22_4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrSR22_4)
            Me.columnueprem = New Global.System.Data.DataColumn("ueprem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnueprem)
            Me.columnueCommAg1 = New Global.System.Data.DataColumn("ueCommAg1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnueCommAg1)
            Me.columnueCommAg2 = New Global.System.Data.DataColumn("ueCommAg2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnueCommAg2)
            Me.columnagentPaid2 = New Global.System.Data.DataColumn("agentPaid2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagentPaid2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclientID}, true))
            Me.columnclientID.AutoIncrement = true
            Me.columnclientID.AllowDBNull = false
            Me.columnclientID.ReadOnly = true
            Me.columnclientID.Unique = true
            Me.columnpolicyTerm.MaxLength = 20
            Me.columnpolicyType.MaxLength = 20
            Me.columnapplicantName.MaxLength = 40
            Me.columnaddressStreet.MaxLength = 60
            Me.columnaddressCity.MaxLength = 20
            Me.columnaddressState.MaxLength = 10
            Me.columnaddressZip.MaxLength = 10
            Me.columnhomePhone.MaxLength = 15
            Me.columnworkPhone.MaxLength = 15
            Me.columnpriorMarket.MaxLength = 50
            Me.columnpriorLapse.MaxLength = 50
            Me.columnfName1.MaxLength = 20
            Me.columnlName1.MaxLength = 20
            Me.columndob1.MaxLength = 10
            Me.columngender1.MaxLength = 6
            Me.columnmarried1.MaxLength = 10
            Me.columnrelation1.MaxLength = 10
            Me.columndl1.MaxLength = 15
            Me.columndlstate1.MaxLength = 10
            Me.columndlyear1.MaxLength = 10
            Me.columnssn1.MaxLength = 12
            Me.columnfName2.MaxLength = 20
            Me.columnlName2.MaxLength = 20
            Me.columndob2.MaxLength = 10
            Me.columngender2.MaxLength = 6
            Me.columnmarried2.MaxLength = 10
            Me.columnrelation2.MaxLength = 10
            Me.columndl2.MaxLength = 15
            Me.columndlstate2.MaxLength = 10
            Me.columndlyear2.MaxLength = 10
            Me.columnssn2.MaxLength = 12
            Me.columnfName3.MaxLength = 20
            Me.columnlName3.MaxLength = 20
            Me.columndob3.MaxLength = 10
            Me.columngender3.MaxLength = 6
            Me.columnmarried3.MaxLength = 10
            Me.columnrelation3.MaxLength = 10
            Me.columndl3.MaxLength = 15
            Me.columndlstate3.MaxLength = 10
            Me.columndlyear3.MaxLength = 10
            Me.columnssn3.MaxLength = 12
            Me.columnfName4.MaxLength = 20
            Me.columnlName4.MaxLength = 20
            Me.columndob4.MaxLength = 10
            Me.columngender4.MaxLength = 6
            Me.columnmarried4.MaxLength = 10
            Me.columnrelation4.MaxLength = 10
            Me.columndl4.MaxLength = 15
            Me.columndlstate4.MaxLength = 10
            Me.columndlyear4.MaxLength = 10
            Me.columnssn4.MaxLength = 12
            Me.columnbodily.MaxLength = 10
            Me.columnproperty.MaxLength = 10
            Me.columnmedical.MaxLength = 10
            Me.columnpip.MaxLength = 10
            Me.columnunbi.MaxLength = 10
            Me.columnunpd.MaxLength = 10
            Me.columnvin1.MaxLength = 20
            Me.columnyear1.MaxLength = 4
            Me.columnmake1.MaxLength = 20
            Me.columnmodel1.MaxLength = 20
            Me.columnstyle1.MaxLength = 20
            Me.columncoll1.MaxLength = 10
            Me.columncomp1.MaxLength = 10
            Me.columnrent1.MaxLength = 10
            Me.columntow1.MaxLength = 10
            Me.columnvin2.MaxLength = 20
            Me.columnyear2.MaxLength = 4
            Me.columnmake2.MaxLength = 20
            Me.columnmodel2.MaxLength = 20
            Me.columnstyle2.MaxLength = 20
            Me.columncoll2.MaxLength = 10
            Me.columncomp2.MaxLength = 10
            Me.columnrent2.MaxLength = 10
            Me.columntow2.MaxLength = 10
            Me.columnvin3.MaxLength = 20
            Me.columnyear3.MaxLength = 4
            Me.columnmake3.MaxLength = 20
            Me.columnmodel3.MaxLength = 20
            Me.columnstyle3.MaxLength = 20
            Me.columncoll3.MaxLength = 10
            Me.columncomp3.MaxLength = 10
            Me.columnrent3.MaxLength = 10
            Me.columntow3.MaxLength = 10
            Me.columnvin4.MaxLength = 20
            Me.columnyear4.MaxLength = 4
            Me.columnmake4.MaxLength = 20
            Me.columnmodel4.MaxLength = 20
            Me.columnstyle4.MaxLength = 20
            Me.columncoll4.MaxLength = 10
            Me.columncomp4.MaxLength = 10
            Me.columnrent4.MaxLength = 10
            Me.columntow4.MaxLength = 10
            Me.columnquoteStatus.MaxLength = 10
            Me.columnpolicyNum.MaxLength = 15
            Me.columnfileNum.MaxLength = 50
            Me.columnbusinessName.MaxLength = 100
            Me.columnDnPayType.MaxLength = 255
            Me.columnCoverage.MaxLength = 255
            Me.columnemail.MaxLength = 100
            Me.columnclientEmail.MaxLength = 200
            Me.columnAAcid.MaxLength = 10
            Me.columnAApid.MaxLength = 10
            Me.columncellPhone.MaxLength = 20
            Me.columnotherPhone.MaxLength = 20
            Me.columnMAddLine1.MaxLength = 250
            Me.columnMAddCity.MaxLength = 50
            Me.columnMAddSt.MaxLength = 25
            Me.columnMAddZip.MaxLength = 10
            Me.columnpolicyNum2.MaxLength = 50
            Me.columnCarrier1.MaxLength = 100
            Me.columnCarrier2.MaxLength = 100
            Me.columnclientNote.MaxLength = 1073741823
            Me.columnSearchName.MaxLength = 250
            Me.columnfinCo.MaxLength = 250
        End Sub
        
    End Class
    
End Class
