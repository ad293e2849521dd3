''' <summary>
''' Bridge implementation that turns each policy into ACORD XML through EZLynxXML, stamps the
''' account username into its sign-on block, and uploads it through the EzLynxFileUpload proxy. The
''' proxy authenticates with vendor credentials read from the integration configuration. Uploads
''' start asynchronously, and SendCompleted then matches each returned RefID (the BridgePolicy Guid
''' as text) to its SendingData row, sets progress, link text and status, and raises DataUpdated.
''' The username comes from the acting agent when that agent has a non-empty ID, otherwise from a
''' prompt. SaveOutput rebuilds the same XML for one record so it can be written to disk.
''' </summary>
Public Class EZLynxBridge
    Inherits Bridge

    Private VendorAccount As String
    Private VendorPassword As String
    Private _Username As String
    Public Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal value As String)
            _Username = value
        End Set
    End Property

    Private _Password As String
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property

    ''' <summary>
    ''' The implicit base constructor has already built SendingData, so Add can append this single
    ''' policy's row here.
    ''' </summary>
    Public Sub New(ByVal IpIntegrationConf As Setup.ConfigIntegration, ByVal ph As PolicyHolder, ByVal ActingAgent As Agent)
        If (Not ActingAgent Is Nothing) AndAlso ActingAgent.EZLynxID.Length > 0 Then
            Me.Username = ActingAgent.EZLynxID
        Else
            Me.Username = GetInput("EZLynx Account Name", "EZLynx Account", 25)
        End If
        Me.Add(ph)
        VendorAccount = IpIntegrationConf.EZLynxVendorID
        VendorPassword = IpIntegrationConf.EZLynxVendorPassword
    End Sub

    ''' <summary>
    ''' The base constructor wraps every policy and fills the table before the username and vendor
    ''' credentials are set. None of the policies is sent yet.
    ''' </summary>
    Public Sub New(ByVal IpIntegrationConf As Setup.ConfigIntegration, ByVal ph() As PolicyHolder, ByVal ActingAgent As Agent)
        MyBase.New(ph)
        If (Not ActingAgent Is Nothing) AndAlso ActingAgent.EZLynxID.Length > 0 Then
            Me.Username = ActingAgent.EZLynxID
        Else
            Me.Username = GetInput("EZLynx Account Name", "EZLynx Account", 25)
        End If
        VendorAccount = IpIntegrationConf.EZLynxVendorID
        VendorPassword = IpIntegrationConf.EZLynxVendorPassword
    End Sub

    Public Overrides Sub Send()
        'The calls to EZLynx do not work if policies are sent one at a time
        'Therefore, we need to build a list of policies and send them in one batch

        Dim uploadRequests As New List(Of EZLynxUpload.UploadRequestType)
        Dim uploadRequest As EZLynxUpload.UploadRequestType = Nothing
        Dim xml As ACORDXML = Nothing
        Dim xmlstr As String = String.Empty

        ' Only policies not yet marked Sent go into the batch, each keyed by its Guid so the
        ' response can be matched back to its row.
        For Each pair As BridgePolicy In Policies
            If Not pair.Sent Then
                uploadRequest = New EZLynxUpload.UploadRequestType
                uploadRequest.RefID = pair.ID.ToString
                uploadRequest.FileData = New EZLynxUpload.FileType
                uploadRequest.FileData.Name = pair.Policy.ApplicantName
                uploadRequest.FileData.MimeType = "text/xml"

                'Take adavantage of the ToACORDXML function.
                xml = New EZLynxXML(pair.Policy)
                'need to manually set the Customer Login ID for this and all SMART apps
                xml.SignOn.CustomerLoginID = Username
                ' CustomerLoginID must be set before ToACORDXML runs, because the EZLynxXML
                ' constructor leaves it empty.
                xmlstr = xml.ToACORDXML.OuterXml

                ' Encoding.ASCII, reached through UTF8Encoding, turns the XML into bytes, and any
                ' character outside ASCII becomes a question mark.
                uploadRequest.FileData.Value = System.Text.UTF8Encoding.ASCII.GetBytes(xmlstr)

                uploadRequests.Add(uploadRequest)
            End If
        Next
        ' When nothing is unsent, there is no service call, no audit entry and no completion
        ' callback.
        If uploadRequests.Count > 0 Then
            Dim svc As New EZLynxUpload.EzLynxFileUpload
            ' The handler is attached before the call starts, so the completion raised by
            ' UploadFileAsync reaches SendCompleted.
            AddHandler svc.UploadFileCompleted, AddressOf SendCompleted

            Dim Auth As New EZLynxUpload.AuthenticationHeaderAcct
            Auth.AccountUsername = Username 'Contant. This is the customer account name
            Auth.Username = VendorAccount
            Auth.Password = VendorPassword
            svc.AuthenticationHeaderAcctValue = Auth

            svc.UploadFileAsync(uploadRequests.ToArray())
            ' Every policy, including ones sent earlier, is marked Sent as soon as the
            ' asynchronous call starts, not when the service answers. The outcome of the upload
            ' shows only in SendingData.
            For Each pair As BridgePolicy In Policies
                pair.Sent = True
            Next
            WriteAlfAudit("EZLynxBridge", "Send ", "Policies sent to EZLynx")
        End If
    End Sub
    ''' <summary>
    ''' Sends one policy as a one-element batch with the same request shape as the batch Send. Add
    ''' calls this when bSendNow is true.
    ''' </summary>
    Protected Overrides Sub Send(bp As Bridge.BridgePolicy)
        If bp.Sent Then
            'Since this is a one-to-one relationship, if it's already sent, it doesn't need to be sent again.
            Return
        End If
        Dim uploadRequests As New List(Of EZLynxUpload.UploadRequestType)
        Dim uploadRequest As EZLynxUpload.UploadRequestType = Nothing
        Dim xml As ACORDXML = Nothing
        Dim xmlstr As String = String.Empty

        uploadRequest = New EZLynxUpload.UploadRequestType
        uploadRequest.RefID = bp.ID.ToString
        uploadRequest.FileData = New EZLynxUpload.FileType
        uploadRequest.FileData.Name = bp.Policy.ApplicantName
        uploadRequest.FileData.MimeType = "text/xml"

        'Take adavantage of the ToACORDXML function.
        xml = New EZLynxXML(bp.Policy)
        'need to manually set the Customer Login ID for this and all SMART apps
        xml.SignOn.CustomerLoginID = Username
        xmlstr = xml.ToACORDXML.OuterXml

        uploadRequest.FileData.Value = System.Text.UTF8Encoding.ASCII.GetBytes(xmlstr)

        uploadRequests.Add(uploadRequest)
        Dim svc As New EZLynxUpload.EzLynxFileUpload
        AddHandler svc.UploadFileCompleted, AddressOf SendCompleted

        Dim Auth As New EZLynxUpload.AuthenticationHeaderAcct
        Auth.AccountUsername = Username 'Contant. This is the customer account name
        Auth.Username = VendorAccount
        Auth.Password = VendorPassword
        svc.AuthenticationHeaderAcctValue = Auth
        ' The endpoint is set explicitly on this path, while the batch Send uses the proxy's
        ' default Url.
        svc.Url = "https://services.ezlynx.com/EzLynxWebService/EzLynxFileUpload.asmx"

        svc.UploadFileAsync(uploadRequests.ToArray())
        WriteAlfAudit("EZLynxBridge", "Send (policy)", "Policiy sent to EZLynx")
        ' Sent is set after the call starts, so it records that the upload began, not that it
        ' succeeded.
        bp.Sent = True
    End Sub

    Public Sub SendCompleted(ByVal sender As Object, ByVal response As EZLynxUpload.UploadFileCompletedEventArgs)
        Dim drs() As DataRow = Nothing
        ' A call-level error carries no per-record result, so every row still marked Working
        ' becomes Unknown with the error text. The method then returns without raising
        ' DataUpdated.
        If (Not response.Error Is Nothing) Then
            For Each dr As DataRow In SendingData.Rows
                'in this structure, we cannot determine which policy caused the issue
                'so mark all as undetermined -- hopefully the API will provided more
                'defined information in time
                If dr("Progress") = BridgeProgress.Working.ToString() Then
                    dr("Progress") = BridgeProgress.Unknown.ToString
                    dr("URLLink") = "Error Details"
                    dr("StatusInfo") = String.Format("Bridge failed. Error details: {0}", response.Error.ToString)
                End If
            Next
            Return
        End If

        For Each uploadResponse As EZLynxUpload.UploadResponseType In response.Result()

            ' Finds the row whose Guid RecordID matches the returned RefID text, and only the
            ' first match is used.
            drs = SendingData.Select("RecordID = '" & uploadResponse.RefID & "'")
            If drs.Count > 0 Then

                ' Failed and Unknown put a multi-line description in StatusInfo along with link
                ' text offering details. Succeeded stores the returned URL in StatusInfo under the
                ' link text "Click Here". Any other status leaves the row unchanged but still
                ' raises DataUpdated.
                Select Case uploadResponse.StatusEnum
                    Case EZLynxUpload.StatusEnumType.Failed
                        drs(0)("Progress") = BridgeProgress.Failed
                        drs(0)("URLLink") = "Error Details"
                        drs(0)("StatusInfo") = String.Format("Bridge Failed" & vbCrLf &
                                                             "RefID: {0}" & vbCrLf &
                                                             "Applicant Name: {1}" & vbCrLf &
                                                             "Error Info: {2}",
                                                             uploadResponse.RefID,
                                                             uploadResponse.Name,
                                                             uploadResponse.StatusText)
                    Case EZLynxUpload.StatusEnumType.Succeeded
                        drs(0)("Progress") = BridgeProgress.Complete
                        drs(0)("URLLink") = "Click Here"
                        drs(0)("StatusInfo") = uploadResponse.URL
                    Case EZLynxUpload.StatusEnumType.Unknown
                        drs(0)("Progress") = BridgeProgress.Unknown
                        drs(0)("URLLink") = "Response Details"
                        drs(0)("StatusInfo") = String.Format("Unknown Result" & vbCrLf &
                                                             "RefID: {0}" & vbCrLf &
                                                             "Applicant Name: {1}" & vbCrLf &
                                                             "Error Info: {2}",
                                                             uploadResponse.RefID,
                                                             uploadResponse.Name,
                                                             uploadResponse.StatusText)
                End Select
                ' DataUpdated is raised once per matched response and carries the updated row.
                Dim dua As New DataUpdatedArgs
                dua.data = drs(0)
                RaiseDataUpdatedEvent(Me, dua)
            Else
                ' A RefID with no matching row throws, which stops processing of the remaining
                ' responses.
                Throw New Exception(String.Format("Unexpected reference id received from EZLynx. RefID returned: {0}. Status: {1}.", uploadResponse.RefID, uploadResponse.StatusText))

            End If
        Next

    End Sub

    ''' <summary>
    ''' Regenerates the XML for the record whose ID equals RefID, with the same login stamp as Send,
    ''' and lets the user pick a file to write it to. If no policy matches, sXML stays empty and a
    ''' message is shown instead.
    ''' </summary>
    Public Overrides Sub SaveOutput(RefID As System.Guid)
        Dim sXML As String = String.Empty

        For Each bp As Bridge.BridgePolicy In Policies
            If bp.ID = RefID Then
                Dim xml = New EZLynxXML(bp.Policy)
                xml.SignOn.CustomerLoginID = Username
                sXML = xml.ToACORDXML().OuterXml
            End If
        Next

        If Not String.IsNullOrEmpty(sXML) Then
            Dim sfd As New System.Windows.Forms.SaveFileDialog
            ' DefaultExt is appended only when the chosen file name has no extension.
            sfd.DefaultExt = "XML"
            If sfd.ShowDialog = DialogResult.OK Then
                System.IO.File.WriteAllText(sfd.FileName, sXML)
            End If
        Else
            System.Windows.Forms.MessageBox.Show("No data can be exported for this policy.")
        End If
    End Sub

End Class
