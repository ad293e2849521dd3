Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coll3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.coll3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coll3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.coll3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comp3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.comp3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comp3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.comp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.rent3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.rent3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tow3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.tow3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tow3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.tow3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vin4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.vin4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.vin4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.year4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.year4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.make4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.make4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.model4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.model4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.style4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.style4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coll4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.coll4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coll4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.coll4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comp4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.comp4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comp4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.comp4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.rent4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.rent4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tow4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.tow4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tow4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.tow4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make1Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.make1IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make1Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.make1IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model1Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.model1IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model1Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.model1IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style1Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.style1IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style1Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.style1IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make2Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.make2IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make2Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.make2IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model2Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.model2IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model2Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.model2IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style2Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.style2IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style2Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.style2IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make3Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.make3IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make3Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.make3IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model3Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.model3IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model3Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.model3IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style3Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.style3IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style3Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.style3IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make4Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.make4IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make4Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.make4IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model4Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.model4IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model4Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.model4IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style4Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.style4IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style4Index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.style4IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quoteStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.quoteStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quoteStatus' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.quoteStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyNum' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fileNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.fileNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fileNum' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.fileNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property companyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.companyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'companyID' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.companyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentID' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'premium' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property companyFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.companyFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'companyFee' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.companyFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agencyFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agencyFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencyFee' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agencyFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agencyCommission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agencyCommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencyCommission' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agencyCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentCommission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.agentCommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentCommission' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.agentCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property downPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.downPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'downPayment' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.downPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property monthlyPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.monthlyPaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monthlyPayment' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.monthlyPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property polCanDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.polCanDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'polCanDate' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.polCanDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property businessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.businessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'businessName' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.businessNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
