// Stand-in for UiPath's FTP session interface and its settings (UiPath.FTP).
using System;

namespace UiPath.FTP
{
    public enum FtpsMode
    {
        None,
        Explicit,
        Implicit,
    }

    public enum FtpSslProtocols
    {
        Default,
    }

    /// <summary>An open FTP session, as WithFtpSession hands it to its body ("FtpSession").</summary>
    public interface IFtpSession : IDisposable
    {
        /// <summary>Sends a local file to the remote path (a file path, or a folder ending in "/" or existing).</summary>
        void UploadFile(string localPath, string remotePath, bool create, bool overwrite);
    }
}
