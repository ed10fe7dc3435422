/*
 * Walks web app C through its pages as teachers and students would, using browsers logged in by
 * SiteFixture.LogIn. Where no page makes a change, such as enrolling a student, the SQL goes
 * through SiteFixture.Execute. All tests share one site and database through the "site"
 * collection, so most take their own attendance date or sessional title, and the student2 password
 * change is undone at its end. Results are read from redirect Locations and exact HTML fragments,
 * so the assertions depend on the pages' markup.
 */
using System.Text;
using System.Text.RegularExpressions;
using WebShared;
using Xunit;

namespace WebC.Tests
{
    // Each job of web app C as a user reaches it from the login page of the running site.
    // Seed: teacher (Ahmed Khan) teaches Programming Fundamentals (course 1) and Data Structures; teacher2 (Bilal Raza)
    // Data Structures and Databases; student (Sara Ali, id 1) and student2 (Omar Farooq, id 2) take course 1 with Ahmed Khan.
    [Collection("site")]
    public class JobsTests
    {
        private readonly SiteFixture site;

        public JobsTests(SiteFixture site)
        {
            this.site = site;
        }

        /// <summary>
        /// Finds the title followed by "&lt;/td&gt;", then takes the digits of the nearest
        /// "sessionalId=" after it. Without Singleline, '.' stops at a line break, so the title and
        /// its link must share a line. With no match the result is an empty string. For
        /// "&lt;td&gt;Quiz A&lt;/td&gt;&lt;td&gt;10&lt;/td&gt;...sessionalId=7" it returns "7". The
        /// title goes into the pattern unescaped.
        /// </summary>
        private static string SessionalId(string gradebook, string title)
        {
            return Regex.Match(gradebook, title + "</td>.*?sessionalId=(\\d+)").Groups[1].Value;
        }

        [Fact]
        public void Teacher_and_student_log_in_to_their_courses_and_a_wrong_password_is_refused()
        {
            var browser = site.NewBrowser();
            // A wrong password gives no redirect; the login page comes back carrying the error
            // text.
            Page refused = browser.Post("Home/Index", "userName", "teacher", "password", "wrong");
            Assert.Null(refused.Location);
            Assert.Contains("Wrong user name or password", refused.Text);
            Assert.Equal("/Teacher", browser.Post("Home/Index", "userName", "teacher", "password", "teacher").Location);
            // This is the same browser, now holding the teacher's login, so it lists the teacher's
            // own courses. Databases belongs only to teacher2.
            string courses = browser.Get("Teacher").Text;
            Assert.Contains("Programming Fundamentals", courses);
            Assert.Contains("Data Structures", courses);
            Assert.DoesNotContain("Databases", courses);

            var student = site.NewBrowser();
            Assert.Equal("/Student", student.Post("Home/Index", "userName", "student", "password", "student").Location);
            string taken = student.Get("Student").Text;
            Assert.Contains("Programming Fundamentals", taken);
            // Data Structures is taught by this teacher but not taken by this student, so the
            // student's list leaves it out.
            Assert.DoesNotContain("Data Structures", taken);
        }

        [Fact]
        public void Log_out_ends_the_session()
        {
            var student = site.LogIn("student", "student");
            // After logout the Student page also redirects to the login page, which shows that the
            // session itself was ended.
            Assert.Equal("/", student.Get("Home/Logout").Location);
            Assert.Equal("/", student.Get("Student").Location);
        }

        [Fact]
        public void Student_and_teacher_see_their_profiles()
        {
            Assert.Contains("BCS-001", site.LogIn("student", "student").Get("Student/Profile").Text);
            Assert.Contains("Ahmed Khan", site.LogIn("teacher", "teacher").Get("Teacher/Profile").Text);
        }

        [Fact]
        public void Teacher_marks_attendance_and_the_student_sees_it()
        {
            var teacher = site.LogIn("teacher", "teacher");
            // Each student is a checkbox named chk_ plus the student id, and a box left out of the
            // form counts as absent. Here chk_1 alone makes student 1 Present and student 2 Absent
            // for the day.
            Assert.Equal("/Teacher/Attendance?courseId=1", teacher.Post("Teacher/PostAttendance", "courseId", "1", "date", "2026-11-02", "chk_1", "on").Location);
            Assert.Contains("2026-11-02", teacher.Get("Teacher/Attendance?courseId=1").Text);
            Assert.Contains("<td>2026-11-02</td><td>Present</td>", site.LogIn("student", "student").Get("Student/Attendance?courseId=1").Text);
            Assert.Contains("<td>2026-11-02</td><td>Absent</td>", site.LogIn("student2", "student2").Get("Student/Attendance?courseId=1").Text);
        }

        [Fact]
        public void Teacher_edits_a_day_of_attendance()
        {
            var teacher = site.LogIn("teacher", "teacher");
            teacher.Post("Teacher/PostAttendance", "courseId", "1", "date", "2026-11-03", "chk_1", "on", "chk_2", "on");
            // The update names only chk_2, so student 1 goes from Present to Absent and student 2
            // stays Present.
            Assert.Equal("/Teacher/Attendance?courseId=1", teacher.Post("Teacher/UpdateAttendance", "courseId", "1", "date", "2026-11-03", "chk_2", "on").Location);
            string edit = teacher.Get("Teacher/EditAttendance?courseId=1&date=2026-11-03").Text;
            // An unchecked box renders with two spaces where checked=checked would stand, so this
            // fragment pins student 1 as unchecked.
            Assert.Contains("name=\"chk_1\"  />", edit);
            Assert.Contains("name=\"chk_2\" checked=checked />", edit);
            Assert.Contains("<td>2026-11-03</td><td>Absent</td>", site.LogIn("student", "student").Get("Student/Attendance?courseId=1").Text);
        }

        [Fact]
        public void Teacher_edits_a_day_of_attendance_taken_before_a_student_joined_the_course()
        {
            // In Data Structures (course 2) with Ahmed Khan: Omar Farooq before the day, a new student after it.
            var teacher = site.LogIn("teacher", "teacher");
            // Enrolls student 2 in course 2 with teacher 1 before the day is taken, so the day
            // gets a row for student 2 only.
            site.Execute("INSERT INTO Takes (StudentId, TeacherId, CourseId) VALUES (2, 1, 2);");
            teacher.Post("Teacher/PostAttendance", "courseId", "2", "date", "2026-11-05", "chk_2", "on");
            // Student 3 joins after the day exists and has no row for it. The update below must
            // still go through and mark student 2 Absent, since chk_2 is left out.
            site.Execute("INSERT INTO Users (Id, UserName, Password, Type) VALUES (5, 'student3', 'student3', 'Student'); INSERT INTO Students (Id, UID, Name, RollNo, CreditHour) VALUES (3, 5, 'Hina Tariq', 'BCS-003', 3); INSERT INTO Takes (StudentId, TeacherId, CourseId) VALUES (3, 1, 2);");
            Assert.Equal("/Teacher/Attendance?courseId=2", teacher.Post("Teacher/UpdateAttendance", "courseId", "2", "date", "2026-11-05", "chk_3", "on").Location);
            Assert.Contains("<td>2026-11-05</td><td>Absent</td>", site.LogIn("student2", "student2").Get("Student/Attendance?courseId=2").Text);
        }

        [Fact]
        public void Teacher_deletes_a_day_of_attendance()
        {
            var teacher = site.LogIn("teacher", "teacher");
            teacher.Post("Teacher/PostAttendance", "courseId", "1", "date", "2026-11-04", "chk_1", "on");
            // Deleting is a GET that redirects back to the course's attendance page.
            Assert.Equal("/Teacher/Attendance?courseId=1", teacher.Get("Teacher/DeleteAttendance?courseId=1&date=2026-11-04").Location);
            Assert.DoesNotContain("2026-11-04", teacher.Get("Teacher/Attendance?courseId=1").Text);
            Assert.DoesNotContain("2026-11-04", site.LogIn("student", "student").Get("Student/Attendance?courseId=1").Text);
        }

        [Fact]
        public void Teacher_adds_and_edits_a_sessional()
        {
            var teacher = site.LogIn("teacher", "teacher");
            // After the redirect is checked, the new sessional's id is read back from the
            // gradebook, because the add does not return it.
            Assert.Equal("/Teacher/Gradebook?courseId=1", teacher.Post("Teacher/AddSessional", "CourseId", "1", "TeacherId", "1", "Title", "Quiz A", "Weightage", "10", "TotalMarks", "20").Location);
            string id = SessionalId(teacher.Get("Teacher/Gradebook?courseId=1").Text, "Quiz A");
            Assert.Contains("value=\"Quiz A\"", teacher.Get("Teacher/EditSessional?sessionalId=" + id).Text);
            // The update names the sessional by Id and replaces the title, weightage and total
            // marks together. The row below shows all three new values.
            Assert.Equal("/Teacher/Gradebook?courseId=1", teacher.Post("Teacher/UpdateSessional", "Id", id, "CourseId", "1", "TeacherId", "1", "Title", "Quiz A2", "Weightage", "15", "TotalMarks", "30").Location);
            Assert.Contains("<td>Quiz A2</td><td>15</td><td>30</td>", teacher.Get("Teacher/Gradebook?courseId=1").Text);
        }

        [Fact]
        public void Teacher_enters_marks_and_the_student_sees_them_in_the_grade_book()
        {
            var teacher = site.LogIn("teacher", "teacher");
            teacher.Post("Teacher/AddSessional", "CourseId", "1", "TeacherId", "1", "Title", "Assignment B", "Weightage", "5", "TotalMarks", "10");
            string id = SessionalId(teacher.Get("Teacher/Gradebook?courseId=1").Text, "Assignment B");
            string detail = teacher.Get("Teacher/SessionalDetail?sessionalId=" + id).Text;
            // Before any marks are entered, each enrolled student's input, named chk_ plus the
            // student id, holds 0.
            Assert.Contains("name=\"chk_1\" value=\"0\"", detail);
            Assert.Contains("name=\"chk_2\" value=\"0\"", detail);
            // The marks are keyed by student id, and the sessional id rides in the query string.
            // The 7.5 checks that a fractional mark reaches the student's page intact.
            Assert.Equal("/Teacher/SessionalDetail?sessionalId=" + id, teacher.Post("Teacher/UpdateMarks?sessionalId=" + id, "chk_1", "7.5", "chk_2", "4").Location);
            Assert.Contains("<td>Assignment B</td><td>5</td><td>10</td><td>7.5</td>", site.LogIn("student", "student").Get("Student/GradeBook?courseId=1").Text);
            Assert.Contains("<td>Assignment B</td><td>5</td><td>10</td><td>4</td>", site.LogIn("student2", "student2").Get("Student/GradeBook?courseId=1").Text);
        }

        [Fact]
        public void Teacher_posts_an_announcement_the_student_reads()
        {
            var teacher = site.LogIn("teacher", "teacher");
            // The announcement form carries the course id as a field value, which the add below
            // posts back as CourseId.
            Assert.Contains("name=\"CourseId\" value=\"1\"", teacher.Get("Teacher/PostAnnouncement?courseId=1").Text);
            Assert.Equal("/Teacher/Announcements?courseId=1", teacher.Post("Teacher/AddAnnouncement", "CourseId", "1", "Title", "Midterm", "Description", "Midterm on Monday").Location);
            Assert.Contains("Midterm on Monday", teacher.Get("Teacher/Announcements?courseId=1").Text);
            Assert.Contains("Midterm on Monday", site.LogIn("student", "student").Get("Student/Announcements?courseId=1").Text);
        }

        [Fact]
        public void Teacher_uploads_a_file_the_student_downloads()
        {
            var teacher = site.LogIn("teacher", "teacher");
            // The bytes go up as the "attachment" file part, alongside the courseId and Title
            // fields.
            Assert.Equal("/Teacher/FileManager?courseId=1", teacher.Upload("Teacher/AddFile", "attachment", "lecture1.txt", Encoding.UTF8.GetBytes("Variables and loops"), "courseId", "1", "Title", "Lecture 1").Location);
            Assert.Contains("lecture1.txt", teacher.Get("Teacher/FileManager?courseId=1").Text);
            var student = site.LogIn("student", "student");
            // The download link is taken from the student's file page. Its query separators are
            // HTML-escaped there as &amp; and must be turned back into & before the request.
            string link = Regex.Match(student.Get("Student/FileManager?courseId=1").Text, "href=\"/(Student/DownloadFile[^\"]*)\">lecture1.txt").Groups[1].Value.Replace("&amp;", "&");
            Assert.Equal("Variables and loops", student.Get(link).Text);
        }

        [Fact]
        public void Student_requests_to_add_a_subject_once()
        {
            var student = site.LogIn("student", "student");
            string courses = student.Get("Student/AddSubject").Text;
            // The add page lists only courses the student does not take yet, so Databases appears
            // and the enrolled course does not.
            Assert.Contains("Databases", courses);
            Assert.DoesNotContain("Programming Fundamentals", courses);
            string teachers = student.Get("Student/GetTeacherList?courseTitle=Data%20Structures").Text;
            Assert.Contains("Ahmed Khan", teachers);
            Assert.Contains("Bilal Raza", teachers);
            Assert.Equal("<p>Request set to admin for approval.</p>", student.Get("Student/RequestAddSubject?course=Data%20Structures&teacher=Bilal%20Raza").Text);
            // Repeating the exact request gets the second answer, so only the first request for
            // this course and teacher goes out.
            Assert.Equal("<p>Request already sent.</p>", student.Get("Student/RequestAddSubject?course=Data%20Structures&teacher=Bilal%20Raza").Text);
        }

        [Fact]
        public void Student_requests_to_drop_a_subject_once()
        {
            var student = site.LogIn("student", "student");
            Assert.Contains("RequestDropSubject?courseId=1", student.Get("Student/DropSubject").Text);
            Assert.Equal("<p>Request set to admin for approval.</p>", student.Get("Student/RequestDropSubject?courseId=1").Text);
            Assert.Equal("<p>Request already sent.</p>", student.Get("Student/RequestDropSubject?courseId=1").Text);
        }

        [Fact]
        public void Student_changes_the_password_only_with_the_old_one()
        {
            var student = site.LogIn("student2", "student2");
            // The value 4 is student2's user id as the profile form carries it; the
            // change-password posts below send it back.
            Assert.Contains("name=\"uid\" value=\"4\"", student.Get("Student/Profile").Text);
            Assert.Equal("Wrong password", student.Post("Student/ChangePassword", "uid", "4", "oldPassword", "wrong", "newPassword", "new2").Text);
            Assert.Equal("Password changed.", student.Post("Student/ChangePassword", "uid", "4", "oldPassword", "student2", "newPassword", "new2").Text);
            Assert.Equal("/Student", site.NewBrowser().Post("Home/Index", "userName", "student2", "password", "new2").Location);
            // The old password no longer logs in, so no redirect comes back.
            Assert.Null(site.NewBrowser().Post("Home/Index", "userName", "student2", "password", "student2").Location);
            // Puts the seeded password back, because other tests share this database and log in as
            // student2 with it.
            student.Post("Student/ChangePassword", "uid", "4", "oldPassword", "new2", "newPassword", "student2");
        }

        [Fact]
        public void Teacher_changes_the_password()
        {
            var teacher = site.LogIn("teacher2", "teacher2");
            Assert.Contains("name=\"uid\" value=\"2\"", teacher.Get("Teacher/Profile").Text);
            Assert.Equal("Password changed.", teacher.Post("Teacher/ChangePassword", "uid", "2", "oldPassword", "teacher2", "newPassword", "new2").Text);
            Assert.Equal("/Teacher", site.NewBrowser().Post("Home/Index", "userName", "teacher2", "password", "new2").Location);
        }
    }
}
