// Test helper shared by the web apps' tests: a copy of a site (src/<name>) with a fresh database from its App_Data .sql, served by stubs/WebHost on a free loopback port; a browser talking to it; the page it gets back.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Http;
using System.Net.Sockets;
using System.Threading;

namespace WebShared
{
    public abstract class WebSite : IDisposable
    {
        /// <summary>
        /// The WebHost process serving the copy; Dispose kills it.
        /// </summary>
        private readonly Process host;
        private int counter;
        public readonly string Site;
        public readonly Uri Base;
        public readonly SmtpCatcher Mail;

        // name: the site's folder under src; database: App_Data/<database>.sql, made into App_Data/<database>.db; ready: the page that answers once the site is up;
        // mail: catch the site's mail (Web.config's mail port pointed at Mail); folders: empty folders the site writes into.
        protected WebSite(string name, string database, string ready, bool mail, params string[] folders)
        {
            // Created first, because its port must be known when Web.config is written below.
            if (mail) Mail = new SmtpCatcher();
            string root = Path.GetDirectoryName(new Uri(typeof(WebSite).Assembly.CodeBase).LocalPath);
            while (!File.Exists(Path.Combine(root, "src", name, name + ".csproj"))) root = Path.GetDirectoryName(root);
            string source = Path.Combine(root, "src", name);
            // A unique temp folder per fixture, so parallel fixtures and earlier runs never share
            // files.
            Site = Path.Combine(Path.GetTempPath(), name.ToLowerInvariant() + "-tests-" + Guid.NewGuid().ToString("N"));
            Copy(Path.Combine(source, "Views"), Path.Combine(Site, "Views"));
            Copy(Path.Combine(source, "bin"), Path.Combine(Site, "bin"));
            Directory.CreateDirectory(Path.Combine(Site, "App_Data"));
            foreach (string folder in folders) Directory.CreateDirectory(Path.Combine(Site, folder));
            File.Copy(Path.Combine(source, "Global.asax"), Path.Combine(Site, "Global.asax"));
            if (mail)
                File.WriteAllText(Path.Combine(Site, "Web.config"), File.ReadAllText(Path.Combine(source, "Web.config"))
                    .Replace("port=\"2525\"", "port=\"" + Mail.Port + "\""));
            else
                File.Copy(Path.Combine(source, "Web.config"), Path.Combine(Site, "Web.config"));
            // Python's sqlite3 runs the whole .sql script into a new .db file; Run throws if
            // python exits non-zero.
            Run("/usr/bin/python3", "-c \"import sqlite3, sys; db = sqlite3.connect(sys.argv[1]); db.executescript(open(sys.argv[2]).read()); db.close()\" \""
                + Path.Combine(Site, "App_Data", database + ".db") + "\" \"" + Path.Combine(source, "App_Data", database + ".sql") + "\"");

            // Binding port 0 and stopping again finds a free port number for the host to bind.
            var probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            int port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            string exe = Path.Combine(root, "stubs", "WebHost", "bin", "Debug", "net48", "WebHost.exe");
            // Runs WebHost.exe under mono with the site folder and port as arguments.
            host = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" \"" + Site + "\" " + port)
            {
                UseShellExecute = false,
                RedirectStandardOutput = true,
                RedirectStandardError = true
            });
            // Both output streams are read and thrown away, so full pipes cannot block the host.
            host.OutputDataReceived += (s, e) => { };
            host.ErrorDataReceived += (s, e) => { };
            host.BeginOutputReadLine();
            host.BeginErrorReadLine();
            Base = new Uri("http://127.0.0.1:" + port + "/");
            // Polls the ready page every 500 ms; connection errors are swallowed until the 242nd
            // failure, about two minutes, and a non-OK answer just waits and tries again.
            for (int i = 0; ; i++)
            {
                try
                {
                    if (NewBrowser().Get(ready).Status == HttpStatusCode.OK) break;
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

        // A fresh id for each record a test makes, so that tests sharing the database stay apart.
        public string NewId(string prefix)
        {
            // Interlocked keeps ids unique across parallel tests; the first call returns prefix +
            // "1".
            return prefix + Interlocked.Increment(ref counter);
        }

        private static void Copy(string from, string to)
        {
            Directory.CreateDirectory(to);
            // Copies files, then recurses into subfolders; the target is new, so File.Copy never
            // meets an existing file.
            foreach (string file in Directory.GetFiles(from)) File.Copy(file, Path.Combine(to, Path.GetFileName(file)));
            foreach (string dir in Directory.GetDirectories(from)) Copy(dir, Path.Combine(to, Path.GetFileName(dir)));
        }

        protected static void Run(string file, string arguments)
        {
            using (var process = Process.Start(new ProcessStartInfo(file, arguments) { UseShellExecute = false }))
            {
                process.WaitForExit();
                if (process.ExitCode != 0) throw new InvalidOperationException(file + " failed");
            }
        }

        public void Dispose()
        {
            // Kill throws if the host has already exited, so the error is ignored and cleanup goes
            // on.
            try { host.Kill(); } catch (Exception) { }
            host.WaitForExit(5000);
            if (Mail != null) Mail.Dispose();
            // Deleting the copy is best effort; files still held open leave the folder behind.
            try { Directory.Delete(Site, true); } catch (Exception) { }
        }
    }

    // Test helper: one user's browser (its own session cookie), not following redirects.
    public class Browser
    {
        private readonly HttpClient http;

        public Browser(Uri baseAddress)
        {
            // Each browser has its own cookie container, hence its own session; redirects are
            // returned rather than followed, and requests wait up to three minutes.
            http = new HttpClient(new HttpClientHandler { CookieContainer = new CookieContainer(), AllowAutoRedirect = false }) { BaseAddress = baseAddress, Timeout = TimeSpan.FromMinutes(3) };
        }

        public Page Get(string path)
        {
            // Blocks on the request, so tests stay synchronous.
            return new Page(http.GetAsync(path).Result);
        }

        public Page Post(string path, params string[] fields)
        {
            var pairs = new List<KeyValuePair<string, string>>();
            // Fields come as name and value pairs; an odd count throws at fields[i + 1].
            for (int i = 0; i < fields.Length; i += 2) pairs.Add(new KeyValuePair<string, string>(fields[i], fields[i + 1]));
            return new Page(http.PostAsync(path, new FormUrlEncodedContent(pairs)).Result);
        }

        // A multipart form with one file and plain fields.
        public Page Upload(string path, string fileField, string fileName, byte[] file, params string[] fields)
        {
            var content = new MultipartFormDataContent();
            // The plain fields go in before the file part.
            for (int i = 0; i < fields.Length; i += 2) content.Add(new StringContent(fields[i + 1]), fields[i]);
            content.Add(new ByteArrayContent(file), fileField, fileName);
            return Post(path, content);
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
            // OriginalString keeps the header as sent, such as "/Home/SignIn", instead of an
            // absolute URI.
            Location = response.Headers.Location == null ? null : response.Headers.Location.OriginalString;
            // The body is read for every status, so error pages can be checked too.
            Text = response.Content.ReadAsStringAsync().Result;
        }
    }
}
