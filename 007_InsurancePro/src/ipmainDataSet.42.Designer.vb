Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class clientInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlyear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlyear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn1() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.ssn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn1' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.ssn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.fName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.fName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.lName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.lName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dob2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dob2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender2index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married2index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation2index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation2indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation2index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation2indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dl2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dl2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlstate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlstate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlyear2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlyear2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.ssn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn2' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.ssn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.fName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.fName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.lName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.lName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dob3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dob3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender3index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married3index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation3index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dl3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dl3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlstate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlstate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlyear3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlyear3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.ssn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn3' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.ssn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.fName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.fName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.lName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.lName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dob4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dob4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.gender4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender4index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.gender4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.married4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married4index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.married4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.relation4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation4index' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.relation4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dl4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlstate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlstate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear4() As String
            Get
                Try 
                    Return CType(Me(Me.tableclientInfo.dlyear4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear4' in table 'clientInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclientInfo.dlyear4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
