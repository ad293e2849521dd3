Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class agentInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableagentInfo As agentInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableagentInfo = CType(Me.Table,agentInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentID() As Integer
            Get
                Return CType(Me(Me.tableagentInfo.agentIDColumn),Integer)
            End Get
            Set
                Me(Me.tableagentInfo.agentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentName' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentAddressLine1' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentAddressLine2' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentAddressCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentAddressCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentAddressCity' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentAddressCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentAddressState() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentAddressStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentAddressState' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentAddressStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentAddressZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentAddressZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentAddressZip' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentAddressZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentPhone1' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentPhone2' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentNotes' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentPayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentPayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentPayType' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentPayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentRate' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentCommPercent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentCommPercentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentCommPercent' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentCommPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentActive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentActiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentActive' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property userID() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.userIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'userID' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.userIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adminAccess() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.adminAccessColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adminAccess' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.adminAccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessReport() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessReportColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessReport' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessDeletePay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessDeletePayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessDeletePay' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessDeletePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessDaily() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessDailyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessDaily' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessDailyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessSetupAgency() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessSetupAgencyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessSetupAgency' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessSetupAgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessReconcile() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessReconcileColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessReconcile' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessReconcileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessWriteCheck() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessWriteCheckColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessWriteCheck' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessWriteCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aaAgentID() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.aaAgentIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aaAgentID' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.aaAgentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agencyID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agencyIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agencyID' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agencyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property accessPost() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.accessPostColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accessPost' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.accessPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property logged() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.loggedColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logged' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.loggedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property signPic() As String
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.signPicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'signPic' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.signPicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prefill() As Short
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.prefillColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prefill' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.prefillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property agentFlatFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableagentInfo.agentFlatFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agentFlatFee' in table 'agentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableagentInfo.agentFlatFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentNameNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentNameNull()
            Me(Me.tableagentInfo.agentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentAddressLine1Null() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentAddressLine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentAddressLine1Null()
            Me(Me.tableagentInfo.agentAddressLine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentAddressLine2Null() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentAddressLine2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentAddressLine2Null()
            Me(Me.tableagentInfo.agentAddressLine2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentAddressCityNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentAddressCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentAddressCityNull()
            Me(Me.tableagentInfo.agentAddressCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentAddressStateNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentAddressStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentAddressStateNull()
            Me(Me.tableagentInfo.agentAddressStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentAddressZipNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentAddressZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentAddressZipNull()
            Me(Me.tableagentInfo.agentAddressZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentPhone1Null() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentPhone1Null()
            Me(Me.tableagentInfo.agentPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentPhone2Null() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentPhone2Null()
            Me(Me.tableagentInfo.agentPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentNotesNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentNotesNull()
            Me(Me.tableagentInfo.agentNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentPayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetagentPayTypeNull()
            Me(Me.tableagentInfo.agentPayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsagentRateNull() As Boolean
            Return Me.IsNull(Me.tableagentInfo.agentRateColumn)
        End Function
        
    End Class
    
End Class
