Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bridgeInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.ssn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.ssn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.fName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.fName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.lName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.lName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dob3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dob3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender3index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married3index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation3index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation3indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation3index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation3indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dl3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dl3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlstate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlstate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.ssn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.ssn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fName4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.fName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fName4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.fName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lName4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.lName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lName4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.lName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dob4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dob4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.gender4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender4index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.gender4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property married4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.married4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'married4index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.married4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation4index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.relation4indexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relation4index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.relation4indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dl4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dl4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dl4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlstate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlstate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlstate4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlstate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear1Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear1IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear1Index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear1IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear2Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear2IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear2Index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear2IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear3Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear3IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear3Index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear3IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dlyear4Index() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.dlyear4IndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dlyear4Index' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.dlyear4IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ssn4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.ssn4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssn4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.ssn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bodily() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.bodilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bodily' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.bodilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _property() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.propertyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'property' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.propertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medical() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.medicalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medical' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.medicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pip() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.pipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pip' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.pipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unbi() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.unbiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unbi' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.unbiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unpd() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.unpdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpd' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.unpdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uimbi() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.uimbiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uimbi' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.uimbiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
