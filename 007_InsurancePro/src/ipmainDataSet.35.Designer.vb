Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bridgeInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablebridgeInfo As bridgeInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property applicantName() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.applicantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'applicantName' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.applicantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressStreet() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.addressStreetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressStreet' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.addressStreetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.addressCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressCity' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.addressCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressState() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.addressStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressState' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.addressStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addressZip() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.addressZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addressZip' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.addressZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property homePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.homePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'homePhone' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.homePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property workPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.workPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workPhone' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.workPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ownHome() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.ownHomeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ownHome' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.ownHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorInsurance() As Short
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.priorInsuranceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorInsurance' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.priorInsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorMarket() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.priorMarketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorMarket' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.priorMarketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorMarketIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.priorMarketIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorMarketIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.priorMarketIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorLapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.priorLapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorLapse' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.priorLapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property priorLapseIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.priorLapseIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'priorLapseIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.priorLapseIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numDrivers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.numDriversColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numDrivers' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.numDriversColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numVeh() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.numVehColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numVeh' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.numVehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.fName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.fName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.lName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.lName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dob1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dob1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender1index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married1index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation1index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation1indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation1index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation1indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dl1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlstate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlstate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.ssn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.ssn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.fName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.fName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.lName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.lName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dob2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dob2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender2index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married2index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation2index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dl2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dl2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlstate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlstate2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
