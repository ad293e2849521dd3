''' <summary>
''' Parses an accounting XML reply. TxID, StatusCode and Message stay at their defaults when the
''' reply has no matching nodes.
''' </summary>
Friend Class QBXMLResponse
    Private strTxID As String = Nothing
    ''' <summary>
    ''' -1 means no statusCode attribute was found.
    ''' </summary>
    Private iStatusCode As Integer = -1
    Private strMessage As String = Nothing
    'Transaction ID (if return TxnID value in send the QBXML request)

    Public ReadOnly Property TxID() As String
        Get
            Return strTxID
        End Get
    End Property
    'Status code (if it exist)

    Public ReadOnly Property StatusCode() As Integer
        Get
            Return iStatusCode
        End Get
    End Property
    'Status message (if it exist)

    Public ReadOnly Property Message() As String
        Get
            Return strMessage
        End Get
    End Property
    'Constructor

    Public Sub New(ByVal strXMLResponse As String)
        Dim xmlDocResponse As New System.Xml.XmlDocument()
        ' Malformed XML throws here, so no object is created.
        xmlDocResponse.LoadXml(strXMLResponse)

        'Response start from outputXMLDoc.QBXMLMsgsRs
        For Each responseMsg As System.Xml.XmlNode In xmlDocResponse.GetElementsByTagName("QBXMLMsgsRs")
            'Loop all children in QBXMLMsgsRs
            For Each responseNode As System.Xml.XmlNode In responseMsg.ChildNodes
                If responseNode.Name = "TxnID" Then
                    strTxID = responseNode.Value
                End If

                ' Every child is checked, so the last child carrying the attribute wins.
                If responseNode.Attributes("statusCode") IsNot Nothing Then
                    ' A non-numeric statusCode throws.
                    iStatusCode = CInt(responseNode.Attributes("statusCode").Value)
                End If

                If responseNode.Attributes("statusMessage") IsNot Nothing Then
                    strMessage = responseNode.Attributes("statusMessage").Value
                End If
            Next
        Next

        'In case not yet get TxID try it will general search
        Dim commonTextList As System.Xml.XmlNodeList = xmlDocResponse.GetElementsByTagName("TxnID")

        ' Overwrites any earlier value with the text of the first TxnID anywhere in the document.
        If commonTextList.Count > 0 Then
            strTxID = commonTextList(0).InnerText
        End If
    End Sub

    ''' <summary>
    ''' Private, so callers must always supply a reply string.
    ''' </summary>
    Private Sub New()
    End Sub
End Class
