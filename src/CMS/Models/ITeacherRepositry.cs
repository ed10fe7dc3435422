/*
 * Declares the teacher-side operations that TeacherRepositry implements. These cover teacher
 * lookups by id, UID or name, the courses a teacher is linked to and those still unlinked, and
 * announcements and files. They also cover sessionals with per-student marks, plus attendance
 * views and deletion by date. Most queries are keyed by a teacher id and course id pair.
 */
using System;
using System.Collections.Generic;
using System.Web;

namespace CMS.Models
{
    public interface ITeacherRepositry
    {
        void AddTeacher(Teacher obj);
        Teacher GetTeacherByUID(int uid);        
        List<StudentAttendance> GetStudentAttendance(int teacherId, int courseId);
        List<Announcement> GetAnnouncements(int teacherId, int courseId);
        void AddAnnouncement(Announcement obj);
        List<Teacher> GetAllTeachers();
        Teacher GetTeacher(int tid);
        List<Course> GetAllCourses(int tid);
        Teacher GetTeacherByName(string name);
        List<Course> GetCoursesForTeacher(int tid);
        void AddSubject(int tid,int cid);
        List<Models.File> GetAllFiles(int tid, int cid);
        void AddFile(Models.File file);
        List<Sessional> GetSessionalList(int tid, int cid);
        Sessional GetSessional(int sessionalId);
        void UpdateSessional(Sessional obj);
        void AddSessional(Sessional obj);
        List<StudentMarks> GetSessionalMarks(int sessionalId);
        void UpdateMarks(List<Mark> marks);
        void DeleteAttendance(int tid, int courseId, DateTime date);
    }
}
