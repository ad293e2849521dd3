' Makes sure each built-in letter template exists both as a database record and as a file in cloud
' storage, and restores it from the application's embedded resources when it does not.
' ResetAgencyDefaultLettersIfNeeded loads the live letter-template records once, builds the
' default templates from DefaultTemplateListBuilder plus resource text, and hands each one to
' ResetLetterTemplateIfNeeded. That method probes storage under two names and picks a repair:
' upload and save, rename the stored file to the canonical name, or restore from scratch. Every
' path that uploads copies the private key returned by storage into the template's record before
' that record is saved.
Imports IPCoreLib
Imports System.IO

Public Class DefaultLetterChecker
	''' <summary>
	''' Pairs a database record describing a letter with the text uploaded for it; Content comes
	''' from a resource and may be Nothing when no resource matches.
	''' </summary>
	Private Class DefaultLetterTemplate
		Public Supplemental As Supplemental
		Public Content As String
	End Class


	'this function has to verify a bunch of cases to ensure that a correct default letters
	'is presetn in both the database and in storage:
	'1. if default letter is not in storage, upload it immediately from file
	'2. if default letter is on database, but not in storage, in which case upload it immediately from the resource file
	Public Shared Sub ResetAgencyDefaultLettersIfNeeded(ipconf As IPSystem, storage As CloudStorage)
		Dim fileTypes As New List(Of Supplemental.ObjectTypes) From { _
			Supplemental.ObjectTypes.LetterTemplate _
		}
		' Only non-deleted letter-template records are loaded, once, and the same list is searched
		' for every default template, so each lookup stays in memory.
		Dim lettersCurrentlyStoredOnDb As List(Of Supplemental) = SupplementalSqlDbPersistence.LoadSupplementals(ipconf, New SupplementalDbFilter() With _
		        {.FileType = fileTypes, .UseFileType = True, .IsDeleted = False, .UseIsDeleted = True})

		Dim defaultTemplates As List(Of DefaultLetterTemplate) = GetDefaultLetterTemplates()

		For Each defLetterTemplate As DefaultLetterTemplate In defaultTemplates
               Dim template As DefaultLetterTemplate = defLetterTemplate
               ResetLetterTemplateIfNeeded(ipconf, storage, template, lettersCurrentlyStoredOnDb)
		Next

	End Sub

       Private Shared Sub ResetLetterTemplateIfNeeded(ipconf As IPSystem, storage As CloudStorage, template As DefaultLetterTemplate, currentTemplates As IList(Of Supplemental))
           ' Matching is case-insensitive, so a record named "Cancel.rtf" still pairs with the
           ' default "cancel.rtf"; when nothing matches, supplementalTemplate is Nothing.
           Dim supplementalTemplate As Supplemental = currentTemplates.FirstOrDefault(Function(x) x.FileName.ToLower() = template.Supplemental.FileName.ToLower())
           Dim localFileExists As Boolean = True
           Dim supplementalMetaData As System.Collections.Specialized.NameValueCollection
           Dim letterExistsOnCloud As Boolean = True

           ' localFileExists only records whether storage returns metadata for the template's
           ' exact canonical file name; any exception counts as absent.
           Try
               storage.DownloadMetadata(template.Supplemental.FileName, ipconf.UniqueID)
           Catch
               localFileExists = False
           End Try

           ' Probes storage under the database record's own spelling of the name; when there is no
           ' record, reading FileName throws inside the Try, so letterExistsOnCloud also ends up
           ' False.
           Try
               supplementalMetaData = storage.DownloadMetadata(supplementalTemplate.FileName, ipconf.UniqueID).Metadata
           Catch ex As Exception
               letterExistsOnCloud = False
           End Try

           If localFileExists Then
               If supplementalTemplate Is Nothing Then
                   'file does not exist on database
                   UploadDefaultLetterTemplate(template, storage, ipconf)
                   UpdateDatabaseWithLetterTemplateUploaded(ipconf, template)
               Else
                   ' Renames only when the names differ by case alone, e.g. record "Cancel.rtf"
                   ' against template "cancel.rtf"; an exact match leaves everything as it is.
                   If supplementalTemplate.FileName <> template.Supplemental.FileName AndAlso supplementalTemplate.FileName.ToLower() = template.Supplemental.FileName.ToLower() Then
                       RenameFileOnStorage(ipconf, storage, template, supplementalTemplate, supplementalMetaData)
                   End If
               End If
           Else
               ' letterExistsOnCloud can be True here only when a record matched, because
               ' otherwise the second probe threw, so supplementalTemplate is not Nothing in this
               ' branch.
               If letterExistsOnCloud Then
                   ' With a stored key the existing file is downloaded and re-uploaded under the
                   ' canonical name; without one the resource text is uploaded instead.
                   If supplementalTemplate.PrivateKey IsNot Nothing Then
                       RenameFileOnStorage(ipconf, storage, template, supplementalTemplate, supplementalMetaData)
                   Else
                       UploadDefaultLetterTemplate(template, storage, ipconf)
                       If supplementalTemplate Is Nothing Then
                           supplementalTemplate.Deleted = True
                           supplementalTemplate.DeletedBy = -6
                           SupplementalSqlDbPersistence.Save(ipconf, supplementalTemplate)
                       Else
                           ' Copies the existing RecordID onto the template's record in place of
                           ' the builder's -1 before it is saved.
                           template.Supplemental.RecordID = supplementalTemplate.RecordID
                       End If
                       SupplementalSqlDbPersistence.Save(ipconf, template.Supplemental)
                   End If
               Else
                   ' Neither name was found in storage, so the file is rebuilt from the resource.
                   RestoreFileFromScratch(ipconf, storage, template, supplementalTemplate)
               End If
           End If

       End Sub

       ''' <summary>
       ''' Downloads the file stored under the record's name, renames it locally to the canonical
       ''' name, and uploads it again with the old metadata. It then marks the old record deleted
       ''' with DeletedBy -6 and saves the template's record with the new key. Any exception along
       ''' the way, including File.Move finding the target name already present, falls back to
       ''' RestoreFileFromScratch.
       ''' </summary>
       Private Shared Sub RenameFileOnStorage(ipconf As IPSystem, storage As CloudStorage, template As DefaultLetterTemplate, _
                                              supplementalTemplate As Supplemental, supplementalMetaData As Specialized.NameValueCollection)
           ' Only the temp directory is passed; DownloadFile reports the local path it chose, and
           ' the renamed copy is placed beside it.
           Dim tempName As String = Path.GetTempPath()
           Try
               Dim downloadedFile As FileDownloadedFromCloudEventArgs = storage.DownloadFile(tempName, supplementalTemplate.FileName, ipconf.UniqueID, supplementalTemplate.PrivateKey)
               Dim metadata As New CloudStorageMetadata(supplementalMetaData)
               Dim renamedFilename As String = Path.Combine(Path.GetDirectoryName(downloadedFile.LocalFilename), template.Supplemental.FileName)
               File.Move(downloadedFile.LocalFilename, renamedFilename)

               Dim uploadedEvent As FileUploadedToCloudEventArgs = storage.UploadFile(renamedFilename, template.Supplemental.FileName, ipconf.UniqueID, template.Supplemental.PrivateKey, metadata)
               ' The key is copied into a fresh array, so the template's record holds its own
               ' bytes.
               template.Supplemental.PrivateKey = New Byte(uploadedEvent.PrivateKey.Length - 1) {}
               Array.Copy(uploadedEvent.PrivateKey, template.Supplemental.PrivateKey, uploadedEvent.PrivateKey.Length)
               supplementalTemplate.Deleted = True
               supplementalTemplate.DeletedBy = -6
               SupplementalSqlDbPersistence.Save(ipconf, supplementalTemplate)
               SupplementalSqlDbPersistence.Save(ipconf, template.Supplemental)


           Catch ex As Exception
               RestoreFileFromScratch(ipconf, storage, template, supplementalTemplate)
           End Try
       End Sub

       ''' <summary>
       ''' Uploads the resource text and saves the template's record; when a database record
       ''' matched, its RecordID is copied over first, otherwise the record keeps -1 from its
       ''' builder.
       ''' </summary>
       Private Shared Sub RestoreFileFromScratch(ipconf As IPSystem, storage As CloudStorage, template As DefaultLetterTemplate, supplementalTemplate As Supplemental)

           UploadDefaultLetterTemplate(template, storage, ipconf)
		If supplementalTemplate IsNot Nothing Then 
            template.Supplemental.RecordID = supplementalTemplate.RecordID
		End If
           UpdateDatabaseWithLetterTemplateUploaded(ipconf, template)
       End Sub

       ''' <summary>
       ''' Writes the content to a temp file named after the canonical file name, hashes it, and
       ''' sends the hash as metadata. It uploads with the record's current PrivateKey, which is
       ''' Nothing for freshly built templates. On return the record holds the key issued by storage
       ''' and the hash, so a later save persists both.
       ''' </summary>
       Private Shared Sub UploadDefaultLetterTemplate(ByRef letter As DefaultLetterTemplate, storage As CloudStorage, ipconf As IPSystem)
           Dim tempName As String = Path.Combine(Path.GetTempPath(), letter.Supplemental.FileName)
           File.WriteAllText(tempName, letter.Content)
           Dim md As New CloudStorageMetadata()
           Dim md5hash As String = CloudStorage.GetMd5Hash(tempName)
           md.AddMD5HashMetaData(md5hash)

           Dim uploadedEvent As FileUploadedToCloudEventArgs = storage.UploadFile(tempName, letter.Supplemental.FileName, ipconf.UniqueID, letter.Supplemental.PrivateKey, md)
           letter.Supplemental.PrivateKey = New Byte(uploadedEvent.PrivateKey.Length - 1) {}
           Array.Copy(uploadedEvent.PrivateKey, letter.Supplemental.PrivateKey, uploadedEvent.PrivateKey.Length)
           letter.Supplemental.Md5Hash = md5hash
       End Sub

       Private Shared Sub UpdateDatabaseWithLetterTemplateUploaded(ipconf As IPSystem, tmplt As DefaultLetterTemplate)
           'save on database
           SupplementalSqlDbPersistence.Save(ipconf, tmplt.Supplemental)
       End Sub

       ''' <summary>
       ''' Looks each text up by the resource name equal to the file name without its extension,
       ''' e.g. "cancel.rtf" reads resource "cancel"; ResourceManager.GetString yields Nothing when
       ''' no such resource exists.
       ''' </summary>
       Private Shared Function GetDefaultLetterTemplates() As List(Of DefaultLetterTemplate)
           Dim letterSupp As List(Of Supplemental) = DefaultTemplateListBuilder.BuildDefaultTemplateList()
           Dim result As New List(Of DefaultLetterTemplate)
           For Each supp As Supplemental In letterSupp
               Dim dlt As New DefaultLetterTemplate()
               dlt.Supplemental = supp
               dlt.Content = My.Resources.ResourceManager.GetString(Path.GetFileNameWithoutExtension(supp.FileName))
               result.Add(dlt)
           Next

           Return result

       End Function

       Private Shared Function GetRenewalDefaultLetterTemplate() As DefaultLetterTemplate
           Dim tmplt As New DefaultLetterTemplate()
           tmplt.Supplemental = BuildEmptyLetterTemplateSupplemental()
           tmplt.Content = My.Resources.renewal
           tmplt.Supplemental.ObjectName = "Renewal Reminder Letter"
           tmplt.Supplemental.Description = tmplt.Supplemental.ObjectName
           tmplt.Supplemental.FileName = "renewal.rtf"

           Return tmplt
       End Function

       Private Shared Function GetReinstatementDefaultLetterTemplate() As DefaultLetterTemplate
           Dim tmplt As New DefaultLetterTemplate()
           tmplt.Supplemental = BuildEmptyLetterTemplateSupplemental()
           tmplt.Content = My.Resources.reinstate
           tmplt.Supplemental.ObjectName = "Reinstatement Letter"
           tmplt.Supplemental.Description = tmplt.Supplemental.ObjectName
           tmplt.Supplemental.FileName = "reinstate.rtf"

           Return tmplt

       End Function

       Private Shared Function GetRenewedDefaultLetterTemplate() As DefaultLetterTemplate
           Dim tmplt As New DefaultLetterTemplate()
           tmplt.Supplemental = BuildEmptyLetterTemplateSupplemental()
           tmplt.Content = My.Resources.renewed
           tmplt.Supplemental.ObjectName = "Renewed Letter"
           tmplt.Supplemental.Description = tmplt.Supplemental.ObjectName
           tmplt.Supplemental.FileName = "renewed.rtf"

           Return tmplt

       End Function

       Private Shared Function GetNewBusinessDefaultLetterTemplate() As DefaultLetterTemplate
           Dim tmplt As New DefaultLetterTemplate()
           tmplt.Supplemental = BuildEmptyLetterTemplateSupplemental()
           tmplt.Content = My.Resources.newbusiness
           tmplt.Supplemental.ObjectName = "New Business Letter"
           tmplt.Supplemental.Description = tmplt.Supplemental.ObjectName
           tmplt.Supplemental.FileName = "newbusiness.rtf"

           Return tmplt
       End Function

       Private Shared Function GetCancellationDefaultLetterTemplate() As DefaultLetterTemplate
           Dim tmplt As New DefaultLetterTemplate()
           tmplt.Supplemental = BuildEmptyLetterTemplateSupplemental()
           tmplt.Content = My.Resources.cancel
           tmplt.Supplemental.ObjectName = "Cancellation Letter"
           tmplt.Supplemental.Description = tmplt.Supplemental.ObjectName
           tmplt.Supplemental.FileName = "cancel.rtf"

           Return tmplt
       End Function

       ''' <summary>
       ''' Starts a letter-template record with -1 as owner ID, owner type and record ID, an empty
       ''' name, description, file name and hash, and no private key; callers fill in the name and
       ''' file name.
       ''' </summary>
       Private Shared Function BuildEmptyLetterTemplateSupplemental() As Supplemental
           Dim sup As New Supplemental()
           sup.ObjectType = Supplemental.ObjectTypes.LetterTemplate
           sup.OwnerID = -1
           sup.OwnerType = CType(-1, Supplemental.OwnerTypes)
           sup.ObjectName = String.Empty
           sup.Description = sup.ObjectName
           sup.FileName = String.Empty
           sup.Md5Hash = String.Empty
           sup.PrivateKey = Nothing
           sup.RecordID = -1

           Return sup
       End Function

   End Class
