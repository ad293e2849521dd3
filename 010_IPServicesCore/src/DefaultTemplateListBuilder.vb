' Builds the fixed list of five default letter-template records, each pairing a display name with
' the file name that also selects its embedded resource text.
Imports IPCoreLib

Public Class DefaultTemplateListBuilder
    Public Shared Function BuildDefaultTemplateList() As List(Of Supplemental)
        Dim result As New List(Of Supplemental)
        result.Add(CreateLetterTemplateSupplemental("New Business Letter", "newbusiness.rtf"))
        result.Add(CreateLetterTemplateSupplemental("Cancellation Notice Letter", "cancel.rtf"))
        result.Add(CreateLetterTemplateSupplemental("Reinstatement Letter", "reinstate.rtf"))
        result.Add(CreateLetterTemplateSupplemental("Renewal Reminder Letter", "renewal.rtf"))
        result.Add(CreateLetterTemplateSupplemental("Renewed Letter", "renewed.rtf"))

        Return result
    End Function

    ''' <summary>
    ''' Each record starts unsaved and unowned, with -1 as record ID, owner ID and owner type, and
    ''' no private key, so the first upload runs without a key and storage supplies one.
    ''' </summary>
    Private Shared Function CreateLetterTemplateSupplemental(name As String, filename As String) As Supplemental
        Dim sup As New Supplemental()
        sup.DateCreated = Date.Now
        sup.DateModified = Date.Now
        sup.Deleted = False
        sup.DeletedBy = 0
        sup.Description = name
        sup.EmailFolder = Nothing
        sup.EmailUIDL = String.Empty
        sup.FileName = filename
        sup.Md5Hash = String.Empty
        sup.ObjectName = name
        sup.ObjectType = Supplemental.ObjectTypes.LetterTemplate
        sup.OwnerID = -1
        sup.OwnerType = CType(-1, Supplemental.OwnerTypes)
        sup.PrivateKey = Nothing
        sup.RecordID = -1

        Return sup
    End Function
End Class
