/*
 * Serves teacher-side data from its own CMSEntities context: teachers, Teach links between
 * teachers and courses, announcements, files, sessionals, marks and attendance. Student lists come
 * from Take rows for a teacher and course pair. AddSessional must insert the sessional before
 * creating marks, because each Mark needs the new sessional's id. It then seeds a zero mark for
 * every enrolled student, which GetSessionalMarks later reads and UpdateMarks overwrites.
 */
using CMS.Models;
using System;
using System.Collections.Generic;
using System.Linq;

namespace CMS.Models
{
    public class TeacherRepositry : ITeacherRepositry
    {
        CMSEntities db = new CMSEntities();
        
        public void AddTeacher(Teacher obj)
        {
            db.Teachers.Add(obj);
            db.SaveChanges();
        }

        public Teacher GetTeacherByUID(int uid)
        {
            return db.Teachers.First(x => x.UID == uid);
        }
                
        public List<StudentAttendance> GetStudentAttendance(int teacherId, int courseId)
        {
            List<StudentAttendance> returnList = new List<StudentAttendance>();
            // The students are those with a Take row for this teacher and course.
            var list = db.Takes.Where(x => x.TeacherId == teacherId && x.CourseId == courseId).ToList();
            foreach(Take obj in list)
            {
                StudentAttendance attendance = new StudentAttendance();
                attendance.Attendance = new List< Attendance>();
                attendance.Student = obj.Student;
                // Attendance is matched by student and course, not by teacher, and each student's
                // records are ordered newest first.
                foreach(Attendance obj2 in db.Attendances.Where(x=>x.StudentId == obj.StudentId && x.CourseId == courseId).OrderByDescending(x=>x.Date).ToList())
                {
                    attendance.Attendance.Add(obj2);
                }
                returnList.Add(attendance);
            }

            // The final order is by roll number, applied after all students have been collected.
            returnList = returnList.OrderBy(x => x.Student.RollNo).ToList();

            return returnList;

        }

        public List<Announcement> GetAnnouncements(int teacherId, int courseId)
        {
            return db.Announcements.Where(x => x.TeacherId == teacherId && x.CourseId == courseId).ToList();
        }

        public void AddAnnouncement(Announcement obj)
        {
            db.Announcements.Add(obj);
            db.SaveChanges();
        }

        public List<Teacher> GetAllTeachers()
        {
            return db.Teachers.ToList();
        }


        public Teacher GetTeacher(int tid)
        {
            return db.Teachers.First(x => x.Id == tid);
        }

        public List<Course> GetAllCourses(int tid)
        {
            List<Course> list = new List<Course>();
            try
            {
                // Courses are reached through Teach link rows; on failure, whatever was collected
                // before it is returned.
                var list2 = db.Teaches.Where(x => x.TeacherId == tid).ToList();
                foreach (var item in list2)
                {
                    list.Add(item.Course);
                }
            }
            catch(Exception ex)
            {

            }
            return list;
        }


        public Teacher GetTeacherByName(string name)
        {
            return db.Teachers.First(x => x.Name == name);
        }


        public List<Course> GetCoursesForTeacher(int tid)
        {
            List<Course> list = new List<Course>();
            var courses = db.Courses.ToList();
            foreach (var course in courses)
            {
                try
                {
                    // First throws when no link exists, and that exception is what marks the
                    // course as not yet taught by this teacher, so the catch adds it.
                    var t = db.Teaches.First(x => x.TeacherId == tid && x.CourseId == course.Id);
                }
                catch (Exception ex)
                {
                    list.Add(course);
                }
            }
            return list;
        }

        public void AddSubject(int tid, int cid)
        {
            // Links the teacher to the course; no check for an existing link is made here.
            var t = new Teach();
            t.CourseId = cid;
            t.TeacherId = tid;
            db.Teaches.Add(t);
            db.SaveChanges();
        }

        public List<Models.File> GetAllFiles(int tid, int cid)
        {
            List<Models.File> list = new List<File>();
            try
            {
                // On failure, the empty list created above is returned.
                list = db.Files.Where(x => x.CourseId == cid && x.TeacherId == tid).ToList();
            }
            catch(Exception ex)
            {

            }

            return list;
        }

        public void AddFile(Models.File file)
        {
            db.Files.Add(file);
            db.SaveChanges();
        }

        public List<Sessional> GetSessionalList(int tid, int cid)
        {
            List<Sessional> list = new List<Sessional>();
            try
            {
                list = db.Sessionals.Where(x => x.CourseId == cid && x.TeacherId == tid).ToList();
            }
            catch (Exception ex)
            {

            }
            return list;
        }


        public Sessional GetSessional(int sessionalId)
        {
            return db.Sessionals.First(x => x.Id == sessionalId);
        }

        public void UpdateSessional(Sessional obj)
        {
            // The whole entity is marked Modified, so obj must carry every current column value.
            db.Entry(obj).State = System.Data.Entity.EntityState.Modified;
            db.SaveChanges();
        }

        public void AddSessional(Sessional obj)
        {
            db.Sessionals.Add(obj);
            // Saved first so the database assigns obj.Id before the marks reference it.
            db.SaveChanges();
            // Each Take row for this teacher and course counts as one enrolled student, so 30 such
            // rows give 30 Mark rows starting at 0.
            var students = db.Takes.Where(x => x.TeacherId == obj.TeacherId && x.CourseId == obj.CourseId).ToList();
            foreach(var student in students)
            {
                var mark = new Mark();
                mark.SessionalId = obj.Id;
                mark.StudentId = student.StudentId;
                mark.ObtainedMarks = 0;
                db.Marks.Add(mark);
            }
            // The second save writes all seeded marks; if it fails, the sessional from the first
            // save remains without marks.
            db.SaveChanges();
        }

        public List<StudentMarks> GetSessionalMarks(int sessionalId)
        {
            List<StudentMarks> list = new List<StudentMarks>();
            try
            {
                var studentMarks = db.Marks.Where(x => x.SessionalId == sessionalId).ToList();
                foreach(var marks in studentMarks)
                {
                    StudentMarks obj = new StudentMarks();
                    obj.Student = marks.Student;
                    obj.Marks = marks;
                    list.Add(obj);
                }
            }
            catch(Exception ex)
            {

            }

            // Sorted by roll number after the catch, so partial results are still ordered.
            list = list.OrderBy(x => x.Student.RollNo).ToList();

            return list;
        }

        public void UpdateMarks(List<Mark> marks)
        {
            foreach (var mark in marks)
            {
                // Every mark is written in full, so each must hold all its current values, and the
                // single SaveChanges below commits them together.
                db.Entry(mark).State = System.Data.Entity.EntityState.Modified;
            }
            db.SaveChanges();
        }

        public void DeleteAttendance(int tid, int courseId, DateTime date)
        {
            // Removes every record for that teacher, course and date, i.e. the whole class's
            // attendance for one session. The date must equal the stored value exactly, time part
            // included.
            var record = db.Attendances.Where(x => x.TeacherId == tid && x.CourseId == courseId && x.Date.Equals(date)).ToList();
            foreach(var obj in record)
            {
                db.Attendances.Remove(obj);
            }
            db.SaveChanges();
        }
    }
}
