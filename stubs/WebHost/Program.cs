// Stand-in for a web server (Debian's xsp4 does not start under Mono 6.8): usage `mono WebHost.exe <site folder> <port>`.
using System;
using System.IO;
using System.Threading;
using System.Web.Hosting;

namespace WebHost
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            if (args.Length < 2)
            {
                Console.Error.WriteLine("usage: mono WebHost.exe <site folder> <port>");
                return 2;
            }
            string site = Path.GetFullPath(args[0]);
            int port = int.Parse(args[1]);

            // The site's application domain loads the host class from the site's bin folder.
            string self = typeof(Program).Assembly.Location;
            string copy = Path.Combine(site, "bin", Path.GetFileName(self));
            if (!File.Exists(copy) || File.GetLastWriteTimeUtc(copy) != File.GetLastWriteTimeUtc(self))
            {
                File.Copy(self, copy, true);
                File.SetLastWriteTimeUtc(copy, File.GetLastWriteTimeUtc(self));
            }

            while (true)
            {
                var host = (SiteHost)ApplicationHost.CreateApplicationHost(typeof(SiteHost), "/", site);
                host.Start(port);
                Console.WriteLine("Serving {0} on http://127.0.0.1:{1}/", site, port);
                try
                {
                    while (host.Listening) Thread.Sleep(500);
                }
                catch (Exception e)
                {
                    // ASP.NET unloads the site's domain when its files change: start it again.
                    Console.WriteLine("Site domain ended ({0}); restarting", e.GetType().Name);
                }
                Thread.Sleep(500);
            }
        }
    }
}
