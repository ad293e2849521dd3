''' <summary>
''' Common record shape: an integer ID, creation and change dates, deletion marks and an XML round
''' trip.
''' </summary>
Public Interface IManageable
    Property RecordID() As Integer
    Property DateCreated() As DateTime
    Property DateModified() As DateTime
    Property DeletedBy() As Integer
    Property Deleted() As Boolean
    Function FromXML(ByVal xml As String) As IManageable
    Function ToXML() As String
End Interface
