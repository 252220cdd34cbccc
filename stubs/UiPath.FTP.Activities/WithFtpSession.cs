// Stand-in for UiPath's WithFtpSession activity (UiPath.FTP.Activities): opens an FTP session, runs its
// body with it ("FtpSession"), then closes it. SFTP is not served here.
using System;
using System.Activities;

namespace UiPath.FTP.Activities
{
    public class WithFtpSession : NativeActivity
    {
        public InArgument<string> Host { get; set; }

        public InArgument<int> Port { get; set; }

        public InArgument<string> Username { get; set; }

        public InArgument<string> Password { get; set; }

        public bool UseAnonymousLogin { get; set; }

        public bool UseSftp { get; set; }

        public FtpsMode FtpsMode { get; set; }

        public FtpSslProtocols SslProtocols { get; set; }

        public InArgument<string> ClientCertificatePath { get; set; }

        public InArgument<string> ClientCertificatePassword { get; set; }

        public bool AcceptAllCertificates { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        public ActivityAction<IFtpSession> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var continueOnError = ContinueOnError != null && ContinueOnError.Get(context);
            FtpSession session;
            try
            {
                // In this stub, SFTP fails with NotSupportedException, unlike UiPath, which opens
                // an SFTP session; the client certificate and SSL protocol settings are also
                // ignored here.
                if (UseSftp)
                    throw new NotSupportedException($"{DisplayName} : SFTP is not served here.");
                session = UseAnonymousLogin
                    ? new FtpSession(Host.Get(context), Port?.Get(context) ?? 21, "anonymous", "anonymous", FtpsMode, AcceptAllCertificates)
                    : new FtpSession(Host.Get(context), Port?.Get(context) ?? 21, Username?.Get(context), Password?.Get(context), FtpsMode, AcceptAllCertificates);
            }
            catch when (continueOnError)
            {
                return;
            }
            context.ScheduleAction(Body, (IFtpSession)session, (_, _) => session.Dispose(), (faultContext, _, _) =>
            {
                session.Dispose();
                if (continueOnError)
                    faultContext.HandleFault();
            });
        }
    }
}
