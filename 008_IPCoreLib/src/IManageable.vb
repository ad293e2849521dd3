''' <summary>
''' Shape of a stored record: an integer ID, created and modified dates, deletion marks,
''' cloud-upload flags, and conversion to and from XML text.
''' </summary>
Public Interface IManageable
    Property RecordID() As Integer
    Property DateCreated() As Date
    Property DateModified() As Date
    Property DeletedBy() As Integer
    Property Deleted() As Boolean
    Property FileInCloud() As Boolean
    Property UpLoadComplete() As Boolean
    Function FromXML(ByVal xml As String) As IManageable
    Function ToXML() As String
End Interface
