''' <summary>
''' Holds query criteria for supplemental records, mostly as pairs of a Use flag and its value, so a
''' criterion counts only when its flag is set. The constructor turns every criterion off except the
''' row limit, which is on at 1000. It also sets the wildcard to "*" and starts the owner-type and
''' file-type lists empty rather than null. The two Should methods apply a date range only when its
''' flag is set and both bounds have values, so a one-sided range is ignored instead of being
''' treated as open-ended.
''' </summary>
Public Class SupplementalDbFilter
    Public UseCreatedDateRange As Boolean
    Public BeginCreatedDateRange As Date?
    Public EndCreatedDateRange As Date?
    Public UseIsDeleted As Boolean
    Public IsDeleted As Boolean
    Public UseDeletedDateRange As Boolean
    Public BeginDeletedDateRange As Date?
    Public EndDeletedDateRange As Date?
    Public UseFilename As Boolean
    Public Filename As String
    Public Wildcard As String
    Public UseOwnerId As Boolean
    Public OwnerId As Integer?
    Public UseOwnerType As Boolean
    Public OwnerType As List(Of Supplemental.OwnerTypes)
    Public UseFileType As Boolean
    Public FileType As List(Of Supplemental.ObjectTypes)
    Public UseDescription As Boolean
    Public Description As String
    Public UseObjectName As Boolean
    Public ObjectName As String
    Public UseLimitRestriction As Boolean
    Public LimitRestriction As Integer
    Public UseNotClause As Boolean
    Public UseRecordID As Boolean
    Public RecordID As Integer

    Public Sub New()
        UseCreatedDateRange = False
        UseIsDeleted = False
        UseDeletedDateRange = False
        UseFilename = False
        Wildcard = "*"
        UseOwnerId = False
        UseOwnerType = False
        OwnerType = New List(Of Supplemental.OwnerTypes)
        UseFileType = False
        FileType = New List(Of Supplemental.ObjectTypes)
        UseDescription = False
        UseLimitRestriction = True
        LimitRestriction = 1000
        UseNotClause = False
        UseRecordID = False
        RecordID = 0
    End Sub

    Public Function ShouldUseCreatedDateRange() As Boolean
        Return UseCreatedDateRange AndAlso BeginCreatedDateRange.HasValue AndAlso EndCreatedDateRange.HasValue
    End Function

    Public Function ShouldUseDeletedDateRange() As Boolean
        Return UseDeletedDateRange AndAlso BeginDeletedDateRange.HasValue AndAlso EndDeletedDateRange.HasValue
    End Function
End Class
