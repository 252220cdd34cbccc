// Placeholders for namespaces of UiPath's FTP package that the workflows import but use no type of
// (UiPath.FTP.Activities.Api, .Api.Models, .File, .SFTP). One type per namespace, so the `using` lines resolve.
namespace UiPath.FTP.Activities.Api
{
    public static class FtpPlaceholder { }
}

namespace UiPath.FTP.Activities.Api.Models
{
    public static class FtpPlaceholder { }
}

namespace UiPath.FTP.Activities.File
{
    public static class FtpPlaceholder { }
}

namespace UiPath.FTP.Activities.SFTP
{
    public static class FtpPlaceholder { }
}
