// Stand-in for UiPath's HTTP Request activity (UiPath.Web.Activities.HttpClient): a real request
// with the Accept header, headers, timeout and certificate check the workflow sets.
using System.Activities;
using System.Collections.Generic;
using System.Security;

namespace UiPath.Web
{
    public enum Method
    {
        GET,
        POST,
        PUT,
        DELETE,
    }

    public enum AcceptHeaderType
    {
        ANY,
        XML,
        JSON,
    }
}

namespace UiPath.Web.Activities
{
    public class HttpClient : CodeActivity
    {
        public enum AuthType
        {
            None,
        }

        public InArgument<string> EndPoint { get; set; }

        public UiPath.Web.Method Method { get; set; }

        public UiPath.Web.AcceptHeaderType AcceptFormat { get; set; }

        public string BodyFormat { get; set; }

        public InArgument<string> Body { get; set; }

        public Dictionary<string, InArgument<string>> Headers { get; set; } = new();

        public Dictionary<string, InArgument<string>> Cookies { get; set; } = new();

        public Dictionary<string, InArgument<string>> Parameters { get; set; } = new();

        public Dictionary<string, InArgument<string>> UrlSegments { get; set; } = new();

        public Dictionary<string, InArgument<string>> Attachments { get; set; } = new();

        public InArgument<IEnumerable<string>> FileAttachments { get; set; }

        public InArgument<string> ResourcePath { get; set; }

        public AuthType AuthenticationType { get; set; }

        public InArgument<string> Username { get; set; }

        public InArgument<string> Password { get; set; }

        public InArgument<SecureString> SecurePassword { get; set; }

        public InArgument<string> ConsumerKey { get; set; }

        public InArgument<string> ConsumerSecret { get; set; }

        public InArgument<string> OAuth1Token { get; set; }

        public InArgument<string> OAuth1TokenSecret { get; set; }

        public InArgument<string> OAuth2Token { get; set; }

        public InArgument<int> TimeoutMS { get; set; }

        public InArgument<bool> EnableSSLVerification { get; set; }

        public InArgument<string> ClientCertificate { get; set; }

        public InArgument<string> ClientCertificatePassword { get; set; }

        public InArgument<SecureString> SecureClientCertificatePassword { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        public OutArgument<string> Result { get; set; }

        public OutArgument<int> StatusCode { get; set; }

        public OutArgument<Dictionary<string, string>> ResponseHeaders { get; set; }

        public OutArgument<string> ResponseAttachment { get; set; }

        /// <summary>
        /// Only EndPoint, Method, AcceptFormat, Headers, TimeoutMS and EnableSSLVerification reach
        /// the request here; Body, Cookies, Parameters, UrlSegments, attachments and authentication
        /// are ignored, and ResponseHeaders is never set, unlike UiPath's HTTP Request, which sends
        /// and fills all of these.
        /// </summary>
        protected override void Execute(CodeActivityContext context)
        {
            using var handler = new System.Net.Http.HttpClientHandler();
            if (EnableSSLVerification != null && !EnableSSLVerification.Get(context))
                handler.ServerCertificateCustomValidationCallback = (_, _, _, _) => true;
            using var client = new System.Net.Http.HttpClient(handler);
            var timeout = TimeoutMS?.Get(context) ?? 0;
            if (timeout > 0)
                client.Timeout = System.TimeSpan.FromMilliseconds(timeout);
            using var request = new System.Net.Http.HttpRequestMessage(new System.Net.Http.HttpMethod(Method.ToString()), EndPoint.Get(context));
            request.Headers.Accept.ParseAdd(AcceptFormat switch
            {
                UiPath.Web.AcceptHeaderType.XML => "application/xml",
                UiPath.Web.AcceptHeaderType.JSON => "application/json",
                _ => "*/*",
            });
            foreach (var header in Headers)
                request.Headers.TryAddWithoutValidation(header.Key, header.Value.Get(context));
            // A failed send throws even when ContinueOnError is true, whereas UiPath's activity
            // would carry on.
            using var response = client.Send(request);
            StatusCode?.Set(context, (int)response.StatusCode);
            Result?.Set(context, response.Content.ReadAsStringAsync().GetAwaiter().GetResult());
        }
    }
}
