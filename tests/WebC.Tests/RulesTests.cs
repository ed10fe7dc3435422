/*
 * Checks web app C's access rules on the shared site. A visitor, or a user of the other role, is
 * sent to "/" instead of getting the page. A stored upload is not served by its file path. Request
 * actions called without a login answer with a short refusal text.
 */
using System.Net;
using System.Text;
using Xunit;

namespace WebC.Tests
{
    // The rules web app C's jobs rest on: each page asks for its own role's login.
    [Collection("site")]
    public class RulesTests
    {
        private readonly SiteFixture site;

        public RulesTests(SiteFixture site)
        {
            this.site = site;
        }

        /// <summary>
        /// Each path is opened by a browser that never logged in. The list includes
        /// DeleteAttendance and DownloadFile, whose GETs would change or hand out data, and these
        /// must redirect too.
        /// </summary>
        [Theory]
        [InlineData("Student")]
        [InlineData("Student/Attendance?courseId=1")]
        [InlineData("Student/GradeBook?courseId=1")]
        [InlineData("Student/FileManager?courseId=1")]
        [InlineData("Student/Announcements?courseId=1")]
        [InlineData("Student/Profile")]
        [InlineData("Student/AddSubject")]
        [InlineData("Student/DropSubject")]
        [InlineData("Student/DownloadFile?fid=1&cid=1&tid=1")]
        [InlineData("Teacher")]
        [InlineData("Teacher/Attendance?courseId=1")]
        [InlineData("Teacher/EditAttendance?courseId=1&date=2026-11-01")]
        [InlineData("Teacher/DeleteAttendance?courseId=1&date=2026-11-01")]
        [InlineData("Teacher/PostAnnouncement?courseId=1")]
        [InlineData("Teacher/Profile")]
        [InlineData("Teacher/Announcements?courseId=1")]
        [InlineData("Teacher/FileManager?courseId=1")]
        [InlineData("Teacher/Gradebook?courseId=1")]
        [InlineData("Teacher/EditSessional?sessionalId=1")]
        [InlineData("Teacher/SessionalDetail?sessionalId=1")]
        public void Pages_behind_the_login_send_a_visitor_to_the_login_page(string path)
        {
            Assert.Equal("/", site.NewBrowser().Get(path).Location);
        }

        [Fact]
        public void A_student_cannot_open_the_teacher_pages_nor_a_teacher_the_student_pages()
        {
            // Both users are logged in, so the redirect comes from the role check and not from a
            // missing login.
            Assert.Equal("/", site.LogIn("student", "student").Get("Teacher/Attendance?courseId=1").Location);
            Assert.Equal("/", site.LogIn("teacher", "teacher").Get("Student/Attendance?courseId=1").Location);
        }

        [Fact]
        public void A_course_file_is_had_only_through_the_students_download_page()
        {
            site.LogIn("teacher", "teacher").Upload("Teacher/AddFile", "attachment", "outline.txt", Encoding.UTF8.GetBytes("Week 1"), "courseId", "1", "Title", "Outline");
            // The teacher's upload comes first so that a file exists, yet the direct path under
            // Content/Files must still give 404.
            Assert.Equal(HttpStatusCode.NotFound, site.NewBrowser().Get("Content/Files/1/1/outline.txt").Status);
        }

        [Theory]
        [InlineData("Student/RequestDropSubject?courseId=1", "Not Allowed")]
        [InlineData("Student/RequestAddSubject?course=Databases&teacher=Bilal%20Raza", "Not allowed")]
        [InlineData("Student/ChangePassword?uid=3&oldPassword=student&newPassword=x", "Not Allowed")]
        [InlineData("Teacher/ChangePassword?uid=1&oldPassword=teacher&newPassword=x", "Not allowed")]
        public void Requests_without_a_login_are_not_allowed(string path, string answer)
        {
            // Assert.Equal compares the whole body, so capitals matter: two actions answer "Not
            // Allowed" and two answer "Not allowed".
            Assert.Equal(answer, site.NewBrowser().Get(path).Text);
        }
    }
}
