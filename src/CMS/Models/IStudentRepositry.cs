/*
 * Declares the student-side operations that StudentRepositry implements. These cover student
 * records, lookups by student id or UID, and a student's courses with their attendance, marks,
 * announcements and teachers. They also cover the add and drop request workflow, file lookup,
 * password change and roll-number availability. The request methods return bool to report whether
 * a new request was stored, while AddSubject and RemoveSubject change enrolment directly.
 */
using System.Collections.Generic;
using System.Web;

namespace CMS.Models
{
    public interface IStudentRepositry
    {
        void AddStudent(Student student);
        Student GetStudent(int sid);
        Student GetStudentByUID(int uid);
        List<Student> GetAllStudents();
        List<Course> GetCourses(int sid);
        List<Attendance> GetAttendance(int sid,int courseId);
        Course GetCourse(int cid);
        Teacher GetTeacher(int sid, int cid);
        List<SessionalMarks> GetSessionalMarks(int sid, int cid);
        List<Announcement> GetAnnouncements(int sid,int cid);
        List<TeacherCourse> GetAllTeacherCourse(int sid);
        void RemoveSubject(int sid, int cid);
        List<Course> GetCoursesForStudent(int sid);
        void AddSubject(int sid, int cid,int tid);
        bool RequestDropSubject(int sid, int cid);
        List<AddSubject> GetAddSubjectRequests();
        List<DropSubject> GetDropSubjectRequest();
        void CancelDropRequest(int studentId, int courseId);
        bool RequestAddSubject(int sid, int cid, int tid);
        void CancelAddRequest(int studentId, int courseId, int teacherId);
        Models.File GetFile(int fid);
        bool ChangePassword(int uid,string oldPassword, string newPassword);
        bool IsRollNoAvailable(string rollNo);
    }
}
