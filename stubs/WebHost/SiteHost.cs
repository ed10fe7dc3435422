// Stand-in for a web server: the part living in the site's application domain; HttpListener hands each request to HttpRuntime.
using System;
using System.Net;
using System.Threading;
using System.Web;

namespace WebHost
{
    public class SiteHost : MarshalByRefObject
    {
        // Folders a web server does not serve (as IIS hides them); obj is the build's, as the site is its project folder.
        private static readonly string[] Hidden = { "bin", "obj", "App_Data", "App_Code", "App_Browsers", "App_GlobalResources", "App_LocalResources", "App_WebReferences" };

        private HttpListener listener;

        public override object InitializeLifetimeService()
        {
            return null;
        }

        public bool Listening
        {
            get { return listener != null && listener.IsListening; }
        }

        public void Start(int port)
        {
            listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            var thread = new Thread(Loop);
            thread.IsBackground = true;
            thread.Start();
        }

        private void Loop()
        {
            while (listener.IsListening)
            {
                HttpListenerContext context;
                try
                {
                    context = listener.GetContext();
                }
                catch (Exception)
                {
                    break;
                }
                ThreadPool.QueueUserWorkItem(Serve, context);
            }
        }

        private static void Serve(object state)
        {
            var context = (HttpListenerContext)state;
            string first = Uri.UnescapeDataString(context.Request.Url.AbsolutePath.TrimStart('/').Split('/')[0]);
            if (Array.Exists(Hidden, h => h.Equals(first, StringComparison.OrdinalIgnoreCase)))
            {
                context.Response.StatusCode = 404;
                context.Response.Close();
                return;
            }
            try
            {
                var request = new ListenerWorkerRequest(context);
                HttpRuntime.ProcessRequest(request);
                request.WaitForEnd();
            }
            catch (Exception e)
            {
                // Any failure becomes a bare 500 response, with the exception written only to the
                // console.
                Console.Error.WriteLine(e);
                try { context.Response.StatusCode = 500; context.Response.Close(); } catch (Exception) { }
            }
        }
    }
}
