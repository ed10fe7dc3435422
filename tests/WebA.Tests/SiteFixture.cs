// Test helper: a copy of web app A's site with a fresh database from App_Data/cms.sql, served by stubs/WebHost on a free loopback port.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Http;
using System.Net.Sockets;
using System.Threading;
using Xunit;

namespace WebA.Tests
{
    public class SiteFixture : IDisposable
    {
        private readonly Process host;
        private readonly string site;
        private int counter;
        public readonly Uri Base;
        public readonly SmtpCatcher Mail = new SmtpCatcher();

        public SiteFixture()
        {
            string root = Path.GetDirectoryName(new Uri(typeof(SiteFixture).Assembly.CodeBase).LocalPath);
            while (!File.Exists(Path.Combine(root, "src", "WebA", "WebA.csproj"))) root = Path.GetDirectoryName(root);
            string source = Path.Combine(root, "src", "WebA");
            site = Path.Combine(Path.GetTempPath(), "weba-tests-" + Guid.NewGuid().ToString("N"));
            Copy(Path.Combine(source, "Views"), Path.Combine(site, "Views"));
            Copy(Path.Combine(source, "bin"), Path.Combine(site, "bin"));
            Directory.CreateDirectory(Path.Combine(site, "App_Data"));
            File.Copy(Path.Combine(source, "Global.asax"), Path.Combine(site, "Global.asax"));
            File.WriteAllText(Path.Combine(site, "Web.config"), File.ReadAllText(Path.Combine(source, "Web.config"))
                .Replace("key=\"SmtpPort\" value=\"2525\"", "key=\"SmtpPort\" value=\"" + Mail.Port + "\""));
            Run("/usr/bin/python3", "-c \"import sqlite3, sys; db = sqlite3.connect(sys.argv[1]); db.executescript(open(sys.argv[2]).read()); db.close()\" \""
                + Path.Combine(site, "App_Data", "cms.db") + "\" \"" + Path.Combine(source, "App_Data", "cms.sql") + "\"");

            var probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            int port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            string exe = Path.Combine(root, "stubs", "WebHost", "bin", "Debug", "net48", "WebHost.exe");
            host = Process.Start(new ProcessStartInfo("mono", "\"" + exe + "\" \"" + site + "\" " + port)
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
                    if (NewBrowser().Get("Home/Index").Status == HttpStatusCode.OK) break;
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
            return prefix + Interlocked.Increment(ref counter);
        }

        public Browser Admin()
        {
            var admin = NewBrowser();
            admin.Post("Home/Index1", "name", "admin", "password", "admin");
            return admin;
        }

        public Browser LogIn(string name, string password)
        {
            var browser = NewBrowser();
            browser.Post("Home/Index1", "name", name, "password", password);
            return browser;
        }

        // Signs up a teacher and a student through the admin's pages, the teacher teaching the subject to the class and the student taking it.
        public void Enrol(string teacherId, string teacherName, string studentId, string subject, string claass)
        {
            var admin = Admin();
            admin.Post("TeacherSignUp/Index", "Id", teacherId, "name", teacherName, "fname", "F", "cnic", "c" + teacherId, "address", "A", "phoneNo", "1", "email", teacherId + "@example.org");
            admin.Post("StudentSignUp/Index", "Id", studentId, "name", "N" + studentId, "fname", "F", "cnic", "c" + studentId, "address", "A", "phoneNo", "1", "email", studentId + "@example.org");
            admin.Post("addSubjectToTeacher/Index1", "TeacherName", teacherName, "subject", subject, "claass", claass);
            admin.Post("addSubjectToStudent/Index1", "StudentId", studentId, "subject", subject, "claass", claass, "TeacherName", teacherName);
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
            Mail.Dispose();
            try { Directory.Delete(site, true); } catch (Exception) { }
        }
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }

    // Test helper: one user's browser (its own session cookie), not following redirects.
    public class Browser
    {
        private readonly HttpClient http;

        public Browser(Uri baseAddress)
        {
            http = new HttpClient(new HttpClientHandler { CookieContainer = new CookieContainer(), AllowAutoRedirect = false }) { BaseAddress = baseAddress, Timeout = TimeSpan.FromMinutes(3) };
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
