/*
 * Exercises web app B through its plain form posts. The admin's add, remove and upload pages are
 * posted from a fresh browser with no login. Each result is read from the redirect target, the
 * page text or the site's folder on disk. Students log in by roll number and teachers by name, and
 * lookups answer with the text true or false.
 */
using System.IO;
using System.Net;
using System.Text;
using Xunit;

namespace WebB.Tests
{
    // Each job of web app B as a user reaches it from the site's menus.
    [Collection("site")]
    public class JobsTests
    {
        /// <summary>
        /// Shared by the "site" collection; ids, names and even the attendance date come from
        /// site.NewId.
        /// </summary>
        private readonly SiteFixture site;

        public JobsTests(SiteFixture site)
        {
            this.site = site;
        }

        [Fact]
        public void Admin_adds_a_student_who_then_logs_in()
        {
            string roll = site.NewId("r");
            var browser = site.NewBrowser();
            // Adding a student redirects to the student login page, and the new credentials then
            // reach the student's menu.
            Assert.Equal("/student/studentLogin", browser.Post("admin/add", "roll_no", roll, "name", "Ali" + roll, "password", "p" + roll).Location);
            Assert.Equal("/student/studentFun", browser.Post("student/checkLogin", "roll_no", roll, "password", "p" + roll).Location);
            Assert.Contains("View attendance", browser.Get("student/studentFun").Text);
        }

        [Fact]
        public void Admin_adds_a_teacher_who_then_logs_in()
        {
            string name = site.NewId("Tom");
            var browser = site.NewBrowser();
            // Adding a teacher redirects to the teacher login page, and the new name and password
            // then reach the teacher's menu.
            Assert.Equal("/teacher/teacherLogin", browser.Post("admin/add1", "name", name, "password", "p" + name).Location);
            Assert.Equal("/teacher/teacherFun", browser.Post("teacher/checkLogin", "name", name, "password", "p" + name).Location);
            Assert.Contains("Mark attendance", browser.Get("teacher/teacherFun").Text);
        }

        [Fact]
        public void Admin_removes_a_student_who_can_no_longer_log_in()
        {
            string roll = site.NewId("r");
            var browser = site.NewBrowser();
            browser.Post("admin/add", "roll_no", roll, "name", "Bea" + roll, "password", "pw");
            // Removing redirects to the admin menu, and the removed student's login is then sent
            // back to the login page.
            Assert.Equal("/admin/adminFun", browser.Post("admin/removety", "roll_no", roll).Location);
            Assert.Equal("/student/studentLogin", browser.Post("student/checkLogin", "roll_no", roll, "password", "pw").Location);
        }

        [Fact]
        public void Admin_removes_a_teacher_who_can_no_longer_log_in()
        {
            string name = site.NewId("Tim");
            var browser = site.NewBrowser();
            browser.Post("admin/add1", "name", name, "password", "pw");
            // A removed teacher's login is likewise sent back to the teacher login page.
            Assert.Equal("/admin/adminFun", browser.Post("admin/remove", "name", name).Location);
            Assert.Equal("/teacher/teacherLogin", browser.Post("teacher/checkLogin", "name", name, "password", "pw").Location);
        }

        [Fact]
        public void Teacher_marks_attendance_and_students_see_it()
        {
            // The date is drawn from NewId as well, so attendance rows from other tests can't
            // match.
            string here = site.NewId("Here"), away = site.NewId("Away"), date = site.NewId("2026-12-"), teacher = site.NewId("Ted");
            var browser = site.NewBrowser();
            browser.Post("admin/add1", "name", teacher, "password", "pw");
            // The teacher logs in before the students are added, and the form then lists each
            // student as a field named by roll number.
            browser.Post("teacher/checkLogin", "name", teacher, "password", "pw");
            browser.Post("admin/add", "roll_no", here, "name", here, "password", "pw");
            browser.Post("admin/add", "roll_no", away, "name", away, "password", "pw");
            Assert.Contains("name=\"" + here + "\"", browser.Get("teacher/markAttendance").Text);
            // Only the present student's field is sent as "on"; the other is left out and recorded
            // absent.
            Assert.Equal("/teacher/teacherFun", browser.Post("teacher/attendance1", "date", date, here, "on").Location);
            string list = browser.Get("student/viewAttendance").Text;
            Assert.Contains("<td>" + here + "</td><td>" + date + "</td><td>present</td>", list);
            Assert.Contains("<td>" + away + "</td><td>" + date + "</td><td>absent</td>", list);
        }

        [Fact]
        public void Admin_uploads_a_file_into_the_sites_Files_folder()
        {
            string name = site.NewId("notes") + ".txt";
            var page = site.NewBrowser().Upload("admin/upload", "file", name, Encoding.UTF8.GetBytes("timetable"));
            // The upload answers with a page rather than a redirect.
            Assert.Equal(HttpStatusCode.OK, page.Status);
            Assert.Contains("1 file(s) uploaded", page.Text);
            // The file lands under Files in the site's folder, with its uploaded name and content.
            Assert.Equal("timetable", File.ReadAllText(Path.Combine(site.Site, "Files", name)));
        }

        [Fact]
        public void Name_lookups_tell_known_students_and_teachers_from_unknown_ones()
        {
            string student = site.NewId("Sam"), teacher = site.NewId("Tara");
            var browser = site.NewBrowser();
            browser.Post("admin/add", "roll_no", student, "name", student, "password", "pw");
            browser.Post("admin/add1", "name", teacher, "password", "pw");
            // The student check answers true for the student added here and false for the teacher,
            // and the teacher check the reverse.
            Assert.Equal("true", browser.Get("student/check?user=" + student).Text);
            Assert.Equal("false", browser.Get("student/check?user=" + teacher).Text);
            Assert.Equal("true", browser.Get("teacher/check?user=" + teacher).Text);
            Assert.Equal("false", browser.Get("teacher/check?user=" + student).Text);
        }
    }
}
