// Test helper: a copy of web app D's site with a fresh database from App_Data/db_CMS.sql, served by stubs/WebHost on a free loopback port.
using System.IO;
using WebShared;
using Xunit;

namespace WebD.Tests
{
    /// <summary>
    /// Built once per test collection through SiteCollection; WebSite's Dispose stops the host and
    /// deletes the copy after the last test.
    /// </summary>
    public class SiteFixture : WebSite
    {
        /// <summary>
        /// Copies src/WebD, builds db_CMS.db from its .sql, waits for Home/Index, catches mail, and
        /// creates the two upload folders the site writes into.
        /// </summary>
        public SiteFixture() : base("WebD", "db_CMS", "Home/Index", true, "Participantsfiles", "AcceptedPapersFiles")
        {
        }

        public Browser Admin()
        {
            var admin = NewBrowser();
            // The result of the sign-in is not checked, so a failed sign-in only shows up in later
            // calls made with this browser.
            admin.Post("Admin/Index", "email", "admin@cms.example", "password", "admin");
            return admin;
        }

        // A new user, signed up through Home/SignUp and signed in.
        public Browser SignUp(string email)
        {
            var browser = NewBrowser();
            // Fills every sign-up field; password and confirmation are both "pw", which later
            // sign-ins in the tests rely on; the response is not checked.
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

        // The password that the invitation mail gave the account made for this email.
        public string MailedPassword(string email)
        {
            // Takes the first caught mail addressed to this email that contains the password
            // phrase; Find returns null when none matches.
            var mail = Mail.Messages.Find(m => m.Contains("<" + email + ">") && m.Contains("your password is "));
            // \w+ captures only letters, digits and underscores, so the result stops at the first
            // other character.
            return mail == null ? null : System.Text.RegularExpressions.Regex.Match(mail, "your password is (\\w+)").Groups[1].Value;
        }

        // A user organizes a conference (DashBoard/organize) and the administrator approves it; returns its id.
        public int Conference(string name)
        {
            // A fresh organizer for each call, so conferences made by different calls never share
            // an owner.
            string email = NewId("organizer") + "@example.org";
            var organizer = SignUp(email);
            organizer.Post("DashBoard/organize", "name", name, "web", "www", "startdate", "2027-03-01", "enddate", "2027-03-03", "country", "PK",
                "city", "Lahore", "agenda", "Agenda", "submission_link", "Link", "venue", "Hall", "dis", "CS");
            // If the organize post failed, this is 0 and the approval request below is sent with
            // con_id=0.
            int id = Pending(name);
            Admin().Get("Admin/authenticate?con_id=" + id);
            return id;
        }

        // The id of a conference waiting for approval, read from the administrator's page.
        public int Pending(string name)
        {
            string page = Admin().Get("Admin/UnautheticatedEvents").Text;
            // Requires a cell that equals the name exactly, then scans without passing "</tr>" to
            // the first con_id digits in that row; Singleline lets . cross newlines. For example,
            // "<td>X1</td>…con_id=42" within one row gives 42.
            var match = System.Text.RegularExpressions.Regex.Match(page, "<td>" + name + "</td>(?:(?!</tr>).)*con_id=(\\d+)", System.Text.RegularExpressions.RegexOptions.Singleline);
            return match.Success ? int.Parse(match.Groups[1].Value) : 0;
        }

        // A one-sheet .xlsx file ("Book1") of text cells.
        public static byte[] Xlsx(params string[][] rows)
        {
            // leaveOpen is true so the stream survives the archive; disposing the archive writes
            // the zip directory, so ToArray must run after the using block.
            var stream = new MemoryStream();
            using (var zip = new System.IO.Compression.ZipArchive(stream, System.IO.Compression.ZipArchiveMode.Create, true))
            {
                // The minimal package parts of a spreadsheet: content types, a root link to the
                // workbook, one sheet named Book1 linked as rId1, and that sheet.
                Entry(zip, "[Content_Types].xml", "<Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>");
                Entry(zip, "_rels/.rels", "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>");
                Entry(zip, "xl/workbook.xml", "<workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Book1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>");
                Entry(zip, "xl/_rels/workbook.xml.rels", "<Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>");
                var data = new System.Text.StringBuilder();
                foreach (var row in rows)
                {
                    data.Append("<row>");
                    // Inline strings avoid a shared-strings part; Escape turns &, <, > and quotes
                    // into entities; cells carry no reference, so their order alone sets the
                    // columns.
                    foreach (var cell in row) data.Append("<c t=\"inlineStr\"><is><t>" + System.Security.SecurityElement.Escape(cell) + "</t></is></c>");
                    data.Append("</row>");
                }
                Entry(zip, "xl/worksheets/sheet1.xml", "<worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>" + data + "</sheetData></worksheet>");
            }
            return stream.ToArray();
        }

        private static void Entry(System.IO.Compression.ZipArchive zip, string name, string text)
        {
            // Each part gets an XML declaration; StreamWriter writes UTF-8 by default, which
            // matches it.
            using (var writer = new StreamWriter(zip.CreateEntry(name).Open())) writer.Write("<?xml version=\"1.0\" encoding=\"UTF-8\"?>" + text);
        }
    }

    /// <summary>
    /// Binds the name "site" to one shared SiteFixture, which RulesTests joins through
    /// [Collection("site")].
    /// </summary>
    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }
}
