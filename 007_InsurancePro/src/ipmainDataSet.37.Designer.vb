Option Strict Off
Option Explicit On

Partial Public Class ipmainDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bridgeInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uimpd() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.uimpdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uimpd' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.uimpdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bodilyIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.bodilyIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bodilyIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.bodilyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property propertyIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.propertyIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'propertyIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.propertyIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicalIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.medicalIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicalIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.medicalIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pipIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.pipIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pipIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.pipIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unbiIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.unbiIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unbiIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.unbiIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unpdIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.unpdIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpdIndex' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.unpdIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vin1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.vin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.vin1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.year1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.year1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.make1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.make1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.model1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.model1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.style1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.style1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coll1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.coll1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coll1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.coll1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comp1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.comp1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comp1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.comp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.rent1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.rent1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tow1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.tow1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tow1' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.tow1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vin2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.vin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.vin2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.year2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.year2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.make2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.make2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.model2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.model2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.style2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.style2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coll2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.coll2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coll2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.coll2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comp2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.comp2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comp2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.comp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.rent2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.rent2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tow2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.tow2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tow2' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.tow2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vin3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.vin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.vin3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.year3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.year3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.make3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.make3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.model3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.model3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.style3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.style3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coll3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.coll3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coll3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.coll3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comp3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.comp3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comp3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.comp3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.rent3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rent3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.rent3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tow3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.tow3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tow3' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.tow3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vin4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.vin4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.vin4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.year4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.year4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property make4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.make4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'make4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.make4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property model4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.model4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.model4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property style4() As String
            Get
                Try 
                    Return CType(Me(Me.tablebridgeInfo.style4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'style4' in table 'bridgeInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebridgeInfo.style4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
