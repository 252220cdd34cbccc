// Stand-in for the Gmail option enums of UiPath's Google Workspace activities
// (UiPath.GSuite.Activities.Gmail.Enums).
namespace UiPath.GSuite.Activities.Gmail.Enums
{
    /// <summary>How the body is given: here always as plain text.</summary>
    public enum BodyInputType
    {
        Text,
    }

    /// <summary>Named after MimeKit's MessageImportance values, to which it is mapped by name.</summary>
    public enum MailImportance
    {
        Normal,
        High,
    }

    /// <summary>How attachments are given; the code names the activity's default mode (0) only as
    /// default(AttachmentInputMode), beside OneAttachment.</summary>
    public enum AttachmentInputMode
    {
        OneAttachment = 1,
    }
}
