' Loads the client form's supplemental lists (images, letters, forms, emails, LOA items), the
' favorites list and the payment grid from the database, and keeps the image and LOA lists in step
' with an upload queue. LoadObjectList queries only ids and binds a BindingList of queued entries
' or placeholders to the given control. It then starts LoadObjectListDetailsAsync on another
' thread, which loads each entry and marshals UpdateObjectListUI back to the UI thread to redraw
' that row. QueueUpdated receives queue events, marshals them to the UI thread, and inserts,
' replaces or removes entries in the bound lists. The m_bLoadingList flag is raised when a list
' load starts and lowered when the detail pass finishes or the query fails.
#Region " Imported Namespaces "

Imports System.ComponentModel
Imports SqlHelper
Imports Telerik.WinControls.UI
Imports InsurancePro.BusinessObjects.Supplemental

#End Region

Partial Friend Class frmClientInfo
    Inherits System.Windows.Forms.Form
    Implements ICSQueueSubscriber

#Region "ObjectList Functions"
	''' <summary>
	''' Description of the sentinel entry placed first in every image list that LoadObjectList
	''' builds; QueueUpdated inserts new entries at index 1 so that this entry stays at the top.
	''' </summary>
	Private Const STR_ADDNEWIMAGEFILE As String = "<ADD NEW IMAGE/FILE>"

	''' <summary>
	''' listCtrl is late-bound: a DataGridView, RadGridView, ListBox or ComboBox, matched by exact
	''' runtime type, so a derived class falls through to the ListControl branch. Only queued
	''' entries or placeholders are bound here; the details arrive later from the async pass.
	''' </summary>
	Private Sub LoadObjectList(ByVal listCtrl As Object, ByVal objectType As BusinessObjects.Supplemental.ObjectTypes)
		' A Static local in an instance method has one copy per form, so a call made while a load
		' is running on the same form does nothing. The guard is released once the async detail
		' pass has been started, not when it finishes; m_bLoadingList covers that longer span.
		Static bExecuting As Boolean = False
		If bExecuting = False Then
			bExecuting = True
			m_bLoadingList = True

			' Initialize the list
            Dim lsBindingList As ComponentModel.BindingList(Of BusinessObjects.Supplemental)
            Dim suppList As New List(Of BusinessObjects.Supplemental)()

			' In the event the object type is an image, let's add the default selection
			Select Case objectType
				Case BusinessObjects.Supplemental.ObjectTypes.Image
					' Built with -1 in the position where ids are passed elsewhere. The detail
					' pass only loads entries whose RecordID is above zero, so this row keeps its
					' text.
					suppList.Add(New BusinessObjects.Supplemental(-1, STR_ADDNEWIMAGEFILE))
			End Select
            ' Related-record variant used when the policy has an InsuredLinkID. Besides the
            ' record's own items, it takes items owned by any client whose Assoc or ClientID
            ' equals @assoc, or whose Assoc equals this record. {0} receives the ORDER BY columns.
            Const QUERY_HEAD_ALL2 As String =
             "SELECT [id] FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0 AND ObjectType = @ObjectType AND OwnerType = @OwnerType AND " & _
             "(OwnerID = @OwnerID OR OwnerID IN (SELECT ClientID FROM clientInfo WITH (nolock) WHERE (Assoc = @assoc OR clientID = @assoc OR Assoc = @OwnerID))) ORDER BY {0}"
            ' Related-record variant used without a link id: the record's own items plus those of
            ' clients whose Assoc equals this record.
            Const QUERY_HEAD_ALL As String = _
                "SELECT [id] FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0 AND ObjectType = @ObjectType AND OwnerType = @OwnerType AND " & _
        "(OwnerID = @OwnerID OR OwnerID IN (SELECT ClientID FROM clientInfo WITH (nolock) WHERE Assoc = @OwnerID)) ORDER BY {0}"
            ' Own items only. All three variants skip rows with Deleted set and filter on both
            ' object type and owner type.
            Const QUERY_HEAD As String = _
                "SELECT [id] FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0 AND ObjectType = @ObjectType AND OwnerType = @OwnerType AND " & _
                "(OwnerID = @OwnerID) ORDER BY {0}"
            Dim ds As SqlClient.SqlDataReader = Nothing
			Try
				' Initialize the queries that will be run
                Dim sql As String = String.Empty
                ' Chooses the query text by object type. All four parameters are bound for every
                ' choice, so texts that do not name @assoc or the owner parameters simply leave
                ' them unused.
                Select Case objectType
                    Case BusinessObjects.Supplemental.ObjectTypes.LOA
                        ' LOA items are not filtered by owner. Every non-deleted LOA whose upload
                        ' completed, or whose file name is one of the five fixed templates, is
                        ' listed for any client.
                        sql =
                            "SELECT [id] FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0  AND ObjectType = @ObjectType and (uploadcompleted = 1 or [Filename] in ('reinstate.rtf','Renewal.rtf','Cancel.rtf','Renewed.rtf','NewBusiness.rtf') )ORDER BY {0}"
                    Case BusinessObjects.Supplemental.ObjectTypes.Image
                        ' Each supplemental type has its own "show related" check box. When it is
                        ' checked, the query choice then depends on whether the policy has a
                        ' positive InsuredLinkID.
                        If chkShowRelatedScans.Checked Then
                            If Me.PolicyHolder.Policy.InsuredLinkID > 0 Then
                                sql = QUERY_HEAD_ALL2
                            Else
                                sql = QUERY_HEAD_ALL
                            End If

                        Else
                            sql = QUERY_HEAD
                        End If
                    Case BusinessObjects.Supplemental.ObjectTypes.Letter
                        If chkShowRelatedLetters.Checked Then
                            If Me.PolicyHolder.Policy.InsuredLinkID > 0 Then
                                sql = QUERY_HEAD_ALL2
                            Else
                                sql = QUERY_HEAD_ALL
                            End If

                        Else
                            sql = QUERY_HEAD
                        End If
                    Case BusinessObjects.Supplemental.ObjectTypes.Form
                        If chkShowRelatedForms.Checked Then
                            If Me.PolicyHolder.Policy.InsuredLinkID > 0 Then
                                sql = QUERY_HEAD_ALL2
                            Else
                                sql = QUERY_HEAD_ALL
                            End If

                        Else
                            sql = QUERY_HEAD
                        End If
                    Case BusinessObjects.Supplemental.ObjectTypes.Email
                        If chkShowAssocEmails.Checked Then
                            If Me.PolicyHolder.Policy.InsuredLinkID > 0 Then
                                sql = QUERY_HEAD_ALL2
                            Else
                                sql = QUERY_HEAD_ALL
                            End If
                        Else
                            sql = QUERY_HEAD
                        End If
                    Case Else
                        sql =
                            "SELECT [id] FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0  AND ObjectType = @ObjectType AND OwnerType = @OwnerType AND OwnerID = @OwnerID ORDER BY {0}"

                End Select

                ' The default order is newest first, with the higher id first when two rows share
                ' a creation date. Only image lists can switch to description order.
                Dim sort As String = "[DateCreated] DESC, id DESC"
                Select Case objectType
                    Case BusinessObjects.Supplemental.ObjectTypes.Image
                        If chkSortImagesAlphabetically.Checked Then
                            sort = "[Description] ASC"
                        End If
                End Select

				' Grab the items for the list
                ds =
                    SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, String.Format(sql, sort),
                                     New SqlClient.SqlParameter("@ObjectType", objectType),
                                     New SqlClient.SqlParameter("@OwnerType", Supplemental.OwnerTypes.ClientInfo),
                                     New SqlClient.SqlParameter("@OwnerID", Me.RecordID),
                                     New SqlClient.SqlParameter("@assoc", Me.PolicyHolder.Policy.InsuredLinkID))
                ' The reader returns ids only. When CheckTransferQ returns an object for an id,
                ' that object is used as it is. Otherwise a placeholder with the id and the text
                ' "Loading..." is added for the detail pass to fill in. Rows keep the ORDER BY
                ' order after any image sentinel.
                If ds.HasRows Then
                    ' Let's add the dataset created
                    Dim nextSupp As BusinessObjects.Supplemental = Nothing
					While ds.Read
                        nextSupp = CheckTransferQ(CInt(ds("id")))
                        If (nextSupp IsNot Nothing) Then
                            suppList.Add(nextSupp)
                        Else
                            suppList.Add(New BusinessObjects.Supplemental(CInt(ds("id")), "Loading..."))
                        End If
                    End While
                Else
                    ' Do nothing there are no items to add
                End If
            Catch ex As SqlClient.SqlException
                ' The guard is released first so that the retry below can enter this method again;
                ' SqlException number -2 is the client timeout. After a retry returns, this call
                ' still reports the error, clears its own list and returns without rebinding the
                ' control, so whatever the retry bound stays in place.
                bExecuting = False
                Logging.Log(ex.ToString)
                If ex.Number = -2 Then  'Timeout occured - prompt user to reload
                    If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                        LoadObjectList(listCtrl, objectType)
                    End If
                End If
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
                suppList.Clear()
                m_bLoadingList = False
                Return
            Finally
				' If the list is empty, let's let them know
                Select Case objectType
                    ' Runs on success and on a query failure alike: the labels for the type are
                    ' blanked and the reader is closed before the Catch's Return completes.
                    Case BusinessObjects.Supplemental.ObjectTypes.Image
                        pnlScannedImages.Show()
                        lblScanDate.Text = String.Empty
                    Case BusinessObjects.Supplemental.ObjectTypes.Policy, BusinessObjects.Supplemental.ObjectTypes.Email, _
                        BusinessObjects.Supplemental.ObjectTypes.Form, BusinessObjects.Supplemental.ObjectTypes.Letter
                        lblSavedForms.Text = String.Empty
                End Select

                If Not ds Is Nothing Then
                    ds.Close()
                End If
            End Try

			' Create a binding list out of the list of objects
			lsBindingList = New BindingList(Of BusinessObjects.Supplemental)(suppList)

			' Assign the Binding List as the datasource
            If listCtrl.GetType Is GetType(DataGridView) Then
                ' BindingList wraps suppList rather than copying it, so the async pass and
                ' UpdateObjectListUI work on the same items the control shows. Clearing DataSource
                ' before assigning the new list forces a full rebind. Tag holds True only while
                ' the source is swapped and is reset to Nothing after the selection is cleared.
                CType(listCtrl, DataGridView).Tag = True
                CType(listCtrl, DataGridView).DataSource = Nothing
                CType(listCtrl, DataGridView).DataSource = lsBindingList
                CType(listCtrl, DataGridView).ClearSelection()
                CType(listCtrl, DataGridView).Tag = Nothing
            ElseIf listCtrl.GetType Is GetType(RadGridView) Then
                CType(listCtrl, RadGridView).DataSource = Nothing
                CType(listCtrl, RadGridView).DataSource = lsBindingList
                CType(listCtrl, RadGridView).SelectedRows.Clear()
            Else
                ' The ListBox or ComboBox selection is cleared before the rebind. If that throws,
                ' the user is told to reopen the window and the control keeps its old source. Both
                ' types derive from ListControl, which supplies the DataSource and SelectedIndex
                ' used below.
                Try
                    If listCtrl.GetType Is GetType(ListBox) Then
                        CType(listCtrl, ListBox).ClearSelected()
                    ElseIf listCtrl.GetType Is GetType(ComboBox) Then
                        CType(listCtrl, ComboBox).SelectedIndex = -1
                    End If
                Catch ex As Exception
                    MessageBox.Show("InsurancePro ran into some problems loading information required for display. Please close and reopen this window to fix the problem.", _
                                    "Error Loading List Items", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End Try
                CType(listCtrl, ListControl).DataSource = Nothing
                CType(listCtrl, ListControl).DataSource = lsBindingList
                CType(listCtrl, ListControl).SelectedIndex = -1
            End If

			' Asynchronously load the list details
			Me.LoadObjectListAsyncTarget.BeginInvoke(listCtrl, suppList, Me.LoadObjectDetailsAsyncCompletedCallback, Nothing)

			' Set that we are done
			bExecuting = False
        End If
    End Sub

	''' <summary>
	''' Reached through the delegate's BeginInvoke after LoadObjectList binds the list, so it runs
	''' on a thread-pool thread; param is the same List that backs the bound BindingList. Entries
	''' are loaded in list order, one database load for each entry with a positive RecordID. Each
	''' loaded row is redrawn before the next is fetched, because Invoke blocks until the UI thread
	''' has run UpdateObjectListUI.
	''' </summary>
	Private Sub LoadObjectListDetailsAsync(ByVal listCtrl As Object, ByVal param As Object)
        ' A form that is closed before the pass starts ends the load state at once.
        If Me.IsDisposed OrElse Me.Disposing Then
            m_bLoadingList = False
            Exit Sub
        End If

        Try
			' Grab the list
            Dim lsSupplements As System.Collections.Generic.List(Of BusinessObjects.Supplemental) = TryCast(param, Global.System.Collections.Generic.List(Of BusinessObjects.Supplemental))
			If lsSupplements IsNot Nothing Then
				For i As Integer = 0 To lsSupplements.Count - 1
					If i >= 0 AndAlso i < lsSupplements.Count Then
						' Verify the supplemental is an object that actually needs to be loaded from the database
						If lsSupplements(i).RecordID > 0 Then
							' Load the object
                            DataManager.LoadObject(lsSupplements(i))

                            ' InvokeRequired is False both on the UI thread and when the form has
                            ' no handle yet, so the Else branch tells those two cases apart by
                            ' IsHandleCreated. A hidden or disposed form stops the whole pass, and
                            ' later entries keep their placeholder text.
                            If Me.InvokeRequired AndAlso Me.IsHandleCreated Then
                                If Not Me.IsDisposed AndAlso Not Me.Disposing AndAlso Me.Visible Then
                                    Me.Invoke(New UpdateObjectListUIDelegate(AddressOf UpdateObjectListUI), New Object() {listCtrl, i})
                                Else
                                    Exit Sub
                                End If
                            Else
                                If Me.IsHandleCreated Then
                                    ' When listCtrl is a Control, its own disposal state and
                                    ' handle are also checked before the direct update.
                                    Dim ctrl As Control = TryCast(listCtrl, Control)
                                    If ctrl IsNot Nothing Then
                                        If Not Me.IsDisposed AndAlso Not Me.Disposing AndAlso Not ctrl.IsDisposed AndAlso Not ctrl.Disposing AndAlso ctrl.IsHandleCreated Then
                                            UpdateObjectListUI(listCtrl, i)
                                        End If
                                    Else
                                        If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                                            UpdateObjectListUI(listCtrl, i)
                                        End If
                                    End If
                                Else
                                    Logging.Log("Looks like we're trying to do something with an object with no handle. No list details will be displayed.")
                                    Exit Sub
                                End If
                            End If
						End If
					End If
				Next
			End If
        Catch ex As ObjectDisposedException
        Catch ex As NullReferenceException
        Catch ex As InvalidOperationException
        Catch ex As Exception
            ' Disposal, null-reference and invalid-operation errors end the loop without logging;
            ' only other exceptions are logged and reported.
            Logging.Log(ex.ToString)
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
        End Try

        ' Reached after the loop finishes or an exception is caught; the Exit Sub paths inside the
        ' loop return before this line.
        m_bLoadingList = False
    End Sub

    ''' <summary>
    ''' listCtrl is late-bound, so IsDisposed and DataSource are resolved at run time on whichever
    ''' control was passed. ResetItem raises a ListChanged event for that index, so the bound
    ''' control redraws just that row with the loaded details. An index that no longer exists, for
    ''' example after QueueUpdated removed an entry, is ignored.
    ''' </summary>
    Private Sub UpdateObjectListUI(ByVal listCtrl As Object, ByVal index As Integer)
        Try
            If Not Me.IsDisposed AndAlso Not listCtrl.IsDisposed Then
                CType(listCtrl.DataSource, BindingList(Of BusinessObjects.Supplemental)).ResetItem(index)
            End If
        Catch ex As IndexOutOfRangeException
            Exit Sub
        Catch ex As ArgumentOutOfRangeException
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Matches AddListItem's signature so that LoadFavoritesAsync can marshal it through Invoke.
    ''' </summary>
    Delegate Sub AddListItemDelegate(ByVal item As String, ByVal record As Integer, ByVal tag As Object)

    ''' <summary>
    ''' Queue callback that may arrive on any thread. Off the UI thread it re-enters itself through
    ''' Invoke, and only when the event carries at least one supplemental. On the UI thread, only
    ''' the first supplemental of the event is examined.
    ''' </summary>
    Public Sub QueueUpdated(ByVal QueuingEvent As CSQueueEvent) Implements ICSQueueSubscriber.QueueUpdated
        If Me.InvokeRequired Then
            If QueuingEvent.QueueSupplementals.Count > 0 Then
                Me.Invoke(New QueueUpdatedDelegate(AddressOf QueueUpdated), New Object() {QueuingEvent})
            End If
        Else
            Select Case QueuingEvent.QEventAction
                ' LoadQ adds an "Uploading..." placeholder carrying the queued RecordID at index
                ' 1, just under the image list's add-new entry, so the upload shows before it
                ' finishes.
                Case CSQueueEvent.csQEventActions.LoadQ
                    Select Case QueuingEvent.QueueSupplementals(0).ObjectType
                        Case BusinessObjects.Supplemental.ObjectTypes.Image
                            If Not Me.lstDesc.Items.Contains(QueuingEvent.QueueSupplementals(0)) Then
                                Dim LD As BindingList(Of BusinessObjects.Supplemental) = CType(lstDesc.DataSource, BindingList(Of BusinessObjects.Supplemental))
                                ' Add supplemental image with a default description stating
                                LD.Insert(1, New BusinessObjects.Supplemental(QueuingEvent.QueueSupplementals(0).RecordID, "Uploading..."))

                                Me.lstDesc.SelectedItem = QueuingEvent.QueueSupplementals(0)
                            End If
                        ' LOA placeholders go into lstItems at the same index 1.
                        Case BusinessObjects.Supplemental.ObjectTypes.LOA
                            Dim LD As BindingList(Of BusinessObjects.Supplemental) = CType(Me.lstItems.DataSource, BindingList(Of BusinessObjects.Supplemental))
                            If Not LD.Contains(QueuingEvent.QueueSupplementals(0)) Then
                                ' Add supplemental image with a default description stating
                                LD.Insert(1, New BusinessObjects.Supplemental(QueuingEvent.QueueSupplementals(0).RecordID, "Uploading..."))
                            End If
                    End Select
                ' Items marked Deleted are ignored. For images, only uploads owned by the record
                ' on screen are applied.
                Case CSQueueEvent.csQEventActions.TransferComplete
                    If Not QueuingEvent.QueueSupplementals(0).Deleted Then
                        Select Case QueuingEvent.QueueSupplementals(0).ObjectType
                            Case BusinessObjects.Supplemental.ObjectTypes.Image '************************************************************ image from here
                                If Me.RecordID = QueuingEvent.QueueSupplementals(0).OwnerID Then
                                    'this should impact our current record...
                                    If Not Me.lstDesc.Items.Contains(QueuingEvent.QueueSupplementals(0)) Then
                                        Dim LD As BindingList(Of BusinessObjects.Supplemental) = _
                                            CType(lstDesc.DataSource, BindingList(Of BusinessObjects.Supplemental))
                                        ''check if still uploading
                                        If Not LD Is Nothing Then
                                            ' The first "Uploading..." entry is removed by its
                                            ' text, not by its id, so with several uploads
                                            ' running, whichever placeholder comes first is the
                                            ' one replaced. The finished item is inserted at index
                                            ' 1 and selected only when no entry already has its
                                            ' RecordID, which avoids a duplicate when
                                            ' LoadObjectList has already picked it up.
                                            Dim ExistingObject = LD.FirstOrDefault(Function(x) x.Description = "Uploading...")
                                            If Not ExistingObject Is Nothing Then
                                                LD.Remove(CType(ExistingObject, BusinessObjects.Supplemental))
                                            End If
                                            ''now check for this value and add if it doesnt exist....
                                            Dim LD2 As BusinessObjects.Supplemental = _
                                                LD.FirstOrDefault(Function(x) x.RecordID = QueuingEvent.QueueSupplementals(0).RecordID)
                                            If LD2 Is Nothing Then
                                                LD.Insert(1, QueuingEvent.QueueSupplementals(0))
                                                Me.lstDesc.SelectedIndex = 1
                                            End If
                                            ' The loading indicator is hidden only once
                                            ' CheckTransferQCount returns zero.
                                            Dim numuploads As Integer = CheckTransferQCount()
                                            If numuploads = 0 Then
                                                HideLoadingLoop()
                                            End If
                                        End If
                                    End If
                                End If
                                '************************************************************ image till here

                            Case BusinessObjects.Supplemental.ObjectTypes.LOA
                                ' LOA completions are applied only when lstItems is bound and
                                ' already contains the queued object. The placeholder swap and
                                ' duplicate check mirror the image case, but with no owner check
                                ' and no selection change.
                                Dim LD As BindingList(Of BusinessObjects.Supplemental) = CType(Me.lstItems.DataSource, BindingList(Of BusinessObjects.Supplemental))
                                If Not LD Is Nothing Then
                                    ''check if still uploading
                                    If LD.Contains(QueuingEvent.QueueSupplementals(0)) Then
                                        Dim ExistingObject = LD.FirstOrDefault(Function(x) x.Description = "Uploading...")
                                        If Not ExistingObject Is Nothing Then
                                            LD.Remove(CType(ExistingObject, BusinessObjects.Supplemental))
                                        End If
                                        ''now check for this value and add if it doesnt exist....
                                        Dim LD2 As BusinessObjects.Supplemental = LD.FirstOrDefault(Function(x) x.RecordID = QueuingEvent.QueueSupplementals(0).RecordID)
                                        If LD2 Is Nothing Then
                                            ' Add supplemental item to list box
                                            LD.Insert(1, QueuingEvent.QueueSupplementals(0))
                                        End If
                                    End If
                                End If
                        End Select
                    End If

                ' Removal goes through the BindingList so that lstDesc updates itself; Remove
                ' leaves the list unchanged when no matching element is found.
                Case CSQueueEvent.csQEventActions.DeleteFile
                    'Either listbox or gridview... however we remove and refresh it from here
                    Select Case QueuingEvent.QueueSupplementals(0).ObjectType
                        Case BusinessObjects.Supplemental.ObjectTypes.Image
                            If Not Me.lstDesc.Items.Contains(QueuingEvent.QueueSupplementals(0)) Then
                                Dim LD As BindingList(Of BusinessObjects.Supplemental) = CType(lstDesc.DataSource, BindingList(Of BusinessObjects.Supplemental))
                                LD.Remove(QueuingEvent.QueueSupplementals(0))
                            End If
                    End Select

            End Select
        End If
    End Sub

	''' <summary>
	''' Signature of QueueUpdated, used to marshal it to the UI thread.
	''' </summary>
	Delegate Sub QueueUpdatedDelegate(ByVal QueuingEvent As CSQueueEvent)

    ''' <summary>
    ''' Runs a query for this client's reminders whose Memo starts with "Download" (LIKE
    ''' 'Download%'); any exception from it is swallowed.
    ''' </summary>
    Private Sub LoadDownLoadSummaries(ByVal listCtrl As Object)
        Dim ds As SqlClient.SqlDataReader = Nothing
        Try
            Dim sql As String = String.Empty
            sql = "Select * from reminders where clientid = @clientid and Memo like 'Download%'"
            ds = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, _
                         New SqlClient.SqlParameter("@clientID", Me.RecordID))
        Catch ex As Exception


        End Try
    End Sub


    ''' <summary>
    ''' Shows the loading picture and message in front of other controls; HideLoadingLoop undoes
    ''' both and empties the text.
    ''' </summary>
    Private Sub ShowLoadingLoop(ByVal TextToShow As String)
        picLoading.Show()
        picLoading.BringToFront()
        lblRequestUpdate.Show()
        lblRequestUpdate.Text = TextToShow
        lblRequestUpdate.BringToFront()
    End Sub
    Public Sub HideLoadingLoop()
        picLoading.Hide()
        lblRequestUpdate.Hide()
        lblRequestUpdate.Text = String.Empty
    End Sub


    ''' <summary>
    ''' Callback for a BeginInvoke on LoadBasicListAsyncDelegate. The AsyncResult gives back the
    ''' delegate, and EndInvoke completes the call and rethrows here any exception the async method
    ''' raised.
    ''' </summary>
    Private Sub LoadBasicListAsyncCompleted(ByVal result As System.IAsyncResult)
        'Threading
        CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, LoadBasicListAsyncDelegate).EndInvoke(result)
    End Sub


    ''' <summary>
    ''' Must run on the UI thread because it changes lstItems.Items; background callers go through
    ''' AddListItemTarget.
    ''' </summary>
    Private Sub AddListItem(ByVal item As String, ByVal data As Integer, ByVal tag As Object)
        lstItems.Items.Add(New ItemWithTag(item, tag, data))
    End Sub


    ''' <summary>
    ''' Uses the same per-form Static guard as LoadObjectList. Each favorite becomes an item that
    ''' shows Form, carries FavID, and has a tag joining FormDesc and FileName with a pipe: FormDesc
    ''' "Proof" and FileName "proof.rtf" give "Proof|proof.rtf". Rows are added one at a time in
    ''' Form order, through Invoke when the method is called off the UI thread.
    ''' </summary>
    Private Sub LoadFavoritesAsync()
        Static bExecuting As Boolean = False
        If bExecuting = False Then
            bExecuting = True
            ' Grab the favorites
            Dim ds As SqlClient.SqlDataReader = Nothing
            Try
                ds = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT Form, FavID, FormDesc, FileName FROM Favorites WITH (nolock) ORDER BY Form")
                If ds.HasRows Then
                    While ds.Read
                        If Me.InvokeRequired Then
                            Me.Invoke(AddListItemTarget, New Object() {ds("Form").ToString(), ds("FavID"), String.Format("{0}|{1}", ds("FormDesc").ToString(), ds("FileName").ToString())})
                        Else
                            AddListItem(ds("Form").ToString(), CInt(ds("FavID")), String.Format("{0}|{1}", ds("FormDesc").ToString(), ds("FileName").ToString()))
                        End If
                    End While
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Finally
                ' The reader is closed on success and on failure, and the guard is released after
                ' that.
                If Not ds Is Nothing Then
                    ds.Close()
                End If
            End Try
            bExecuting = False
        End If
    End Sub

    ''' <summary>
    ''' Fills rgvPayments with this client's non-deleted payments, newest first. Rows are copied
    ''' into a typed DataTable so that database nulls become defaults: 0 for ids and amounts,
    ''' 1/1/1900 for dates, and an empty string for text.
    ''' </summary>
    Private Sub FillPaymentListView()
        Dim ds As SqlClient.SqlDataReader = Nothing
        Try
            ds = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, _
                                  "SELECT PaymentID as columnPaymentID, WithdrawalID as columnWithdrawalID, payDate as columnDate, payType as columnPaymentFor, payNotes as columnPayNotes, payTotal as columnTotal, payPaid as columnPaid, payBalance as columnBalance, void as columnVoid, payAmount as columnPremium, Adjustment as columnAdjustment FROM paymentInfo WITH (nolock) WHERE bDeleted = 0 AND clientID = @RecordID ORDER BY payDate DESC", _
                                  New SqlClient.SqlParameter("@RecordID", Me.RecordID))

            Dim tbl As New DataTable()
            tbl.Columns.Add(New DataColumn("columnPaymentID", GetType(Integer)))
            tbl.Columns.Add(New DataColumn("columnWithdrawalID", GetType(Integer)))
            tbl.Columns.Add(New DataColumn("columnDate", GetType(Date)))
            tbl.Columns.Add(New DataColumn("columnPaymentFor", GetType(String)))
            tbl.Columns.Add(New DataColumn("columnPayNotes", GetType(String)))
            tbl.Columns.Add(New DataColumn("columnTotal", GetType(Double)))
            tbl.Columns.Add(New DataColumn("columnPaid", GetType(Double)))
            tbl.Columns.Add(New DataColumn("columnBalance", GetType(Double)))
            tbl.Columns.Add(New DataColumn("columnPremiumPlusAdjustment", GetType(Double)))
            tbl.Columns.Add(New DataColumn("columnVoid", GetType(String)))

            Dim dr As DataRow = Nothing
            While ds.Read
                dr = tbl.NewRow
                dr("columnPaymentID") = DataConvert.ToInt32(ds("columnPaymentID"), 0)
                dr("columnWithdrawalID") = DataConvert.ToInt32(ds("columnWithdrawalID"), 0)
                dr("columnDate") = DataConvert.ToDateTime(ds("columnDate"), #1/1/1900#)
                dr("columnPaymentFor") = DataConvert.ToString(ds("columnPaymentFor"), String.Empty)
                dr("columnPayNotes") = DataConvert.ToString(ds("columnPayNotes"), String.Empty)
                dr("columnTotal") = DataConvert.ToDouble(ds("columnTotal"), 0.0)
                dr("columnPaid") = DataConvert.ToDouble(ds("columnPaid"), 0.0)
                dr("columnBalance") = DataConvert.ToDouble(ds("columnBalance"), 0.0)
                ' Premium and adjustment are merged into one column; for example, 120.0 and -20.0
                ' show as 100.0. Void is shown as "Yes" or "No".
                dr("columnPremiumPlusAdjustment") = DataConvert.ToDouble(ds("columnPremium"), 0.0) + DataConvert.ToDouble(ds("columnAdjustment"), 0.0)
                dr("columnVoid") = CStr(If(DataConvert.ToBoolean(ds("columnVoid"), False), "Yes", "No"))
                tbl.Rows.Add(dr)
            End While

            ' The grid's rows are cleared and column generation is turned off before loading, so
            ' loading the table does not add columns of its own.
            Me.rgvPayments.Rows.Clear()
            Me.rgvPayments.MasterGridViewTemplate.AutoGenerateColumns = False
            Me.rgvPayments.MasterGridViewTemplate.LoadFrom(tbl.CreateDataReader())
        Catch ex As SqlClient.SqlException
            Logging.Log(ex.ToString)
            ' Same timeout handling as LoadObjectList: number -2 offers a retry by calling this
            ' method again, and the error is reported afterwards either way.
            If ex.Number = -2 Then  'Timeout occured - prompt user to reload
                If MessageBox.Show("The connection to the server has timed-out. Would you like to try to reconnect?", "Connection Timeout", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Yes Then
                    FillPaymentListView()
                End If
            End If
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Exit Sub
        Catch ex As Exception
            Logging.Log(ex.ToString)
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", ex, Nothing, Nothing)
            Exit Sub
        Finally
            If Not ds Is Nothing Then
                ds.Close()
            End If
        End Try
    End Sub

#End Region

End Class
