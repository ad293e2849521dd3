' Wraps the mail library's email object: it loads a stored message, embeds local images before
' sending, splits and joins recipient lists, builds replies and forwards, and writes temporary
' HTML or MHT copies for viewing or printing. Images referenced by local file paths are swapped
' for generated content IDs and attached as related files, so the message carries them itself.
' Each temporary file or folder goes under the system temp path with a GUID name, so separate
' calls do not collide. None of these methods deletes what it writes.
Imports System.Text
Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Web

Module EmailUtility
    ''' <summary>
    ''' Blank space placed above the quoted content of replies and forwards: three CRLFs for plain
    ''' text, and the same spacing as three breaks for HTML.
    ''' </summary>
    Private ReplyForwardPlainTextEmailPrepend As String = vbCrLf + vbCrLf + vbCrLf
    Private ReplyForwardHTMLEmailPrepend As String = "<br><br><br>"

    ''' <summary>
    ''' The one place defining where temporary email files go; CreateTemporaryHtml builds all its
    ''' paths from it.
    ''' </summary>
    Public Function GetEmailAttachmentTempPath() As String
        Return IO.Path.GetTempPath
    End Function

    ''' <summary>
    ''' Resolves the supplemental record to a local file through the cloud storage manager and
    ''' parses it as an EML message. Throws InvalidOperationException for Nothing and
    ''' FileNotFoundException when there is no local copy.
    ''' </summary>
    Public Function LoadEmailFromSupplemental(wrapper As BusinessObjects.Supplemental) As Chilkat.Email
        If wrapper Is Nothing Then
            Throw New InvalidOperationException("No content provided to email")
        End If

        Dim filepath As String = CloudStorage.CSManager.GetLocalFilePath(wrapper)
        If Not IO.File.Exists(filepath) Then
            Throw New FileNotFoundException
        End If

        Dim mailman As New Chilkat.MailMan
        mailman.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

        Return mailman.LoadEml(filepath)
    End Function

    ''' <summary>
    ''' Rewrites the HTML body so each img tag pointing at an existing local file refers to a new
    ''' content ID instead, then attaches those files as related parts under those IDs. A tag whose
    ''' source is not found on disk, such as a remote URL, is copied unchanged.
    ''' </summary>
    Public Sub PrepareHTMLEmailForSending(ByRef email As Chilkat.Email)
        Dim reEmbeddedEmail As New StringBuilder
        Dim emailFiles As New List(Of KeyValuePair(Of String, String))

        Dim startIndex As Integer = 0
        Dim imgSrc As String = String.Empty
        Dim recID As String = String.Empty

        ' Matches img tags in any letter case and captures the src value ending in a lowercase
        ' jpg, bmp, gif or png extension, with or without quotes.
        Dim matches As MatchCollection = _
                    Regex.Matches(email.Body, _
                        "<[iI][mM][gG][^>]* [sS][rR][cC]=(?:\""|\')?(?<imgSrc>[^>]*[^/].(?:jpg|bmp|gif|png))(?:\""|\')?[^>]*>")
        For Each m As Match In matches
            ' The body is rebuilt piece by piece: the text between the end of the previous match
            ' and this match is copied as is, then the tag, rewritten or not.
            reEmbeddedEmail.Append(email.Body.Substring(startIndex, m.Index - startIndex))
            recID = Guid.NewGuid.ToString & Path.GetExtension(m.Groups("imgSrc").Value)
            imgSrc = m.Groups("imgSrc").Value
            If File.Exists(HttpUtility.UrlDecode(imgSrc.Replace("file:///", String.Empty))) Then
                emailFiles.Add(New KeyValuePair(Of String, String)(HttpUtility.UrlDecode(imgSrc.Replace("file:///", String.Empty)), recID))
                ' Replace swaps every occurrence of the src text within the tag, not only the
                ' attribute value.
                reEmbeddedEmail.Append(m.Value.Replace(m.Groups("imgSrc").Value, recID))
            Else
                reEmbeddedEmail.Append(m.Value)
            End If

            startIndex = m.Index + m.Length
        Next
        ' Appends the tail after the last match, or the whole body when nothing matched.
        reEmbeddedEmail.Append(email.Body.Substring(startIndex))

        email.SetHtmlBody(reEmbeddedEmail.ToString)
        For Each kvp As KeyValuePair(Of String, String) In emailFiles
            email.AddRelatedFile2(kvp.Key, kvp.Value)
        Next
    End Sub

    ''' <summary>
    ''' Puts a semicolon after every To address, so recipients A and B give "A;B;", and no
    ''' recipients give an empty string.
    ''' </summary>
    Public Function GetSemiColonDelimitedTo(email As Chilkat.Email) As String
        Dim userList As New StringBuilder

        For idx As Integer = 0 To email.NumTo - 1
            userList.AppendFormat("{0};", email.GetToAddr(idx))
        Next

        Return userList.ToString
    End Function

    ''' <summary>
    ''' Splits on whichever of semicolon or comma appears more often; a tie, including a string with
    ''' neither, splits on comma. Items are not trimmed, so "a; b" yields "a" and " b".
    ''' </summary>
    Public Function ParseDelimitedTo(toAddresses As String) As String()
        If toAddresses.Where(Function(x) CStr(x) = ";").Count > toAddresses.Where(Function(x) CStr(x) = ",").Count Then
            Return toAddresses.Split(";")
        Else
            Return toAddresses.Split(",")
        End If
    End Function

    ''' <summary>
    ''' Returns the longer body, or the second one when the lengths are equal; a Nothing argument
    ''' yields the other argument.
    ''' </summary>
    Public Function SelectAppropriateBodyToSend(body1 As String, body2 As String) As String
        If body1 Is Nothing Then Return body2
        If body2 Is Nothing Then Return body1

        Dim bestbody As String = body1

        If body1.Length > body2.Length Then
            bestbody = body1
        Else
            bestbody = body2
        End If

        Return bestbody
    End Function

    ''' <summary>
    ''' Builds the library's reply and adds the spacing above it: HTML breaks when the reply has an
    ''' HTML body, otherwise CRLFs on the text body.
    ''' </summary>
    Public Function CreateReply(email As Chilkat.Email) As Chilkat.Email
        Dim reply As Chilkat.Email = email.CreateReply()
        If reply.HasHtmlBody Then
            reply.SetHtmlBody(ReplyForwardHTMLEmailPrepend & reply.GetHtmlBody())
        Else
            reply.SetTextBody(ReplyForwardPlainTextEmailPrepend & reply.Body, "Text")
        End If
        Return reply
    End Function
    ''' <summary>
    ''' Applies the same spacing rule as CreateReply, to a forward.
    ''' </summary>
    Public Function CreateForward(email As Chilkat.Email) As Chilkat.Email
        Dim forward As Chilkat.Email = email.CreateForward()
        If forward.HasHtmlBody Then
            forward.SetHtmlBody(ReplyForwardHTMLEmailPrepend & forward.GetHtmlBody())
        Else
            forward.SetTextBody(ReplyForwardPlainTextEmailPrepend & forward.Body, "Text")
        End If
        Return forward
    End Function

    ''' <summary>
    ''' Writes an MHT copy to a GUID-named temp file and returns the library's result string.
    ''' </summary>
    Public Function CreateTemporaryMht(email As Chilkat.Email) As String
        Return email.CreateTempMht(IO.Path.Combine(IO.Path.GetTempPath, System.Guid.NewGuid().ToString & ".mht"))
    End Function

    ''' <summary>
    ''' Unpacks the HTML and its related parts into a GUID-named folder beside a GUID-named .html
    ''' file and returns the file path. If unpacking fails, the body is written instead, with CRLFs
    ''' turned into &lt;BR&gt; tags.
    ''' </summary>
    Public Function CreateTemporaryHtml(email As Chilkat.Email) As String
        Dim sId As String = System.Guid.NewGuid.ToString
        Dim filepath As String = IO.Path.Combine(GetEmailAttachmentTempPath, sId & ".html")
        IO.Directory.CreateDirectory(IO.Path.Combine(GetEmailAttachmentTempPath, sId))
        If Not email.UnpackHtml(GetEmailAttachmentTempPath, filepath, IO.Path.Combine(GetEmailAttachmentTempPath, sId)) Then
            'create the file straight off, because there's no attachment files
            IO.File.WriteAllText(filepath, email.Body.Replace(vbCrLf, "<BR>"))
        End If

        Return filepath
    End Function

    ''' <summary>
    ''' Builds a print page with a header block for From, Sent, To and Subject, then an iframe that
    ''' shows the unpacked message body, and opens it in the browser. The page calls print on load.
    ''' autoResize grows the iframe to its content plus a margin, so content 600px tall becomes
    ''' 630px.
    ''' </summary>
    Public Sub OpenEmailForPrintingInBrowser(email As Chilkat.Email)
        Dim defaultFontFamilyStyle = "font-family:Arial;"
        Dim subjectStyle = "font-weight:bold;font-size:16px;margin-left:20px;margin-top:5px;width:500px;display:inline-block;" & defaultFontFamilyStyle
        Dim HeaderLabelStyle = "font-weight:bold;font-size:12px;margin-left:20px;margin-top:5px;width:60px;display:inline-block;" & defaultFontFamilyStyle
        Dim HeaderValueStyle = "font-size:12px;margin-left:10px;display:inline-block;width:300px;" & defaultFontFamilyStyle

        Dim emailGeneratedHtml As New StringBuilder

        emailGeneratedHtml.AppendLine("<html>")
        emailGeneratedHtml.AppendLine("<script language=""JavaScript"">")
        emailGeneratedHtml.AppendLine("<!--")
        emailGeneratedHtml.AppendLine("function autoResize(id){")
        emailGeneratedHtml.AppendLine("    var newheight;")
        emailGeneratedHtml.AppendLine("    var newwidth;")
        emailGeneratedHtml.AppendLine("    var frame = document.getElementById(id);")
        emailGeneratedHtml.AppendLine("    if(frame.contentDocument){")
        emailGeneratedHtml.AppendLine("        newheight = frame.contentDocument.documentElement.scrollHeight + 30;")
        emailGeneratedHtml.AppendLine("        newwidth = frame.contentDocument.documentElement.scrollWidth + 30;")
        emailGeneratedHtml.AppendLine("    } else {")
        emailGeneratedHtml.AppendLine("        if (frame.contentWindow.document) {")
        emailGeneratedHtml.AppendLine("             newheight = frame.contentWindow.document.body.scrollHeight + 30;")
        emailGeneratedHtml.AppendLine("             newwidth = frame.contentWindow.document.body.scrollWidth + 30;")
        emailGeneratedHtml.AppendLine("        } else {")
        emailGeneratedHtml.AppendLine("             newheight = frame.scrollHeight + 100;")
        emailGeneratedHtml.AppendLine("             newwidth = frame.scrollWidth + 50;")
        emailGeneratedHtml.AppendLine("        }")
        emailGeneratedHtml.AppendLine("    }")
        emailGeneratedHtml.AppendLine("    document.getElementById(id).height= (newheight) + ""px"";")
        emailGeneratedHtml.AppendLine("    document.getElementById(id).width= (newwidth) + ""px"";")
        emailGeneratedHtml.AppendLine("}")
        emailGeneratedHtml.AppendLine("//-->")
        emailGeneratedHtml.AppendLine("</script>")
        emailGeneratedHtml.AppendLine("<script language=""JavaScript"">")
        emailGeneratedHtml.AppendLine("<!--")
        emailGeneratedHtml.AppendLine("function printpage(){")
        emailGeneratedHtml.AppendLine("    window.print();")
        emailGeneratedHtml.AppendLine("}")
        emailGeneratedHtml.AppendLine("//-->")
        emailGeneratedHtml.AppendLine("</script>")
        emailGeneratedHtml.AppendLine("<body onload=""printpage()"">")
        emailGeneratedHtml.AppendLine("<div style=""" & subjectStyle & """>InsurancePro Email</div>")
        emailGeneratedHtml.AppendLine("<hr>")
        ' Header values are HTML-encoded; the Sent date uses the current culture's general date
        ' and time pattern.
        emailGeneratedHtml.AppendLine("<div><span style=""" & HeaderLabelStyle & """>From:</span><span style=""" & HeaderValueStyle & """>" + HttpUtility.HtmlEncode(email.FromAddress) + "</span></div>")
        emailGeneratedHtml.AppendLine("<div><span style=""" & HeaderLabelStyle & """>Sent:</span><span style=""" & HeaderValueStyle & """>" + email.LocalDate.ToString("G") + "</span></div>")
        emailGeneratedHtml.AppendLine("<div><span style=""" & HeaderLabelStyle & """>To:</span><span style=""" & HeaderValueStyle & """>" + HttpUtility.HtmlEncode(GetSemiColonDelimitedTo(email)) + "</span></div>")
        emailGeneratedHtml.AppendLine("<div><span style=""" & HeaderLabelStyle & """>Subject:</span><span style=""" & HeaderValueStyle & """>" + HttpUtility.HtmlEncode(email.Subject) + "</span></div>")
        emailGeneratedHtml.AppendLine("<div style=""height:8px;"">&nbsp;</div>")

        Dim sid As String = System.Guid.NewGuid.ToString
        Dim filepath As String = IO.Path.Combine(IO.Path.GetTempPath, sid & ".html")
        Dim outputDir As String = IO.Path.Combine(IO.Path.GetDirectoryName(filepath), sid)

        IO.Directory.CreateDirectory(outputDir)

        ' The body file and its folder share one GUID, and that file path then becomes the iframe
        ' source.
        If Not email.UnpackHtml(IO.Path.GetDirectoryName(filepath), IO.Path.GetFileName(filepath), outputDir) Then
            'create the file straight off, because there's no attachment files
            IO.File.WriteAllText(filepath, email.Body.Replace(vbCrLf, "<BR>"))
        End If

        emailGeneratedHtml.AppendLine("<iframe src=""file:\\" & filepath & """ style=""width:800px;border-width:0px;"" id=""myiframe"" onLoad=""autoResize('myiframe');"" frameBorder=""0""></iframe>")
        emailGeneratedHtml.AppendLine("</body>")
        emailGeneratedHtml.AppendLine("</html>")

        ' The wrapper page gets its own GUID name, apart from the body file it frames.
        Dim temppath As String = IO.Path.Combine(IO.Path.GetTempPath, System.Guid.NewGuid.ToString & ".html")
        IO.File.WriteAllText(temppath, emailGeneratedHtml.ToString)

        Process.Start("IExplore.exe", temppath)
    End Sub

    ''' <summary>
    ''' Writes the last SMTP status and the SMTP session log to the application log.
    ''' </summary>
    Public Sub LogSMTPError(mailman As Chilkat.MailMan)
        Logging.Log("Error sending email. SMTP Status: " & mailman.LastSmtpStatus & vbCrLf &
                    "SMTP Log:" & vbCrLf & mailman.SmtpSessionLog)
    End Sub

End Module
