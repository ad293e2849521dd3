Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bridgeInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.AAcidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAcid' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.AAcidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AApid() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.AApidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AApid' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.AApidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.agencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencyID' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.agencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.cellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cellPhone' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.cellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property otherPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.otherPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otherPhone' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.otherPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentPaid() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.agentPaidColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentPaid' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.agentPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.MAddLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddLine1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.MAddLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.MAddCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddCity' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.MAddCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddSt() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.MAddStColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddSt' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.MAddStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddZip() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.MAddZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddZip' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.MAddZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.policyNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyNum2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.policyNum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carrier1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.Carrier1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.Carrier1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carrier2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.Carrier2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.Carrier2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmtDueDay() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.pmtDueDayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmtDueDay' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.pmtDueDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property directDebit() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.directDebitColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'directDebit' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.directDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmtType() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.pmtTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmtType' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.pmtTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientNote() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.clientNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientNote' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.clientNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drExclude1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drExclude1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude2() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drExclude2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drExclude2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drExclude3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drExclude3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude4() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drExclude4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drExclude4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drSR22_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drSR22_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drSR22_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drSR22_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drSR22_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drSR22_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_4() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.drSR22_4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.drSR22_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyEffDateNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyEffDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyEffDateNull()
            Me(Me.tablebridgeInfo.policyEffDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyTermNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyTermNull()
            Me(Me.tablebridgeInfo.policyTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyTermIndexNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyTermIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyTermIndexNull()
            Me(Me.tablebridgeInfo.policyTermIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyExpDateNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyExpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyExpDateNull()
            Me(Me.tablebridgeInfo.policyExpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyRenDateNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyRenDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyRenDateNull()
            Me(Me.tablebridgeInfo.policyRenDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyTypeNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyTypeNull()
            Me(Me.tablebridgeInfo.policyTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspolicyTypeIndexNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.policyTypeIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpolicyTypeIndexNull()
            Me(Me.tablebridgeInfo.policyTypeIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsapplicantNameNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.applicantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetapplicantNameNull()
            Me(Me.tablebridgeInfo.applicantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddressStreetNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.addressStreetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddressStreetNull()
            Me(Me.tablebridgeInfo.addressStreetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddressCityNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.addressCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddressCityNull()
            Me(Me.tablebridgeInfo.addressCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddressStateNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.addressStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddressStateNull()
            Me(Me.tablebridgeInfo.addressStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsaddressZipNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.addressZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetaddressZipNull()
            Me(Me.tablebridgeInfo.addressZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IshomePhoneNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.homePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SethomePhoneNull()
            Me(Me.tablebridgeInfo.homePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsworkPhoneNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.workPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetworkPhoneNull()
            Me(Me.tablebridgeInfo.workPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsownHomeNull() As Boolean
            Return Me.IsNull(Me.tablebridgeInfo.ownHomeColumn)
        End Function
        
    End Class
    
End Class
