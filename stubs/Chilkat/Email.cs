// Stand-in for Chilkat.Email and Chilkat.CkDateTime, over MimeKit's MimeMessage: headers, text/HTML bodies,
// attachments, related (embedded) files, reply/forward copies, and unpacking to .mht or to HTML plus part files.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using MimeKit;
using MimeKit.Utils;

namespace Chilkat
{
    public class Email
    {
        private readonly MimeMessage _message;

        public Email() : this(new MimeMessage()) { }

        internal Email(MimeMessage message)
        {
            _message = message;
        }

        /// <summary>The HTML body when there is one, else the plain-text body.</summary>
        public string Body => _message.HtmlBody ?? _message.TextBody ?? string.Empty;

        public string Subject => _message.Subject ?? string.Empty;

        public string FromAddress => _message.From.Mailboxes.FirstOrDefault()?.Address ?? string.Empty;

        public DateTime LocalDate => _message.Date.LocalDateTime;

        public CkDateTime GetDt() => new CkDateTime(_message.Date);

        public int NumTo => _message.To.Mailboxes.Count();

        /// <summary>The address part of the index-th To recipient.</summary>
        public string GetToAddr(int index) => _message.To.Mailboxes.ElementAtOrDefault(index)?.Address;

        public int NumAttachments => Attachments().Count;

        public string GetAttachmentFilename(int index) => Attachments()[index].FileName ?? string.Empty;

        public byte[] GetAttachmentData(int index)
        {
            using (var data = new MemoryStream())
            {
                Attachments()[index].Content.DecodeTo(data);
                return data.ToArray();
            }
        }

        public bool HasHtmlBody() => _message.HtmlBody != null;

        public string GetHtmlBody() => _message.HtmlBody;

        /// <summary>Sets the HTML body, keeping the plain-text body, attachments and related files.</summary>
        public void SetHtmlBody(string html) => Rebuild(_message.TextBody, html, Related(), Attachments());

        /// <summary>Sets a plain-text body (the desktop passes "Text" as the content type), keeping the attachments.</summary>
        public void SetTextBody(string bodyText, string contentType) => Rebuild(bodyText, null, new List<MimePart>(), Attachments());

        /// <summary>Adds a file that the HTML body refers to as filenameInHtml.</summary>
        public void AddRelatedFile2(string fileOnDisk, string filenameInHtml)
        {
            var part = new MimePart(MimeTypes.GetMimeType(fileOnDisk))
            {
                Content = new MimeContent(new MemoryStream(File.ReadAllBytes(fileOnDisk))),
                ContentTransferEncoding = ContentEncoding.Base64,
                ContentLocation = new Uri(filenameInHtml, UriKind.RelativeOrAbsolute),
                ContentId = MimeUtils.GenerateMessageId(),
                FileName = filenameInHtml,
            };
            part.ContentDisposition = new ContentDisposition(ContentDisposition.Inline) { FileName = filenameInHtml };
            var related = Related();
            related.Add(part);
            Rebuild(_message.TextBody, _message.HtmlBody, related, Attachments());
        }

        /// <summary>A copy addressed back to the sender, subject "Re: ...", with the body and related files but no attachments.</summary>
        public Email CreateReply()
        {
            var reply = new MimeMessage();
            var to = _message.ReplyTo.Count > 0 ? _message.ReplyTo : _message.From;
            reply.To.AddRange(to.Mailboxes);
            reply.Subject = Prefixed("Re: ", Subject);
            if (!string.IsNullOrEmpty(_message.MessageId))
            {
                reply.InReplyTo = _message.MessageId;
                reply.References.AddRange(_message.References);
                reply.References.Add(_message.MessageId);
            }
            var email = new Email(reply);
            email.Rebuild(_message.TextBody, _message.HtmlBody, Related(), new List<MimePart>());
            return email;
        }

        /// <summary>A copy with no recipients, subject "FW: ...", keeping body, related files and attachments.</summary>
        public Email CreateForward()
        {
            var forward = new MimeMessage { Subject = Prefixed("FW: ", Subject) };
            var email = new Email(forward);
            email.Rebuild(_message.TextBody, _message.HtmlBody, Related(), Attachments());
            return email;
        }

        /// <summary>Writes the HTML body and its related files as an MHT (multipart/related) file; returns its path.</summary>
        public string CreateTempMht(string mhtPath)
        {
            var mht = new MimeMessage { Subject = Subject };
            mht.From.AddRange(_message.From);
            mht.To.AddRange(_message.To);
            mht.Date = _message.Date;
            var builder = new BodyBuilder { HtmlBody = _message.HtmlBody ?? System.Net.WebUtility.HtmlEncode(Body) };
            foreach (var part in Related()) builder.LinkedResources.Add(part);
            mht.Body = builder.ToMessageBody();
            mht.WriteTo(mhtPath);
            return mhtPath;
        }

        /// <summary>Writes the HTML body to htmlFilename in unpackDir and its related files into partsSubdir, pointing the
        /// HTML at those files. False when there is no HTML body.</summary>
        public bool UnpackHtml(string unpackDir, string htmlFilename, string partsSubdir)
        {
            var html = _message.HtmlBody;
            if (html == null) return false;
            var htmlPath = Path.Combine(unpackDir, htmlFilename);
            var partsDir = Path.Combine(unpackDir, partsSubdir);
            Directory.CreateDirectory(partsDir);
            int n = 0;
            foreach (var part in Related())
            {
                var name = Path.GetFileName(part.FileName ?? part.ContentLocation?.ToString() ?? ("part" + (++n)));
                var file = Path.Combine(partsDir, name);
                using (var stream = File.Create(file)) part.Content.DecodeTo(stream);
                var url = new Uri(file).AbsoluteUri;
                if (!string.IsNullOrEmpty(part.ContentId)) html = html.Replace("cid:" + part.ContentId, url);
                if (part.ContentLocation != null) html = html.Replace(part.ContentLocation.OriginalString, url);
            }
            Directory.CreateDirectory(Path.GetDirectoryName(htmlPath));
            File.WriteAllText(htmlPath, html);
            return true;
        }

        private static string Prefixed(string prefix, string subject) =>
            subject.StartsWith(prefix.Trim(), StringComparison.OrdinalIgnoreCase) ? subject : prefix + subject;

        private List<MimePart> Attachments() => _message.Attachments.OfType<MimePart>().ToList();

        /// <summary>Body parts that are neither attachments nor the text/HTML bodies: files the HTML refers to.</summary>
        private List<MimePart> Related() =>
            _message.BodyParts.OfType<MimePart>().Where(p => !p.IsAttachment && !(p is TextPart)).ToList();

        private void Rebuild(string text, string html, List<MimePart> related, List<MimePart> attachments)
        {
            var builder = new BodyBuilder { TextBody = text, HtmlBody = html };
            foreach (var part in related) builder.LinkedResources.Add(part);
            foreach (var part in attachments) builder.Attachments.Add(part);
            _message.Body = builder.ToMessageBody();
        }
    }

    /// <summary>A date and time as Chilkat returns it from Email.GetDt.</summary>
    public class CkDateTime
    {
        private readonly DateTimeOffset _value;

        internal CkDateTime(DateTimeOffset value)
        {
            _value = value;
        }

        public DateTime GetAsDateTime(bool bLocal) => bLocal ? _value.LocalDateTime : _value.UtcDateTime;
    }
}
