Partial Class frmCompanies

    ''' <summary>
    ''' Called when a stored file is in the local cache: it is opened with the system's handler.
    ''' </summary>
    Public Sub OpenSupplementalFileCallback(ByVal file As CloudStorage.CSFile)
        If InvokeRequired Then
            Me.Invoke(OpenSupplementalFileTarget, New Object() {file})
            Exit Sub
        End If
        OpenCachedFile(file)
    End Sub

    ''' <summary>
    ''' Closes the AgencyBuzz company picker.
    ''' </summary>
    Private Sub HideAgencyBuzzIDConfig()
        pnlAgencyBuzzLocID.Hide()
    End Sub

    ''' <summary>
    ''' Lists the selected company's stored images (newest first, or by description), under the
    ''' "add a new image" entry; their details load in the background.
    ''' </summary>
    Private Sub LoadImageList(ByVal listCtrl As ListBox)
        Dim companyID As Integer = If(lstCompanies.SelectedItem Is Nothing, -1, DataConvert.ToInt32(lstCompanies.SelectedItem.Tag, -1))
        Dim suppList As New List(Of BusinessObjects.Supplemental)
        suppList.Add(New BusinessObjects.Supplemental(-1, STR_ADDNEWIMAGEFILE))
        If companyID > 0 Then
            Dim sort As String = If(chkSortImagesAlphabetically.Checked, "[Description] ASC", "[DateCreated] DESC, id DESC")
            Using rdr As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                "SELECT [id] FROM dbo.tblSupplementals WITH (NOLOCK) WHERE [Deleted] = 0 AND ObjectType = @ObjectType AND OwnerType = @OwnerType AND OwnerID = @OwnerID ORDER BY " & sort,
                New SqlClient.SqlParameter("ObjectType", CInt(BusinessObjects.Supplemental.ObjectTypes.Image)),
                New SqlClient.SqlParameter("OwnerType", CInt(BusinessObjects.Supplemental.OwnerTypes.Company)),
                New SqlClient.SqlParameter("OwnerID", companyID))
                While rdr.Read
                    Dim id As Integer = CInt(rdr("id"))
                    Dim queued As BusinessObjects.Supplemental = CheckTransferQ(id)
                    suppList.Add(If(queued, New BusinessObjects.Supplemental(id, "Loading...")))
                End While
            End Using
        End If
        listCtrl.DataSource = Nothing
        listCtrl.DataSource = New System.ComponentModel.BindingList(Of BusinessObjects.Supplemental)(suppList)
        listCtrl.SelectedIndex = -1
        LoadImageListAsyncTarget.BeginInvoke(listCtrl, suppList, LoadImageDetailsAsyncCompletedCallback, Nothing)
    End Sub

    ''' <summary>
    ''' Loads each listed image's record and refreshes its entry in the list.
    ''' </summary>
    Private Sub LoadImageListDetailsAsync(ByVal listCtrl As Object, ByVal param As Object)
        Dim supps As List(Of BusinessObjects.Supplemental) = TryCast(param, List(Of BusinessObjects.Supplemental))
        If supps Is Nothing Then Exit Sub
        For i As Integer = 0 To supps.Count - 1
            If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
            If supps(i).RecordID <= 0 Then Continue For
            Try
                DataManager.LoadObject(supps(i))
                Dim index As Integer = i
                Dim refresh As Action = Sub()
                                            Dim bl = TryCast(CType(listCtrl, ListBox).DataSource, System.ComponentModel.BindingList(Of BusinessObjects.Supplemental))
                                            If bl IsNot Nothing AndAlso index < bl.Count Then bl.ResetItem(index)
                                        End Sub
                If Me.InvokeRequired Then Me.Invoke(refresh) Else refresh()
            Catch ex As ObjectDisposedException
                Exit Sub
            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Ends the background detail load started by LoadImageList.
    ''' </summary>
    Private Sub LoadImageDetailsAsyncCompleted(ByVal result As IAsyncResult)
        Try
            CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, LoadImageDetailsAsyncDelegate).EndInvoke(result)
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

End Class
