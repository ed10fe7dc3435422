/*
 * Checks the guards and validation behind web app A's pages on the same shared site. Pages opened
 * without a login, or by the wrong role, redirect to the login page. Refused posts leave no trace
 * in later pages or in mail, and marks posted in several entries are scaled and graded to the
 * expected totals. Users come from site.Enrol and passwords from the sign-up mail.
 */
using Xunit;

namespace WebA.Tests
{
    // The rules web app A's jobs rest on: session guards, the marks scaling and grades, and the refusals on bad input.
    [Collection("site")]
    public class RulesTests
    {
        /// <summary>
        /// Shared by every test in the "site" collection, so ids are drawn from site.NewId.
        /// </summary>
        private readonly SiteFixture site;

        public RulesTests(SiteFixture site)
        {
            this.site = site;
        }

        [Theory]
        [InlineData("Admin/Admin")]
        [InlineData("Teacher/Teacher")]
        [InlineData("Student/Student")]
        [InlineData("StudentSignUp/Index")]
        [InlineData("TeacherSignUp/Index")]
        [InlineData("SubjectTeacher/Index")]
        [InlineData("addSubjectToTeacher/Index")]
        [InlineData("addSubjectToStudent/Index")]
        [InlineData("Search/Index")]
        [InlineData("UpdatePassword/Index")]
        [InlineData("Show/Show")]
        [InlineData("a/a")]
        [InlineData("MarkAttendance/Index")]
        [InlineData("Notice/Index")]
        [InlineData("UpdateMarks/Index")]
        [InlineData("UpdateMarks1/Index")]
        [InlineData("ViewAttendance/Index")]
        [InlineData("ViewAttendance1/Index")]
        [InlineData("ViewAttendanceForStudents/Index")]
        [InlineData("ViewAttendanceForStudents1/Index")]
        [InlineData("ViewNotice/Index")]
        [InlineData("ViewNotice1/Index")]
        [InlineData("ViewResult/Index")]
        public void Pages_behind_the_login_send_a_visitor_to_the_login_page(string path)
        {
            // A fresh browser has never logged in, so each listed path, including pages that
            // normally take a query, must redirect to the login page.
            Assert.Equal("/Home/Index", site.NewBrowser().Get(path).Location);
        }

        [Fact]
        public void Pages_of_another_role_send_the_user_to_the_login_page()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            // A teacher and a student of the same subject, each logged in from its own browser.
            site.Enrol(teacher, "Name" + teacher, student, "Music", "BS10");
            var asStudent = site.LogIn(student, site.Password(student));
            // The student is refused admin and teacher pages.
            foreach (string path in new[] { "Admin/Admin", "Teacher/Teacher", "StudentSignUp/Index", "UpdatePassword/Index", "Show/Show", "a/a", "UpdateMarks/Index" })
                Assert.Equal("/Home/Index", asStudent.Get(path).Location);
            var asTeacher = site.LogIn(teacher, site.Password(teacher));
            // The teacher is refused admin and student pages; Search/Index is one of the admin's
            // pages.
            foreach (string path in new[] { "Admin/Admin", "Student/Student", "Search/Index", "ViewResult/Index", "ViewNotice/Index" })
                Assert.Equal("/Home/Index", asTeacher.Get(path).Location);
        }

        [Fact]
        public void Only_the_admin_signs_up_students_and_updates_their_records()
        {
            string teacher = site.NewId("t"), student = site.NewId("s"), other = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Chess", "BS15");
            var asStudent = site.LogIn(student, site.Password(student));
            // A student's sign-up post is sent to the login page, and the lookup below shows the
            // other student was never created.
            Assert.Equal("/Home/Index", asStudent.Post("StudentSignUp/Index", "Id", other, "name", "N", "fname", "F", "cnic", "c" + other, "address", "A", "phoneNo", "1", "email", other + "@example.org").Location);
            // An update posted with no login is sent to the login page as well.
            Assert.Equal("/Home/Index", site.NewBrowser().Post("UpdateDeleteStudent/Index3", "Id", student, "name", "Changed", "fname", "F", "cnic", "c" + student, "address", "B", "phoneNo", "2", "email", student + "@example.org").Location);
            var admin = site.Admin();
            Assert.Equal("/UpdateDeleteStudent/Index", admin.Post("UpdateDeleteStudent/Index", "name", other).Location);
            admin.Post("UpdateDeleteStudent/Index", "name", student);
            // Enrol names the student "N" + id, so finding that name still there shows the
            // anonymous update changed nothing.
            Assert.Contains("value=\"N" + student + "\"", admin.Get("UpdateDeleteStudent/Index1").Text);
        }

        [Theory]
        [InlineData("sessional:20/25", "20", "F")]
        [InlineData("mid:30/50,final:45/50", "57", "C-")]
        [InlineData("mid:35/35,final:36/40,sessional:20/25", "91", "A")]
        [InlineData("mid:24/35,final:30/40,sessional:15/25", "69", "B-")]
        [InlineData("mid:10/35,mid:30/35,final:20/40", "50", "D")]
        public void Marks_are_scaled_to_35_40_and_25_summed_and_graded(string entries, string total, string grade)
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Geo", "BS11");
            var browser = site.LogIn(teacher, site.Password(teacher));
            // The marks posts name no subject, so they go to the subject of the form opened here.
            browser.Get("UpdateMarks1/Index?name=Geo&password=BS11");
            foreach (string entry in entries.Split(','))
            {
                // Splitting on ':' and '/' turns "mid:30/50" into mid, 30 and 50.
                string[] parts = entry.Split(':', '/');
                browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", parts[0], "marks", parts[1], "totalmarks", parts[2]);
            }
            Assert.Contains("<td>Geo</td><td>BS11</td><td>" + total + "</td><td>" + grade + "</td>", site.LogIn(student, site.Password(student)).Get("ViewResult/Index").Text);
        }

        [Fact]
        public void Marks_above_the_total_are_refused()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Drama", "BS12");
            var browser = site.LogIn(teacher, site.Password(teacher));
            browser.Get("UpdateMarks1/Index?name=Drama&password=BS12");
            // 60 out of 50 redirects to the marks page with a message, and no Drama row reaches
            // the student's result.
            Assert.Equal("/UpdateMarks/Index", browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "mid", "marks", "60", "totalmarks", "50").Location);
            Assert.Contains("may not be greater than the total", browser.Get("UpdateMarks/Index").Text);
            Assert.DoesNotContain("<td>Drama</td>", site.LogIn(student, site.Password(student)).Get("ViewResult/Index").Text);
        }

        [Fact]
        public void Attendance_without_a_date_is_refused_and_the_form_comes_back_with_its_students()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Dance", "BS13");
            var browser = site.LogIn(teacher, site.Password(teacher));
            browser.Get("MarkAttendance/Index?name=Dance&password=BS13");
            // The date field still holds the placeholder, so the post redirects back to the same
            // form with its query.
            Assert.Equal("/MarkAttendance/Index?name=Dance&password=BS13", browser.Post("MarkAttendance/Index1", "datee", "mm/dd/yyyy", "subject", "Dance", "claass", "BS13", "Student[0].Id", student).Location);
            string form = browser.Get("MarkAttendance/Index?name=Dance&password=BS13").Text;
            Assert.Contains("Please choose a date", form);
            // The form comes back listing its student, and nothing has been recorded for that
            // student.
            Assert.Contains("name=\"Student[0].Id\" value=\"" + student + "\"", form);
            Assert.DoesNotContain("<td>P</td>", site.LogIn(student, site.Password(student)).Get("ViewAttendanceForStudents1/Index?name=Dance&password=BS13").Text);
        }

        [Fact]
        public void Sign_ups_with_a_taken_CNIC_or_a_missing_name_are_refused()
        {
            string first = site.NewId("s"), second = site.NewId("s"), teacher = site.NewId("t");
            var admin = site.Admin();
            admin.Post("StudentSignUp/Index", "Id", first, "name", "N", "fname", "F", "cnic", "c" + first, "address", "A", "phoneNo", "1", "email", first + "@example.org");
            // A second student with the first one's CNIC is sent back to the form with a message.
            Assert.Equal("/StudentSignUp/Index", admin.Post("StudentSignUp/Index", "Id", second, "name", "N", "fname", "F", "cnic", "c" + first, "address", "A", "phoneNo", "1", "email", second + "@example.org").Location);
            Assert.Contains("already exists", admin.Get("StudentSignUp/Index").Text);
            // An empty name is not redirected; the form comes back at once with the validation
            // message in its text.
            var refused = admin.Post("TeacherSignUp/Index", "Id", teacher, "name", "", "fname", "F", "cnic", "c" + teacher, "address", "A", "phoneNo", "1", "email", teacher + "@example.org");
            Assert.Contains("The name field is required", refused.Text);
            // Neither refused user is mailed.
            Assert.DoesNotContain(site.Mail.Messages, m => m.Contains("<" + second + "@example.org>"));
            Assert.DoesNotContain(site.Mail.Messages, m => m.Contains("<" + teacher + "@example.org>"));
        }

        [Fact]
        public void The_sign_up_page_checks_the_Id_as_the_user_leaves_it_and_a_taken_Id_is_told()
        {
            string student = site.NewId("s");
            var admin = site.Admin();
            admin.Post("StudentSignUp/Index", "Id", student, "name", "N", "fname", "F", "cnic", "c" + student, "address", "A", "phoneNo", "1", "email", student + "@example.org");
            // On leaving the Id field the page calls check with the CheckId address and the
            // message; &#39; is the encoded quote in the page source.
            Assert.Contains("onblur=\"check(this, &#39;/StudentSignUp/CheckId?Id=&#39;, &#39;This Id already exists&#39;)\"", admin.Get("StudentSignUp/Index").Text);
            // CheckId answers "true" for an Id that is already taken.
            Assert.Equal("true", admin.Get("StudentSignUp/CheckId?Id=" + student).Text);
        }

        [Fact]
        public void A_subject_is_added_to_a_student_only_once_and_only_from_a_teacher_who_teaches_it()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Biology", "BS14");
            var admin = site.Admin();
            // Enrol already gave the student Biology in BS14, so adding it again is refused, and
            // so is a subject this teacher does not teach.
            Assert.Equal("/addSubjectToStudent/Index", admin.Post("addSubjectToStudent/Index1", "StudentId", student, "subject", "Biology", "claass", "BS14", "TeacherName", "Name" + teacher).Location);
            Assert.Contains("already has this subject", admin.Get("addSubjectToStudent/Index").Text);
            Assert.Equal("/addSubjectToStudent/Index", admin.Post("addSubjectToStudent/Index1", "StudentId", student, "subject", "Botany", "claass", "BS14", "TeacherName", "Name" + teacher).Location);
            Assert.Contains("does not teach this subject", admin.Get("addSubjectToStudent/Index").Text);
        }
    }
}
