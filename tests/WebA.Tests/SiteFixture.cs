// Test helper: a copy of web app A's site with a fresh database from App_Data/cms.sql, served by stubs/WebHost on a free loopback port.
using System.Linq;
using System.Text.RegularExpressions;
using WebShared;
using Xunit;

namespace WebA.Tests
{
    public class SiteFixture : WebSite
    {
        public SiteFixture() : base("WebA", "cms", "Home/Index", true)
        {
        }

        public Browser Admin()
        {
            return LogIn("admin", "admin");
        }

        public Browser LogIn(string name, string password)
        {
            var browser = NewBrowser();
            browser.Post("Home/Index1", "name", name, "password", password);
            return browser;
        }

        // The password mailed to a user at sign-up.
        public string Password(string id)
        {
            return Mail.Messages.Where(m => m.Contains("<" + id + "@example.org>")).Select(m => Regex.Match(m, "Your login password is (\\w+)").Groups[1].Value).Last(v => v != "");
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
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }
}
