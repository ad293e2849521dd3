Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class checkSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnamountTopNull()
            Me(Me.tablecheckSettings.namountTopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnamountLeftNull() As Boolean
            Return Me.IsNull(Me.tablecheckSettings.namountLeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnamountLeftNull()
            Me(Me.tablecheckSettings.namountLeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IswamountTopNull() As Boolean
            Return Me.IsNull(Me.tablecheckSettings.wamountTopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetwamountTopNull()
            Me(Me.tablecheckSettings.wamountTopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IswamountLeftNull() As Boolean
            Return Me.IsNull(Me.tablecheckSettings.wamountLeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetwamountLeftNull()
            Me(Me.tablecheckSettings.wamountLeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmemoTopNull() As Boolean
            Return Me.IsNull(Me.tablecheckSettings.memoTopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmemoTopNull()
            Me(Me.tablecheckSettings.memoTopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmemoLeftNull() As Boolean
            Return Me.IsNull(Me.tablecheckSettings.memoLeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmemoLeftNull()
            Me(Me.tablecheckSettings.memoLeftColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class clientInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableclientInfo As clientInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclientInfo = CType(Me.Table,clientInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clientID() As Integer
            Get
                Return CType(Me(Me.tableclientInfo.clientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableclientInfo.clientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyEffDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyEffDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyEffDate' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyEffDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyTerm() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyTermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyTerm' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyTermIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyTermIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyTermIndex' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyTermIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyExpDate' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyRenDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyRenDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyRenDate' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyRenDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyType' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property policyTypeIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.policyTypeIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'policyTypeIndex' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.policyTypeIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property applicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.applicantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'applicantName' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.applicantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.addressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressStreet' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.addressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.addressCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressCity' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.addressCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressState() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.addressStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressState' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.addressStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.addressZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressZip' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.addressZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property homePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.homePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'homePhone' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.homePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property workPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.workPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workPhone' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.workPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ownHome() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.ownHomeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ownHome' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.ownHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorInsurance() As Short
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.priorInsuranceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorInsurance' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.priorInsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorMarket() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.priorMarketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorMarket' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.priorMarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorMarketIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.priorMarketIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorMarketIndex' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.priorMarketIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorLapse() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.priorLapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorLapse' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.priorLapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorLapseIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.priorLapseIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorLapseIndex' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.priorLapseIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numDrivers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.numDriversColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numDrivers' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.numDriversColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numVeh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.numVehColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numVeh' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.numVehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.fName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.fName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.lName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.lName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dob1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender1index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married1index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation1index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dl1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlstate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlstate1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
