// Stand-in for UiPath's Gmail "Send Email" activity (UiPath.GSuite.Activities.SendEmailConnections).
// The Gmail connection cannot be reached here: each message is written, as a real .eml file
// (MimeKit), into the outbox folder named by the setting GMAIL_OUTBOX (the environment variable;
// "outbox" in the current folder when it is not set).
using System;
using System.Activities;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using MimeKit;
using UiPath.GSuite.Activities.Gmail.Enums;
using UiPath.Platform.ResourceHandling;
using UiPath.Shared.Activities.Utils;

namespace UiPath.GSuite.Activities
{
    public class SendEmailConnections : CodeActivity
    {
        public InArgument<IEnumerable<string>> To { get; set; }

        public InArgument<string> Subject { get; set; }

        public InArgument<string> Body { get; set; }

        public BodyInputType InputType { get; set; }

        public BackupSlot<BodyInputType> InputTypeBackup { get; set; }

        public InArgument<MailImportance> Importance { get; set; }

        /// <summary>
        /// This stub ignores SaveAsDraft and writes the message to the outbox either way, whereas
        /// UiPath's activity, when this is true, saves the message as a Gmail draft instead of
        /// sending it.
        /// </summary>
        public InArgument<bool> SaveAsDraft { get; set; }

        public AttachmentInputMode AttachmentInputMode { get; set; }

        public BackupSlot<AttachmentInputMode> AttachmentsBackup { get; set; }

        public List<InArgument<IResource>> ArgumentAttachments { get; set; } = new List<InArgument<IResource>>();

        public string ConnectionAccountName { get; set; }

        public InArgument<string> ConnectionId { get; set; }

        public bool UseConnectionService { get; set; }

        public bool AuthScopesInvalid { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var message = new MimeMessage();
            message.To.AddRange((To?.Get(context) ?? Enumerable.Empty<string>()).Select(MailboxAddress.Parse));
            message.Subject = Subject?.Get(context) ?? string.Empty;
            message.Importance = Enum.Parse<MessageImportance>((Importance?.Get(context) ?? MailImportance.Normal).ToString());
            var body = new BodyBuilder { TextBody = Body?.Get(context) ?? string.Empty };
            foreach (var attachment in ArgumentAttachments.Select(a => a?.Get(context)).Where(a => a != null))
                body.Attachments.Add(attachment.FullName);
            message.Body = body.ToMessageBody();
            var outbox = Directory.CreateDirectory(Environment.GetEnvironmentVariable("GMAIL_OUTBOX") is { Length: > 0 } folder ? folder : "outbox").FullName;
            message.WriteTo(Path.Combine(outbox, $"{DateTime.Now:yyyyMMdd-HHmmss-fff}-{Guid.NewGuid():N}.eml"));
        }
    }
}
