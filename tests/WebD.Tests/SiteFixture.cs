// Test helper: a copy of web app D's site with a fresh database from App_Data/db_CMS.sql, served by stubs/WebHost on a free loopback port.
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

namespace WebD.Tests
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
            while (!File.Exists(Path.Combine(root, "src", "WebD", "WebD.csproj"))) root = Path.GetDirectoryName(root);
            string source = Path.Combine(root, "src", "WebD");
            site = Path.Combine(Path.GetTempPath(), "webd-tests-" + Guid.NewGuid().ToString("N"));
            Copy(Path.Combine(source, "Views"), Path.Combine(site, "Views"));
            Copy(Path.Combine(source, "bin"), Path.Combine(site, "bin"));
            Directory.CreateDirectory(Path.Combine(site, "App_Data"));
            Directory.CreateDirectory(Path.Combine(site, "Participantsfiles"));
            Directory.CreateDirectory(Path.Combine(site, "AcceptedPapersFiles"));
            File.Copy(Path.Combine(source, "Global.asax"), Path.Combine(site, "Global.asax"));
            File.WriteAllText(Path.Combine(site, "Web.config"), File.ReadAllText(Path.Combine(source, "Web.config"))
                .Replace("key=\"SmtpPort\" value=\"2525\"", "key=\"SmtpPort\" value=\"" + Mail.Port + "\""));
            Run("/usr/bin/python3", "-c \"import sqlite3, sys; db = sqlite3.connect(sys.argv[1]); db.executescript(open(sys.argv[2]).read()); db.close()\" \""
                + Path.Combine(site, "App_Data", "db_CMS.db") + "\" \"" + Path.Combine(source, "App_Data", "db_CMS.sql") + "\"");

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
            admin.Post("Admin/Index", "email", "admin@cms.example", "password", "admin");
            return admin;
        }

        // A new user, signed up through Home/SignUp and signed in.
        public Browser SignUp(string email)
        {
            var browser = NewBrowser();
            browser.Post("Home/SignUp", "name", "Name " + email, "email", email, "research_area", "Area " + email, "country", "PK", "city", "Lahore",
                "biography", "Bio", "workplace", "Work", "password", "pw", "confirm_password", "pw");
            return browser;
        }

        public Browser SignIn(string email, string password)
        {
            var browser = NewBrowser();
            browser.Post("Home/SignIn", "email", email, "password", password);
            return browser;
        }

        // A user organizes a conference (DashBoard/organize) and the administrator approves it; returns its id.
        public int Conference(string name)
        {
            string email = NewId("organizer") + "@example.org";
            var organizer = SignUp(email);
            organizer.Post("DashBoard/organize", "name", name, "web", "www", "startdate", "2027-03-01", "enddate", "2027-03-03", "country", "PK",
                "city", "Lahore", "agenda", "Agenda", "submission_link", "Link", "venue", "Hall", "dis", "CS");
            int id = Pending(name);
            Admin().Get("Admin/authenticate?con_id=" + id);
            return id;
        }

        // The id of a conference waiting for approval, read from the administrator's page.
        public int Pending(string name)
        {
            string page = Admin().Get("Admin/UnautheticatedEvents").Text;
            var match = System.Text.RegularExpressions.Regex.Match(page, "<td>" + name + "</td>(?:(?!</tr>).)*con_id=(\\d+)", System.Text.RegularExpressions.RegexOptions.Singleline);
            return match.Success ? int.Parse(match.Groups[1].Value) : 0;
        }

        // A one-sheet .xlsx file ("Book1") of text cells.
        public static byte[] Xlsx(params string[][] rows)
        {
            var stream = new MemoryStream();
            using (var zip = new System.IO.Compression.ZipArchive(stream, System.IO.Compression.ZipArchiveMode.Create, true))
            {
                Entry(zip, "[Content_Types].xml", "<Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>");
                Entry(zip, "_rels/.rels", "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>");
                Entry(zip, "xl/workbook.xml", "<workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Book1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>");
                Entry(zip, "xl/_rels/workbook.xml.rels", "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>");
                var data = new System.Text.StringBuilder();
                foreach (var row in rows)
                {
                    data.Append("<row>");
                    foreach (var cell in row) data.Append("<c t=\"inlineStr\"><is><t>" + System.Security.SecurityElement.Escape(cell) + "</t></is></c>");
                    data.Append("</row>");
                }
                Entry(zip, "xl/worksheets/sheet1.xml", "<worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>" + data + "</sheetData></worksheet>");
            }
            return stream.ToArray();
        }

        private static void Entry(System.IO.Compression.ZipArchive zip, string name, string text)
        {
            using (var writer = new StreamWriter(zip.CreateEntry(name).Open())) writer.Write("<?xml version=\"1.0\" encoding=\"UTF-8\"?>" + text);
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

        // A multipart form with one file and plain fields.
        public Page Upload(string path, string fileField, string fileName, byte[] file, params string[] fields)
        {
            var content = new MultipartFormDataContent();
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
            Location = response.Headers.Location == null ? null : response.Headers.Location.OriginalString;
            Text = response.Content.ReadAsStringAsync().Result;
        }
    }
}
