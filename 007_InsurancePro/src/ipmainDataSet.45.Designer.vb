Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.uecColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uec' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.uecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnPayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.DnPayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DnPayType' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.DnPayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coverage() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.CoverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coverage' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.CoverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sellDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.sellDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sellDate' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.sellDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.clientEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientEmail' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.clientEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Assoc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.AssocColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assoc' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.AssocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aaClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.aaClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aaClientID' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.aaClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AAcid() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.AAcidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AAcid' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.AAcidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AApid() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.AApidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AApid' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.AApidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencyID' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.cellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cellPhone' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.cellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property otherPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.otherPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otherPhone' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.otherPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentPaid() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agentPaidColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentPaid' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agentPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.MAddLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddLine1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.MAddLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.MAddCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddCity' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.MAddCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddSt() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.MAddStColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddSt' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.MAddStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAddZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.MAddZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAddZip' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.MAddZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyNum2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyNum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carrier1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.Carrier1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.Carrier1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carrier2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.Carrier2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.Carrier2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmtDueDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.pmtDueDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmtDueDay' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.pmtDueDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property directDebit() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.directDebitColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'directDebit' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.directDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pmtType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.pmtTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pmtType' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.pmtTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.clientNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientNote' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.clientNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SearchName() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.SearchNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SearchName' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.SearchNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property edited() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.editedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edited' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.editedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property finCo() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.finCoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'finCo' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.finCoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateCreated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dateCreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateCreated' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateModified() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dateModifiedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateModified' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dateModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dateAccessed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dateAccessedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateAccessed' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dateAccessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentID2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agentID2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentID2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agentID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentCommission2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agentCommission2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentCommission2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agentCommission2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drExclude1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drExclude1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drExclude2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drExclude2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drExclude3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drExclude3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drExclude4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drExclude4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drExclude4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drExclude4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drSR22_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drSR22_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property drSR22_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.drSR22_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drSR22_2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.drSR22_2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
