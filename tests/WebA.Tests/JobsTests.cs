/*
 * Drives the running site through one browser object per user. Each test posts forms as the pages
 * would, then reads back the redirect target in Location or the page Text. Each test signs up its
 * own users through the admin pages or site.Enrol, and takes their passwords from the sign-up mail
 * captured in site.Mail, so only the admin account has to exist beforehand. A message shown after
 * a redirect is checked by fetching the target page with the same browser, so each step relies on
 * that browser keeping its session between calls.
 */
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using Xunit;

namespace WebA.Tests
{
    // Each job of web app A as a user reaches it from the login page of the running site.
    [Collection("site")]
    public class JobsTests
    {
        /// <summary>
        /// One fixture is shared by every test in the "site" collection, so all tests use one site
        /// and one database; ids come from site.NewId rather than fixed values so records made by
        /// different tests don't clash.
        /// </summary>
        private readonly SiteFixture site;

        public JobsTests(SiteFixture site)
        {
            this.site = site;
        }

        [Fact]
        public void Admin_logs_in_and_a_wrong_password_is_refused()
        {
            var browser = site.NewBrowser();
            // A refused login redirects back to the login page, and its error shows on the next
            // fetch of that page, not in the post's own response.
            Assert.Equal("/Home/Index", browser.Post("Home/Index1", "name", "admin", "password", "wrong").Location);
            Assert.Contains("Wrong user name or password", browser.Get("Home/Index").Text);
            // This browser has not logged in successfully, so a teacher page sends it back to the
            // login page.
            Assert.Equal("/Home/Index", browser.Get("MarkAttendance/Index").Location);
            // The same browser then logs in as admin, so a failed attempt does not block a later
            // one.
            Assert.Equal("/Admin/Admin", browser.Post("Home/Index1", "name", "admin", "password", "admin").Location);
            Assert.Contains("Sign up a student", browser.Get("Admin/Admin").Text);
        }

        [Fact]
        public void Admin_signs_up_a_student_who_is_mailed_and_logs_in()
        {
            string id = site.NewId("s");
            var admin = site.Admin();
            // The sign-up post redirects to the admin home, where the success message shows on the
            // next fetch; the CNIC is built as "c" + id so it is new on every run.
            Assert.Equal("/Admin/Admin", admin.Post("StudentSignUp/Index", "Id", id, "name", "Sara", "fname", "Saleem", "cnic", "c" + id, "address", "Road 2", "phoneNo", "0301", "email", id + "@example.org").Location);
            Assert.Contains("The student has been signed up", admin.Get("Admin/Admin").Text);
            // The mail is matched by its recipient in angle brackets, so mail sent to other tests'
            // users is ignored.
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + id + "@example.org>") && m.Contains("Successfully Signed Up"));
            var student = site.NewBrowser();
            // site.Password takes the last password found in mails to this id, which is the one
            // this sign-up just sent.
            Assert.Equal("/Student/Student", student.Post("Home/Index1", "name", id, "password", site.Password(id)).Location);
            Assert.Contains("Student: Sara", student.Get("Student/Student").Text);
        }

        [Fact]
        public void Admin_signs_up_a_teacher_who_logs_in()
        {
            string id = site.NewId("t");
            var admin = site.Admin();
            Assert.Equal("/Admin/Admin", admin.Post("TeacherSignUp/Index", "Id", id, "name", "Tariq", "fname", "Fazal", "cnic", "c" + id, "address", "Street 1", "phoneNo", "0300", "email", id + "@example.org").Location);
            Assert.Contains("The teacher has been signed up", admin.Get("Admin/Admin").Text);
            var teacher = site.NewBrowser();
            Assert.Equal("/Teacher/Teacher", teacher.Post("Home/Index1", "name", id, "password", site.Password(id)).Location);
            Assert.Contains("Teacher: Tariq", teacher.Get("Teacher/Teacher").Text);
        }

        [Fact]
        public void Admin_adds_a_subject_to_a_teacher()
        {
            string id = site.NewId("t");
            var admin = site.Admin();
            admin.Post("TeacherSignUp/Index", "Id", id, "name", "Name" + id, "fname", "F", "cnic", "c" + id, "address", "A", "phoneNo", "1", "email", id + "@example.org");
            // This form picks the teacher by name, not by id, so the name is made unique by
            // building it from the id.
            Assert.Contains("Name" + id, admin.Get("addSubjectToTeacher/Index").Text);
            Assert.Equal("/Admin/Admin", admin.Post("addSubjectToTeacher/Index1", "TeacherName", "Name" + id, "subject", "Physics", "claass", "BS2").Location);
            // The teacher's page links each subject and class, with the subject in name and the
            // class in password; &amp; is the ampersand as encoded in the page source.
            Assert.Contains("/MarkAttendance/Index?name=Physics&amp;password=BS2", site.LogIn(id, site.Password(id)).Get("a/a").Text);
        }

        [Fact]
        public void Admin_adds_a_subject_to_a_student()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            // Enrol is used only to make the teacher teach Chemistry to BS3, with a throwaway
            // student, so the subject can be added below to a student signed up separately.
            site.Enrol(teacher, "Name" + teacher, site.NewId("s"), "Chemistry", "BS3");
            var admin = site.Admin();
            admin.Post("StudentSignUp/Index", "Id", student, "name", "N", "fname", "F", "cnic", "c" + student, "address", "A", "phoneNo", "1", "email", student + "@example.org");
            // The subject is added by naming the teacher who teaches it, and the student's
            // attendance page then links that subject and class.
            Assert.Equal("/Admin/Admin", admin.Post("addSubjectToStudent/Index1", "StudentId", student, "subject", "Chemistry", "claass", "BS3", "TeacherName", "Name" + teacher).Location);
            Assert.Contains("The subject has been added to the student", admin.Get("Admin/Admin").Text);
            Assert.Contains("/ViewAttendanceForStudents1/Index?name=Chemistry&amp;password=BS3", site.LogIn(student, site.Password(student)).Get("ViewAttendanceForStudents/Index").Text);
        }

        [Fact]
        public void Admin_finds_updates_and_deletes_a_student()
        {
            string id = site.NewId("s");
            var admin = site.Admin();
            admin.Post("StudentSignUp/Index", "Id", id, "name", "Bilal", "fname", "F", "cnic", "c" + id, "address", "A", "phoneNo", "1", "email", id + "@example.org");
            // Looking up an existing id redirects to Index1, which shows the record as form
            // values.
            Assert.Equal("/UpdateDeleteStudent/Index1", admin.Post("UpdateDeleteStudent/Index", "name", id).Location);
            Assert.Contains("value=\"Bilal\"", admin.Get("UpdateDeleteStudent/Index1").Text);
            // Index3 saves the edited record; the lookup is repeated so that Index1 shows the
            // stored values, not the posted ones.
            Assert.Equal("/Admin/Admin", admin.Post("UpdateDeleteStudent/Index3", "Id", id, "name", "Bilal Khan", "fname", "F", "cnic", "c" + id, "address", "B", "phoneNo", "2", "email", id + "@example.org").Location);
            admin.Post("UpdateDeleteStudent/Index", "name", id);
            Assert.Contains("value=\"Bilal Khan\"", admin.Get("UpdateDeleteStudent/Index1").Text);
            // No id is sent to Index2; it deletes the student found by the last lookup in this
            // browser, so the lookup on the line before is needed.
            Assert.Equal("/Admin/Admin", admin.Get("UpdateDeleteStudent/Index2").Location);
            // After the delete the same lookup goes back to the search form with a not-found
            // message, and the deleted student's mailed password no longer logs in.
            Assert.Equal("/UpdateDeleteStudent/Index", admin.Post("UpdateDeleteStudent/Index", "name", id).Location);
            Assert.Contains("No student has this id", admin.Get("UpdateDeleteStudent/Index").Text);
            Assert.Equal("/Home/Index", site.NewBrowser().Post("Home/Index1", "name", id, "password", site.Password(id)).Location);
        }

        [Fact]
        public void Admin_updates_a_password()
        {
            string id = site.NewId("s");
            var admin = site.Admin();
            admin.Post("StudentSignUp/Index", "Id", id, "name", "N", "fname", "F", "cnic", "c" + id, "address", "A", "phoneNo", "1", "email", id + "@example.org");
            // The hidden __RequestVerificationToken value is read from the form and posted back
            // with the new password, as the page's own form would send it.
            string token = Regex.Match(admin.Get("UpdatePassword/Index").Text, "name=\"__RequestVerificationToken\" type=\"hidden\" value=\"([^\"]+)\"").Groups[1].Value;
            Assert.Equal("/Admin/Admin", admin.Post("UpdatePassword/Index1", "__RequestVerificationToken", token, "name", id, "password", "secret").Location);
            Assert.Contains("The password has been updated", admin.Get("Admin/Admin").Text);
            // The new password logs the student in, and the password mailed at sign-up is refused
            // afterwards.
            Assert.Equal("/Student/Student", site.NewBrowser().Post("Home/Index1", "name", id, "password", "secret").Location);
            Assert.Equal("/Home/Index", site.NewBrowser().Post("Home/Index1", "name", id, "password", site.Password(id)).Location);
        }

        [Fact]
        public void Admin_lists_the_logins_with_their_roles_padded_to_ten_characters()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            // Enrol signs up one teacher and one student, so the list has a login of each role to
            // find.
            site.Enrol(teacher, "Name" + teacher, student, "Art", "BS4");
            string text = site.Admin().Get("Show/Show").Text;
            // Each role is padded with spaces to ten characters: five after "admin", three after
            // "teacher" and "student", so the match checks the padding exactly.
            Assert.Contains("<td>admin</td><td>admin     </td>", text);
            Assert.Contains("<td>" + teacher + "</td><td>teacher   </td>", text);
            Assert.Contains("<td>" + student + "</td><td>student   </td>", text);
        }

        [Fact]
        public void Admin_searches_by_id()
        {
            string id = site.NewId("t");
            var admin = site.Admin();
            admin.Post("TeacherSignUp/Index", "Id", id, "name", "Hamid", "fname", "F", "cnic", "c" + id, "address", "A", "phoneNo", "0300", "email", id + "@example.org");
            // A known id redirects to Search1/Index with that teacher's row; an unknown id goes
            // back to the search form with a message.
            Assert.Equal("/Search1/Index", admin.Post("Search/Index1", "name", id).Location);
            string text = admin.Get("Search1/Index").Text;
            Assert.Contains("<td>Hamid</td>", text);
            Assert.Contains("<td>" + id + "@example.org</td>", text);
            Assert.Equal("/Search/Index", admin.Post("Search/Index1", "name", "nobody").Location);
            Assert.Contains("No teacher or student has this id", admin.Get("Search/Index").Text);
        }

        [Fact]
        public void Teacher_marks_attendance_on_several_days_and_views_it()
        {
            string teacher = site.NewId("t"), s1 = site.NewId("s"), s2 = site.NewId("s");
            // s1 comes in through Enrol, which also makes the teacher teach Math to BS1; s2 is
            // signed up and given Math in BS1 afterwards, so the form lists two students.
            site.Enrol(teacher, "Name" + teacher, s1, "Math", "BS1");
            site.Admin().Post("StudentSignUp/Index", "Id", s2, "name", "N", "fname", "F", "cnic", "c" + s2, "address", "A", "phoneNo", "1", "email", s2 + "@example.org");
            site.Admin().Post("addSubjectToStudent/Index1", "StudentId", s2, "subject", "Math", "claass", "BS1", "TeacherName", "Name" + teacher);
            var browser = site.LogIn(teacher, site.Password(teacher));
            Assert.Contains("/MarkAttendance/Index?name=Math&amp;password=BS1", browser.Get("a/a").Text);
            for (int day = 1; day <= 7; day++)
            {
                // The form is fetched before each post and must list the second student at index
                // 1, since the post names both.
                Assert.Contains("Student[1].Attendance", browser.Get("MarkAttendance/Index?name=Math&password=BS1").Text);
                // Days 1 to 7 give the dates 12/01/2026 to 12/07/2026; s1 sends Attendance "on"
                // while s2 sends no Attendance field, as an unchecked box sends nothing, so each
                // day records one present and one absent.
                Assert.Equal("/Teacher/Teacher", browser.Post("MarkAttendance/Index1", "datee", "12/0" + day + "/2026", "subject", "Math", "claass", "BS1",
                    "Student[0].Id", s1, "Student[0].Attendance", "on", "Student[1].Id", s2).Location);
            }
            Assert.Contains("The attendance has been saved", browser.Get("Teacher/Teacher").Text);
            // The subject list page is opened before the grid, in the order a teacher reaches it.
            browser.Get("ViewAttendance/Index");
            string grid = browser.Get("ViewAttendance1/Index?name=Math&password=BS1").Text;
            // The grid has one header per date, so the last day appears as a column heading.
            Assert.Contains("<th>12/07/2026</th>", grid);
            // Seven days with one present and one absent each give seven P cells and seven A
            // cells.
            Assert.Equal(7, Count(grid, "<td>P</td>"));
            Assert.Equal(7, Count(grid, "<td>A</td>"));
        }

        [Fact]
        public void Student_views_attendance()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Urdu", "BS5");
            var browser = site.LogIn(teacher, site.Password(teacher));
            // The teacher opens the Urdu form for BS5 before posting and marks its only student
            // present on 11/30/2026.
            browser.Get("MarkAttendance/Index?name=Urdu&password=BS5");
            browser.Post("MarkAttendance/Index1", "datee", "11/30/2026", "subject", "Urdu", "claass", "BS5", "Student[0].Id", student, "Student[0].Attendance", "on");
            string text = site.LogIn(student, site.Password(student)).Get("ViewAttendanceForStudents1/Index?name=Urdu&password=BS5").Text;
            // The student's page for the subject shows each date with its mark on one row.
            Assert.Contains("<tr><td>11/30/2026</td><td>P</td></tr>", text);
        }

        [Fact]
        public void Teacher_updates_marks()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Stats", "BS6");
            var browser = site.LogIn(teacher, site.Password(teacher));
            // The marks page links each subject and class the teacher teaches, and the linked form
            // lists the enrolled student by id.
            Assert.Contains("/UpdateMarks1/Index?name=Stats&amp;password=BS6", browser.Get("UpdateMarks/Index").Text);
            Assert.Contains("value=\"" + student + "\"", browser.Get("UpdateMarks1/Index?name=Stats&password=BS6").Text);
            // Mid marks of 30 out of 50 are scaled to 35, so 30 × 35 / 50 = 21, which the result
            // shows as the subject total with grade F.
            Assert.Equal("/Teacher/Teacher", browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "mid", "marks", "30", "totalmarks", "50").Location);
            Assert.Contains("The marks have been saved", browser.Get("Teacher/Teacher").Text);
            Assert.Contains("<td>Stats</td><td>BS6</td><td>21</td><td>F</td>", site.LogIn(student, site.Password(student)).Get("ViewResult/Index").Text);
        }

        [Fact]
        public void Student_views_the_result_with_the_GPA()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Algebra", "BS7");
            var admin = site.Admin();
            // The same teacher and student also get Logic, so the result page has two rows.
            admin.Post("addSubjectToTeacher/Index1", "TeacherName", "Name" + teacher, "subject", "Logic", "claass", "BS7");
            admin.Post("addSubjectToStudent/Index1", "StudentId", student, "subject", "Logic", "claass", "BS7", "TeacherName", "Name" + teacher);
            var browser = site.LogIn(teacher, site.Password(teacher));
            // The marks posts name no subject, so each one goes to the subject of the form opened
            // last; the Logic form is opened before Logic's marks.
            browser.Get("UpdateMarks1/Index?name=Algebra&password=BS7");
            browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "final", "marks", "40", "totalmarks", "40");
            browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "mid", "marks", "35", "totalmarks", "35");
            browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "sessional", "marks", "25", "totalmarks", "25");
            browser.Get("UpdateMarks1/Index?name=Logic&password=BS7");
            browser.Post("UpdateMarks1/Index1", "rolNo", student, "activity", "final", "marks", "40", "totalmarks", "40");
            string text = site.LogIn(student, site.Password(student)).Get("ViewResult/Index").Text;
            // Algebra has full marks in final, mid and sessional, 40 + 35 + 25 = 100 with grade A;
            // Logic has only its final, 40, with grade F.
            Assert.Contains("<td>Algebra</td><td>BS7</td><td>100</td><td>A</td>", text);
            Assert.Contains("<td>Logic</td><td>BS7</td><td>40</td><td>F</td>", text);
            Assert.Contains("GPA: 2.00", text);
        }

        [Fact]
        public void Teacher_uploads_a_notice_and_the_student_reads_it()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "History", "BS8");
            var browser = site.LogIn(teacher, site.Password(teacher));
            // The notice form offers the teacher's subjects as values.
            Assert.Contains("value=\"History\"", browser.Get("Notice/Index").Text);
            // The upload sends a multipart form with the file under the field "file", along with
            // the subject and class fields.
            Assert.Equal("/Teacher/Teacher", browser.Upload("Notice/Index1", "file", "notice.txt", Encoding.UTF8.GetBytes("Test on Monday"), "subject", "History", "claass", "BS8").Location);
            Assert.Contains("The notice has been uploaded", browser.Get("Teacher/Teacher").Text);

            var reader = site.LogIn(student, site.Password(student));
            Assert.Contains("/ViewNotice1/Index?name=History&amp;password=BS8", reader.Get("ViewNotice/Index").Text);
            string list = reader.Get("ViewNotice1/Index?name=History&password=BS8").Text;
            // start lands on the slash after href=" (six characters), and the substring skips that
            // slash and stops before the closing quote, so href="/Notices/x.txt" gives
            // Notices/x.txt, a path in the form Get takes elsewhere.
            int start = list.IndexOf("href=\"/Notices/") + 6;
            Assert.Contains(">notice.txt</a>", list);
            // The fetched notice must hold exactly the uploaded text.
            Assert.Equal("Test on Monday", reader.Get(list.Substring(start + 1, list.IndexOf('"', start) - start - 1)).Text);
        }

        [Fact]
        public void Forgot_password_mails_the_password_when_the_CNIC_matches()
        {
            string teacher = site.NewId("t"), student = site.NewId("s");
            site.Enrol(teacher, "Name" + teacher, student, "Poetry", "BS9");
            var browser = site.NewBrowser();
            // The form sends the id in name and the CNIC in password; sign-up gave the CNIC "c" +
            // id, so this one matches and the password is mailed.
            Assert.Equal("/Home/Index", browser.Post("ForgotPassword/Index1", "name", student, "password", "c" + student).Location);
            Assert.Contains("Your password has been sent", browser.Get("Home/Index").Text);
            // The mailed password must be the same as the one from the sign-up mail.
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + student + "@example.org>") && m.Contains("Your Password is " + site.Password(student)));
            // A wrong CNIC and an unknown id each redirect to the login page, where each one's own
            // message shows on the next fetch.
            browser.Post("ForgotPassword/Index1", "name", teacher, "password", "wrong");
            Assert.Contains("The CNIC does not match this user", browser.Get("Home/Index").Text);
            browser.Post("ForgotPassword/Index1", "name", "nobody", "password", "x");
            Assert.Contains("There is no teacher or student with this id", browser.Get("Home/Index").Text);
        }

        /// <summary>
        /// Counts non-overlapping matches by how much text Replace removes, divided by the length
        /// of part; "&lt;td&gt;P&lt;/td&gt;" has ten characters, so three matches remove 30 and
        /// give 3. part must not be empty, since its length is the divisor.
        /// </summary>
        private static int Count(string text, string part)
        {
            return (text.Length - text.Replace(part, "").Length) / part.Length;
        }
    }
}
