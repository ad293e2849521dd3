Namespace ListClasses

    ''' <summary>
    ''' An agent as offered in the policy screen's lists: shown by name.
    ''' </summary>
    Public Class AgentInfo
        Public Property RecordID As Integer = -1
        Public Property Name As String = String.Empty
        Public Property FlatFee As Double
        Public Property CommissionPercent As Double

        Public Sub New()
        End Sub

        Public Sub New(ByVal recordID As Integer, ByVal name As String, ByVal flatFee As Double, ByVal commissionPercent As Double)
            Me.RecordID = recordID
            Me.Name = name
            Me.FlatFee = flatFee
            Me.CommissionPercent = commissionPercent
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other As AgentInfo = TryCast(obj, AgentInfo)
            Return other IsNot Nothing AndAlso other.RecordID = RecordID
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return RecordID.GetHashCode
        End Function
    End Class

    ''' <summary>
    ''' A company as offered in the policy screen's lists: shown by name. CommissionBase tells
    ''' whether commission is figured on the base premium.
    ''' </summary>
    Public Class CompanyInfo
        Public Property RecordID As Integer = -1
        Public Property Name As String = String.Empty
        Public Property CommissionBase As Boolean
        Public Property CommissionPercent As Double
        Public Property MGA As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal recordID As Integer, ByVal name As String, ByVal commissionBase As Boolean, ByVal commissionPercent As Double, ByVal mga As Boolean)
            Me.RecordID = recordID
            Me.Name = name
            Me.CommissionBase = commissionBase
            Me.CommissionPercent = commissionPercent
            Me.MGA = mga
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other As CompanyInfo = TryCast(obj, CompanyInfo)
            Return other IsNot Nothing AndAlso other.RecordID = RecordID
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return RecordID.GetHashCode
        End Function
    End Class

    ''' <summary>
    ''' An office location as offered in the policy screen's lists: shown by its address.
    ''' </summary>
    Public Class AgencyInfo
        Public Property RecordID As Integer = -1
        Public Property Name As String = String.Empty
        Public Property Address As String = String.Empty
        Public Property AALocationID As String = String.Empty

        Public Sub New()
        End Sub

        Public Sub New(ByVal recordID As Integer, ByVal name As String, ByVal address As String, ByVal aaLocationID As String)
            Me.RecordID = recordID
            Me.Name = name
            Me.Address = address
            Me.AALocationID = aaLocationID
        End Sub

        Public Overrides Function ToString() As String
            Return Address
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim other As AgencyInfo = TryCast(obj, AgencyInfo)
            Return other IsNot Nothing AndAlso other.RecordID = RecordID
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return RecordID.GetHashCode
        End Function
    End Class

    ''' <summary>
    ''' One of the values a custom field offers; shown as the value.
    ''' </summary>
    Public Class CustomFieldDefaultValue
        Public Property Value As String = String.Empty

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As String)
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Value
        End Function
    End Class

    ''' <summary>
    ''' One changed property found by comparing a record with its earlier copy.
    ''' </summary>
    Public Class PropertyValueChange
        Public Property PropertyName As String = String.Empty
        Public Property OriginalValue As Object
        Public Property CurrentValue As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal propertyName As String, ByVal originalValue As Object, ByVal currentValue As Object)
            Me.PropertyName = propertyName
            Me.OriginalValue = originalValue
            Me.CurrentValue = currentValue
        End Sub

        Public Overrides Function ToString() As String
            Return String.Format("{0}: {1} -> {2}", PropertyName, OriginalValue, CurrentValue)
        End Function
    End Class

End Namespace
