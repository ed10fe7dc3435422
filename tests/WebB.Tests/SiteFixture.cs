// Test helper: a copy of web app B's site with a fresh database from App_Data/Database1.sql, served by stubs/WebHost on a free loopback port.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Http;
using System.Net.Sockets;
using System.Threading;
using Xunit;

namespace WebB.Tests
{
    public class SiteFixture : IDisposable
    {
        private readonly Process host;
        private int counter;
        public readonly string Site;
        public readonly Uri Base;

        public SiteFixture()
        {
            string root = Path.GetDirectoryName(new Uri(typeof(SiteFixture).Assembly.CodeBase).LocalPath);
            while (!File.Exists(Path.Combine(root, "src", "WebB", "WebB.csproj"))) root = Path.GetDirectoryName(root);
            string source = Path.Combine(root, "src", "WebB");
            Site = Path.Combine(Path.GetTempPath(), "webb-tests-" + Guid.NewGuid().ToString("N"));
            Copy(Path.Combine(source, "Views"), Path.Combine(Site, "Views"));
            Copy(Path.Combine(source, "bin"), Path.Combine(Site, "bin"));
            Directory.CreateDirectory(Path.Combine(Site, "App_Data"));
            Directory.CreateDirectory(Path.Combine(Site, "Files"));
            File.Copy(Path.Combine(source, "Global.asax"), Path.Combine(Site, "Global.asax"));
            File.Copy(Path.Combine(source, "Web.config"), Path.Combine(Site, "Web.config"));
            Run("/usr/bin/python3", "-c \"import sqlite3, sys; db = sqlite3.connect(sys.argv[1]); db.executescript(open(sys.argv[2]).read()); db.close()\" \""
                + Path.Combine(Site, "App_Data", "Database1.db") + "\" \"" + Path.Combine(source, "App_Data", "Database1.sql") + "\"");

            var probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            int port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            string exe = Path.Combine(root, "stubs", "WebHost", "bin", "Debug", "net48", "WebHost.exe");
            host = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" \"" + Site + "\" " + port)
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                RedirectStandardError = true
            });
            host.OutputDataReceived += (s, e) => { };
            host.ErrorDataReceived += (s, e) => { };
            host.BeginOutputReadLine();
            host.BeginErrorReadLine();
            Base = new Uri("http://127.0.0.1:" + port + "/");
            for (int i = 0; ; i++)
            {
                try
                {
                    if (NewBrowser().Get("home/Index").Status == HttpStatusCode.OK) break;
                }
                catch (Exception)
                {
                    if (i > 240) throw;
                }
                Thread.Sleep(500);
            }
        }

        public Browser NewBrowser()
        {
            return new Browser(Base);
        }

        // A fresh name for each record a test makes, so that tests sharing the database stay apart.
        public string NewId(string prefix)
        {
            return prefix + Interlocked.Increment(ref counter);
        }

        private static void Copy(string from, string to)
        {
            Directory.CreateDirectory(to);
            foreach (string file in Directory.GetFiles(from)) File.Copy(file, Path.Combine(to, Path.GetFileName(file)));
            foreach (string dir in Directory.GetDirectories(from)) Copy(dir, Path.Combine(to, Path.GetFileName(dir)));
        }

        private static void Run(string file, string arguments)
        {
            using (var process = Process.Start(new ProcessStartInfo(file, arguments) { UseShellExecute = false }))
            {
                process.WaitForExit();
                if (process.ExitCode != 0) throw new InvalidOperationException(file + " failed");
            }
        }

        public void Dispose()
        {
            try { host.Kill(); } catch (Exception) { }
            host.WaitForExit(5000);
            try { Directory.Delete(Site, true); } catch (Exception) { }
        }
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }

    // Test helper: one user's browser, not following redirects.
    public class Browser
    {
        private readonly HttpClient http;

        public Browser(Uri baseAddress)
        {
            http = new HttpClient(new HttpClientHandler { AllowAutoRedirect = false }) { BaseAddress = baseAddress, Timeout = TimeSpan.FromMinutes(3) };
        }

        public Page Get(string path)
        {
            return new Page(http.GetAsync(path).Result);
        }

        public Page Post(string path, params string[] fields)
        {
            var pairs = new List<KeyValuePair<string, string>>();
            for (int i = 0; i < fields.Length; i += 2) pairs.Add(new KeyValuePair<string, string>(fields[i], fields[i + 1]));
            return new Page(http.PostAsync(path, new FormUrlEncodedContent(pairs)).Result);
        }

        public Page Post(string path, HttpContent content)
        {
            return new Page(http.PostAsync(path, content).Result);
        }
    }

    public class Page
    {
        public readonly HttpStatusCode Status;
        public readonly string Location;
        public readonly string Text;

        public Page(HttpResponseMessage response)
        {
            Status = response.StatusCode;
            Location = response.Headers.Location == null ? null : response.Headers.Location.OriginalString;
            Text = response.Content.ReadAsStringAsync().Result;
        }
    }
}
