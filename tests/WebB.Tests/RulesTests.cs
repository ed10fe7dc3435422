/*
 * Drives web app B over HTTP through the one SiteFixture that the "site" collection shares. Each
 * test opens fresh browsers and adds the users it needs through the admin forms. It then reads the
 * redirect Location or the page text that comes back. A refused action shows up as a redirect to
 * that role's login page, not as an error status.
 */
using System.Net;
using Xunit;

namespace WebB.Tests
{
    // The rules web app B's jobs rest on: logins refuse a wrong password, and every page its menus link is served.
    [Collection("site")]
    public class RulesTests
    {
        private readonly SiteFixture site;

        public RulesTests(SiteFixture site)
        {
            this.site = site;
        }

        [Fact]
        public void Logins_refuse_a_wrong_password_or_an_unknown_user()
        {
            // The roll number and teacher name come from NewId. Appending "x" to each in the
            // checks below gives a user that was never added.
            string roll = site.NewId("r"), name = site.NewId("Tess");
            var browser = site.NewBrowser();
            browser.Post("admin/add", "roll_no", roll, "name", "N" + roll, "password", "right");
            browser.Post("admin/add1", "name", name, "password", "right");
            Assert.Equal("/student/studentLogin", browser.Post("student/checkLogin", "roll_no", roll, "password", "wrong").Location);
            Assert.Equal("/student/studentLogin", browser.Post("student/checkLogin", "roll_no", roll + "x", "password", "right").Location);
            Assert.Equal("/teacher/teacherLogin", browser.Post("teacher/checkLogin", "name", name, "password", "wrong").Location);
            Assert.Equal("/teacher/teacherLogin", browser.Post("teacher/checkLogin", "name", name + "x", "password", "right").Location);
        }

        [Fact]
        public void Attendance_is_saved_only_for_a_logged_in_teacher()
        {
            string student = site.NewId("Sid"), date = site.NewId("2027-01-");
            var browser = site.NewBrowser();
            browser.Post("admin/add", "roll_no", student, "name", student, "password", "pw");
            // This browser never logged in as a teacher, so the post must bounce to the teacher
            // login. The date must then be missing from the student's attendance page.
            Assert.Equal("/teacher/teacherLogin", browser.Post("teacher/attendance1", "date", date, student, "on").Location);
            Assert.DoesNotContain("<td>" + date + "</td>", browser.Get("student/viewAttendance").Text);
        }

        [Theory]
        [InlineData("")]
        [InlineData("home/login")]
        [InlineData("home/aboutus")]
        [InlineData("admin/Index")]
        [InlineData("admin/adminLogin")]
        [InlineData("admin/adminFun")]
        [InlineData("admin/addStudent")]
        [InlineData("admin/addTeacher")]
        [InlineData("admin/removeStudent")]
        [InlineData("admin/removeTeacher")]
        [InlineData("admin/uploadFile")]
        [InlineData("student/studentLogin")]
        [InlineData("teacher/teacherLogin")]
        [InlineData("teacher/submitMarks")]
        [InlineData("teacher/quiz")]
        public void Pages_the_menus_link_are_served(string path)
        {
            // Runs once per InlineData path, each time with a browser that never logged in. The
            // empty path is the site root.
            Assert.Equal(HttpStatusCode.OK, site.NewBrowser().Get(path).Status);
        }
    }
}
