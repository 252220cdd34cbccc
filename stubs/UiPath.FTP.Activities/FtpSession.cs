// Stand-in for the session UiPath's WithFtpSession opens (UiPath.FTP.IFtpSession), on FluentFTP.
using System;
using System.IO;
using FluentFTP;

namespace UiPath.FTP.Activities
{
    /// <summary>
    /// Connects a FluentFTP client when built and uploads through it, appending the local file name
    /// to a remote folder path.
    /// </summary>
    internal sealed class FtpSession : IFtpSession
    {
        /// <summary>The setting that names the machine standing for every FTP host the workflows name.</summary>
        internal const string HostSetting = "FTP_HOST";

        private readonly FtpClient _client;

        internal FtpSession(string host, int port, string username, string password, FtpsMode ftpsMode, bool acceptAllCertificates)
        {
            // This stub ignores the host argument, unlike UiPath, which connects to the host it is
            // given.
            var machine = Environment.GetEnvironmentVariable(HostSetting) is { Length: > 0 } setting ? setting : "127.0.0.1";
            _client = new FtpClient(machine, username, password, port > 0 ? port : 21);
            _client.Config.EncryptionMode = ftpsMode switch
            {
                FtpsMode.Explicit => FtpEncryptionMode.Explicit,
                FtpsMode.Implicit => FtpEncryptionMode.Implicit,
                _ => FtpEncryptionMode.None,
            };
            _client.Config.ValidateAnyCertificate = acceptAllCertificates;
            _client.Connect();
        }

        public void UploadFile(string localPath, string remotePath, bool create, bool overwrite)
        {
            if (!global::System.IO.File.Exists(localPath))
                throw new FileNotFoundException($"Could not find '{localPath}'.", localPath);
            if (remotePath.EndsWith('/') || _client.DirectoryExists(remotePath))
                remotePath = remotePath.TrimEnd('/') + "/" + Path.GetFileName(localPath);
            var status = _client.UploadFile(localPath, remotePath, overwrite ? FtpRemoteExists.Overwrite : FtpRemoteExists.Skip, create);
            if (status == FtpStatus.Skipped)
                throw new IOException($"The remote file '{remotePath}' exists.");
            if (status != FtpStatus.Success)
                throw new IOException($"The upload of '{localPath}' to '{remotePath}' failed.");
        }

        public void Dispose() => _client.Dispose();
    }
}
