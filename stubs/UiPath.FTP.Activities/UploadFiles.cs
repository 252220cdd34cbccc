// Stand-in for UiPath's UploadFiles activity (UiPath.FTP.Activities): sends a local file, relative to the
// project folder, through the session of the enclosing WithFtpSession ("FtpSession").
using System;
using System.Activities;

namespace UiPath.FTP.Activities
{
    public class UploadFiles : CodeActivity
    {
        public InArgument<string> LocalPath { get; set; }

        public InArgument<string> RemotePath { get; set; }

        public bool Recursive { get; set; }

        public bool Create { get; set; }

        public bool Overwrite { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            try
            {
                var session = context.DataContext.GetProperties()["FtpSession"]?.GetValue(context.DataContext) as IFtpSession
                    ?? throw new InvalidOperationException($"{DisplayName} : no FTP session is open (the activity must be inside WithFtpSession).");
                session.UploadFile(LocalPath.Get(context), RemotePath.Get(context), Create, Overwrite);
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }
    }
}
