/*
 * Runs a background loop that answers every request on the prefix with the same body and content
 * type until disposed, collecting each request's Accept header in a thread-safe bag. Dispose sets
 * the stop flag before stopping the listener, so the blocked GetContext throws while _stopped is
 * true and the loop ends quietly. It then waits for the loop before closing the listener.
 */
using System;
using System.Collections.Concurrent;
using System.Net;
using System.Text;
using System.Threading.Tasks;

namespace Workflows.Tests
{
    /// <summary>Serves one page on a localhost address, as the service a workflow's resource names, and
    /// records the Accept header of each request.</summary>
    internal sealed class LocalWebServer : IDisposable
    {
        private readonly HttpListener _listener = new();
        private readonly Task _loop;
        /// <summary>
        /// Volatile, so the loop thread sees the flag that Dispose sets.
        /// </summary>
        private volatile bool _stopped;

        public LocalWebServer(string prefix, string contentType, string body)
        {
            _listener.Prefixes.Add(prefix);
            _listener.Start();
            _loop = Task.Run(() =>
            {
                while (!_stopped)
                {
                    HttpListenerContext context;
                    try
                    {
                        // Blocks until a request arrives or the listener stops. An exception
                        // raised while not stopping is not caught: it faults the loop task, and
                        // Dispose's Wait rethrows it.
                        context = _listener.GetContext();
                    }
                    catch (Exception) when (_stopped)
                    {
                        return;
                    }
                    AcceptHeaders.Add(context.Request.Headers["Accept"]);
                    var bytes = Encoding.UTF8.GetBytes(body);
                    context.Response.ContentType = contentType;
                    // The length is set before writing so the response carries a Content-Length.
                    context.Response.ContentLength64 = bytes.Length;
                    context.Response.OutputStream.Write(bytes);
                    context.Response.Close();
                }
            });
        }

        public ConcurrentBag<string> AcceptHeaders { get; } = new();

        public void Dispose()
        {
            _stopped = true;
            _listener.Stop();
            _loop.Wait();
            _listener.Close();
        }
    }
}
