''' <summary>
''' Holds one agency-fee commission record, with its payment and soft-delete fields, and offers
''' shared math for commission and prorated premium over a policy term. An instance is built either
''' with defaults or from a DataRow, and Clone gives a shallow memberwise copy. Unset dates are held
''' as IPTime.InvalidDate, and both calculators treat that value as "not supplied". The debugger
''' view shows AfeeAmt as Value and CommAmt as Premium.
''' </summary>
<DebuggerDisplay("Value = {AfeeAmt}, Premium = {CommAmt}, Date = {CommDate}")> _
Public Class AgencyFeeCommission
    Implements ICloneable

    ''' <summary>
    ''' Backing field for PdCheckNum; the setter normalizes every value written here.
    ''' </summary>
    Private _PdCheckNum As String

    Public Property ID As Integer
    Public Property AgentID As Integer
    Public Property AgencyID As Integer
    Public Property AfeeAmt As Double
    Public Property CommAmt As Double
    Public Property CommDate As Date
    Public Property PdAmount As Double
    Public Property Paid As Boolean
    Public Property rec As Boolean
    Public Property PdDate As Date
    Public Property PdCheckNum As String
        Set(ByVal value As String)
            ' Null or whitespace becomes an empty string; anything over 100 characters keeps only
            ' its first 100, so a 120-character value is stored as 100.
            If String.IsNullOrWhiteSpace(value) Then
                _PdCheckNum = String.Empty
            ElseIf value.Length > 100 Then
                _PdCheckNum = value.Substring(0, 100)
            Else
                _PdCheckNum = value
            End If
        End Set
        Get
            Return _PdCheckNum
        End Get
    End Property
    Public Property Notes As String
    Public Property Deleted As Boolean
    Public Property DeletedBy As Integer
    Public Property DeletedDate As Date
    Public Property PaymentID As Integer

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' MemberwiseClone copies each property value into a new instance, so the copy's fields can
        ' be changed without touching the original.
        Return DirectCast(MemberwiseClone(), AgencyFeeCommission)
    End Function

    ''' <summary>
    ''' PaymentID is not assigned here and stays at the Integer default of 0.
    ''' </summary>
    Public Sub New()
        ID = 0
        AgentID = 0
        AgencyID = 0
        AfeeAmt = 0
        CommAmt = 0
        CommDate = IPTime.InvalidDate
        PdAmount = 0
        Paid = False
        rec = False
        PdDate = IPTime.InvalidDate
        PdCheckNum = String.Empty
        Notes = String.Empty
        Deleted = False
        DeletedBy = 0
        DeletedDate = IPTime.InvalidDate
    End Sub

    ''' <summary>
    ''' ID and the three dates use CInt and CDate directly, so a DBNull in id, CommDate, pdDate or
    ''' deletedDate throws. The other integer fields fall back to -1, not the 0 the default
    ''' constructor uses. PaymentID is not read.
    ''' </summary>
    Public Sub New(ByVal r As DataRow)
        ID = CInt(r.Item("id"))
        AgentID = DataConvert.ToInt32(r.Item("Agentid"), -1)
        AgencyID = DataConvert.ToInt32(r.Item("Agencyid"), -1)
        AfeeAmt = DataConvert.ToDouble(r.Item("AfeeAmt"), 0)
        CommAmt = DataConvert.ToDouble(r.Item("CommAmt"), 0)
        CommDate = CDate(r.Item("CommDate"))
        PdAmount = DataConvert.ToDouble(r.Item("PdAmount"), 0)
        ' DBNull maps to False and any non-zero value maps to True.
        Paid = CBool(If(IsDBNull(r.Item("Paid")), False, Not (0 = r.Item("Paid"))))
        rec = CBool(If(IsDBNull(r.Item("rec")), False, Not (0 = r.Item("rec"))))
        PdDate = CDate(r.Item("pdDate"))
        PdCheckNum = DataConvert.ToString(r.Item("pdCheckNum"), String.Empty)
        Notes = DataConvert.ToString(r.Item("Notes"), String.Empty)
        Deleted = CBool(If(IsDBNull(r.Item("deleted")), False, Not (0 = r.Item("deleted"))))
        DeletedBy = DataConvert.ToInt32(r.Item("deletedBy"), -1)
        DeletedDate = CDate(r.Item("deletedDate"))
    End Sub

    ''' <summary>
    ''' Returns 0 if either policy date is invalid or the fee is 0. A prorated premium gets only the
    ''' rate applied. Otherwise the fee is spread per day over the term and charged for the days
    ''' from the endorsement to expiration, or for the full term if no endorsement date is given.
    ''' Example: 365-day term, fee 365, rate 0.1, endorsement 183 days before expiration gives 1 per
    ''' day, 0.1 commission per day, 18.3 in total. Math.Abs makes the order of the two dates
    ''' irrelevant.
    ''' </summary>
    Public Shared Function CalculateCommission(PolicyEffDate As Date, PolicyExpirationDate As Date, Rate As Double, AgencyFee As Double, IsPremiumProrated As Boolean, Optional EndorsementEffectiveDate As Date = #1/1/1900#) As Double
        If PolicyEffDate = IPTime.InvalidDate OrElse PolicyExpirationDate = IPTime.InvalidDate OrElse AgencyFee = 0 Then
            Return 0
        ElseIf IsPremiumProrated Then
            Return AgencyFee * Rate
        Else
            Dim TotalDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
            Dim ProratedDays As Integer = TotalDays
            If EndorsementEffectiveDate <> IPTime.InvalidDate Then ProratedDays = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))
            Dim DailyFee As Double = AgencyFee / TotalDays
            Dim DailyCommission As Double = DailyFee * Rate
            Return DailyCommission * ProratedDays
        End If
    End Function

    ''' <summary>
    ''' Uses the same per-day proration as CalculateCommission but applies no rate. A 365-day term,
    ''' fee 365 and 183 prorated days give 183.
    ''' </summary>
    Public Shared Function CalculateProratedPremium(PolicyEffDate As Date, PolicyExpirationDate As Date, EndorsementEffectiveDate As Date, AgencyFee As Double) As Double
        If PolicyEffDate = IPTime.InvalidDate OrElse PolicyExpirationDate = IPTime.InvalidDate OrElse AgencyFee = 0 Then
            Return 0
        Else
            Dim TotalDays As Integer = CInt(Math.Abs(DateDiff(DateInterval.Day, PolicyEffDate, PolicyExpirationDate)))
            Dim ProratedDays As Integer = TotalDays
            If EndorsementEffectiveDate <> IPTime.InvalidDate Then ProratedDays = CInt(Math.Abs(DateDiff(DateInterval.Day, EndorsementEffectiveDate, PolicyExpirationDate)))
            Dim DailyFee As Double = AgencyFee / TotalDays
            Return ProratedDays * DailyFee
        End If
    End Function
End Class
