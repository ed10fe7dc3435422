// Stand-in for a web server: one HttpListener request and response as ASP.NET's HttpWorkerRequest.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Threading;
using System.Web;
using System.Web.Hosting;

namespace WebHost
{
    public class ListenerWorkerRequest : HttpWorkerRequest
    {
        private readonly HttpListenerContext context;
        private readonly byte[] body;
        private readonly ManualResetEvent ended = new ManualResetEvent(false);
        private readonly string appPath = HttpRuntime.AppDomainAppPath;

        public ListenerWorkerRequest(HttpListenerContext context)
        {
            this.context = context;
            var buffer = new MemoryStream();
            if (context.Request.HasEntityBody) context.Request.InputStream.CopyTo(buffer);
            body = buffer.ToArray();
        }

        public void WaitForEnd()
        {
            ended.WaitOne();
        }

        public override string GetUriPath() { return context.Request.Url.LocalPath; }
        public override string GetQueryString() { return context.Request.Url.Query.TrimStart('?'); }
        public override string GetRawUrl() { return context.Request.RawUrl; }
        public override string GetHttpVerbName() { return context.Request.HttpMethod; }
        // HttpListener frames the response itself; HTTP/1.0 keeps HttpResponse from chunking it a second time.
        public override string GetHttpVersion() { return "HTTP/1.0"; }
        public override string GetRemoteAddress() { return context.Request.RemoteEndPoint.Address.ToString(); }
        public override int GetRemotePort() { return context.Request.RemoteEndPoint.Port; }
        public override string GetLocalAddress() { return context.Request.LocalEndPoint.Address.ToString(); }
        public override int GetLocalPort() { return context.Request.LocalEndPoint.Port; }
        public override string GetServerName() { return context.Request.Url.Host; }
        public override string GetAppPath() { return HttpRuntime.AppDomainAppVirtualPath; }
        public override string GetAppPathTranslated() { return appPath; }
        public override string GetFilePath() { return GetUriPath(); }
        public override string GetFilePathTranslated() { return MapPath(GetFilePath()); }
        /// <summary>
        /// Path info is always empty here, so the whole path counts as the file path, whereas IIS
        /// splits off any path info that follows the file name.
        /// </summary>
        public override string GetPathInfo() { return ""; }

        public override string MapPath(string virtualPath)
        {
            // Mono may pass "//App_Data/..." here.
            return Path.Combine(appPath, virtualPath.TrimStart('/').Replace('/', Path.DirectorySeparatorChar));
        }

        public override string GetKnownRequestHeader(int index)
        {
            return context.Request.Headers[GetKnownRequestHeaderName(index)];
        }

        public override string GetUnknownRequestHeader(string name)
        {
            return context.Request.Headers[name];
        }

        public override string[][] GetUnknownRequestHeaders()
        {
            var headers = new List<string[]>();
            foreach (string name in context.Request.Headers.AllKeys)
            {
                if (GetKnownRequestHeaderIndex(name) < 0) headers.Add(new[] { name, context.Request.Headers[name] });
            }
            return headers.ToArray();
        }

        public override byte[] GetPreloadedEntityBody() { return body; }
        public override bool IsEntireEntityBodyIsPreloaded() { return true; }
        public override int GetTotalEntityBodyLength() { return body.Length; }
        public override int ReadEntityBody(byte[] buffer, int size) { return 0; }
        /// <summary>
        /// Every server variable gives null here, whereas IIS supplies them by name.
        /// </summary>
        public override string GetServerVariable(string name) { return null; }

        public override void SendStatus(int statusCode, string statusDescription)
        {
            context.Response.StatusCode = statusCode;
            context.Response.StatusDescription = statusDescription;
        }

        public override void SendKnownResponseHeader(int index, string value)
        {
            SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value);
        }

        public override void SendUnknownResponseHeader(string name, string value)
        {
            var response = context.Response;
            // Transfer-Encoding, Connection and Keep-Alive from ASP.NET are dropped, so
            // HttpListener sets them itself; a real server would send them on.
            if (name.Equals("Content-Length", StringComparison.OrdinalIgnoreCase)) response.ContentLength64 = long.Parse(value);
            else if (name.Equals("Content-Type", StringComparison.OrdinalIgnoreCase)) response.ContentType = value;
            else if (name.Equals("Location", StringComparison.OrdinalIgnoreCase)) response.RedirectLocation = value;
            else if (name.Equals("Transfer-Encoding", StringComparison.OrdinalIgnoreCase) || name.Equals("Connection", StringComparison.OrdinalIgnoreCase) || name.Equals("Keep-Alive", StringComparison.OrdinalIgnoreCase)) return;
            else response.AppendHeader(name, value);
        }

        public override void SendResponseFromMemory(byte[] data, int length)
        {
            if (length > 0) context.Response.OutputStream.Write(data, 0, length);
        }

        public override void SendResponseFromFile(string filename, long offset, long length)
        {
            using (var file = File.OpenRead(filename))
            {
                file.Seek(offset, SeekOrigin.Begin);
                var buffer = new byte[64 * 1024];
                while (length > 0)
                {
                    int read = file.Read(buffer, 0, (int)Math.Min(buffer.Length, length));
                    if (read <= 0) break;
                    context.Response.OutputStream.Write(buffer, 0, read);
                    length -= read;
                }
            }
        }

        public override void SendResponseFromFile(IntPtr handle, long offset, long length)
        {
            // Sending a file by handle always throws here; only the overload that takes a file
            // name sends data.
            throw new NotSupportedException();
        }

        public override void FlushResponse(bool finalFlush)
        {
            context.Response.OutputStream.Flush();
        }

        public override void EndOfRequest()
        {
            try
            {
                context.Response.Close();
            }
            finally
            {
                ended.Set();
            }
        }

        public override void CloseConnection() { }
        /// <summary>
        /// The client always counts as connected and CloseConnection does nothing, whereas a real
        /// server reports a dropped client and can close the connection.
        /// </summary>
        public override bool IsClientConnected() { return true; }
    }
}
