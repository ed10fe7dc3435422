/*
 * Serves student-side data from a CMSEntities context, either its own or one passed in, and
 * manages enrolment and add/drop requests. Take rows link a student, a course and a teacher, and
 * most course, teacher and attendance views come from them. Requests live in separate AddSubject
 * and DropSubject tables. RequestAddSubject and RequestDropSubject store a row only when none
 * exists for that student and course, and the Cancel methods delete one. AddSubject and
 * RemoveSubject create or delete the Take row itself, and every write saves immediately.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class StudentRepositry : IStudentRepositry
    {
        CMSEntities db = new CMSEntities();
        public StudentRepositry()
        {

        }

        /// <summary>
        /// Uses the given context for all queries, so entities loaded here are tracked by the
        /// caller's context.
        /// </summary>
        public StudentRepositry(CMSEntities obj)
        {
            db = obj;
        }

        public void AddStudent(Student student)
        {
            db.Students.Add(student);
            db.SaveChanges();
        }

        public Student GetStudent(int sid)
        {
            return db.Students.First(x => x.Id == sid);
        }

        public Student GetStudentByUID(int uid)
        {
            // Throws InvalidOperationException when no student has this UID.
            return db.Students.First(x => x.UID == uid);
        }

        public List<Student> GetAllStudents()
        {
            return db.Students.ToList();
        }

        public List<Course> GetCourses(int sid)
        {
            List<Course> list = new List<Course>();
            try
            {
                // An exception from the query or from a navigation load is swallowed by the catch
                // below, and whatever was added before it is returned.
                var items = db.Takes.Where(x => x.StudentId == sid).ToList();                                
                foreach(var item in items)
                {
                    list.Add(item.Course);
                }
            }
            catch(Exception ex)
            {

            }
            return list;
        }

        public List<Attendance> GetAttendance(int sid,int courseId)
        {
            List<Attendance> list = new List<Attendance>();
            try
            {
                var items = db.Attendances.Where(x => x.StudentId == sid && x.CourseId == courseId).ToList();
                foreach (var item in items)
                {
                    list.Add(item);
                }
            }
            catch (Exception ex)
            {

            }

            // Sorting runs after the catch, so even a partial list comes back newest date first.
            list = list.OrderByDescending(x => x.Date).ToList();

            return list;
        }

        public Course GetCourse(int cid)
        {
            return db.Courses.First(x => x.Id == cid);
        }

        public Teacher GetTeacher(int sid, int cid)
        {
            // Returns the teacher recorded on the student's Take row for this course, and throws
            // if the student does not take it.
            return db.Takes.First(x => x.StudentId == sid && x.CourseId == cid).Teacher;
        }

        public List<SessionalMarks> GetSessionalMarks(int sid, int cid)
        {
            List<SessionalMarks> list = new List<SessionalMarks>();
            try
            {
                // Filters through the Sessional navigation, so only marks belonging to sessionals
                // of this course match.
                var items = db.Marks.Where(x => x.StudentId == sid && x.Sessional.CourseId == cid).ToList();
                foreach (var mark in items)
                {
                    // Only marks whose sessional has NotifyStudent set to true are returned; the
                    // rest stay hidden from the student.
                    if (mark.Sessional.NotifyStudent == true)
                    {
                        var obj = new SessionalMarks();
                        obj.Sessional = mark.Sessional;
                        obj.Marks = mark;
                        list.Add(obj);
                    }
                }
            }
            catch (Exception ex)
            {

            }
            return list;
        }

        public List<Announcement> GetAnnouncements(int sid,int cid)
        {
            List<Announcement> list = new List<Announcement>();
            try
            {
                
                // Announcements are selected by course alone, whichever teacher posted them.
                var items = db.Announcements.Where(x => x.CourseId == cid).ToList();
                foreach (var item in items)
                {
                    list.Add(item);
                }
            }
            catch (Exception ex)
            {

            }
            return list;
        }

        public List<TeacherCourse> GetAllTeacherCourse(int sid)
        {
            List<TeacherCourse> list = new List<TeacherCourse>();
            try
            {
                var items = db.Takes.Where(x => x.StudentId == sid).ToList();
                foreach (var item in items)
                {
                    // Pairs each taken course with the teacher the student takes it with.
                    TeacherCourse tcObj = new TeacherCourse();
                    tcObj.Course = item.Course;
                    tcObj.Teacher = item.Teacher;
                    list.Add(tcObj);
                }
            }
            catch (Exception ex)
            {

            }
            return list;
        }

        public void RemoveSubject(int sid, int cid)
        {
            // Throws InvalidOperationException, and removes nothing, when the student does not
            // take this course.
            var take = db.Takes.First(x => x.StudentId == sid && x.CourseId == cid);
            db.Takes.Remove(take);
            db.SaveChanges();
        }

        public List<Course> GetCoursesForStudent(int sid)
        {
            List<Course> list = new List<Course>();
            // Collects the courses that have no Take row for this student, running one existence
            // query per course.
            var courses = db.Courses.ToList();
            foreach (var course in courses)
            {
                try
                {
                    var t = db.Takes.Where(x => x.StudentId == sid && x.CourseId == course.Id);
                    if (t.Any() == false)
                    {
                        list.Add(course);
                    }
                }
                catch (Exception ex)
                {
                    // If the check throws, the course is still listed as available.
                    list.Add(course);
                }
            }
            return list;
        }

        public void AddSubject(int sid, int cid, int tid)
        {
            // Enrols the student with the given teacher by inserting a Take row directly, without
            // going through the request tables.
            var t = new Take();
            t.CourseId = cid;
            t.StudentId = sid;
            t.TeacherId = tid;
            db.Takes.Add(t);
            db.SaveChanges();
        }

        public bool RequestDropSubject(int sid, int cid)
        {
            bool executed = false;
            try
            {
                // First serves as an existence test here: if a drop request already exists,
                // nothing is written and false is returned.
                var t = db.DropSubjects.First(x => x.StudentId == sid && x.CourseId == cid);
            }
            catch (Exception ex)
            {
                // Reaching the catch means First found no request, so a new row is inserted and
                // true is returned.
                var t = new DropSubject();
                t.CourseId = cid;
                t.StudentId = sid;
                db.DropSubjects.Add(t);
                db.SaveChanges();
                executed = true;
            }
            return executed;
        }

        public List<AddSubject> GetAddSubjectRequests()
        {
            return db.AddSubjects.ToList();
        }

        public List<DropSubject> GetDropSubjectRequest()
        {
            return db.DropSubjects.ToList();
        }

        public void CancelDropRequest(int studentId, int courseId)
        {
            // Throws InvalidOperationException when no pending drop request matches.
            var request = db.DropSubjects.First(x => x.StudentId == studentId && x.CourseId == courseId);
            db.DropSubjects.Remove(request);
            db.SaveChanges();
        }

        public bool RequestAddSubject(int sid, int cid,int tid)
        {
            bool executed = false;
            try
            {
                // The duplicate check matches student and course only. For example, an add request
                // for course 5 with teacher 2 is refused if one for course 5 with teacher 3
                // already exists.
                var t = db.AddSubjects.First(x => x.StudentId == sid && x.CourseId == cid);
            }
            catch (Exception ex)
            {
                var t = new AddSubject();
                t.CourseId = cid;
                t.StudentId = sid;
                t.TeacherId = tid;
                db.AddSubjects.Add(t);
                db.SaveChanges();
                executed = true;
            }
            return executed;
        }

        public void CancelAddRequest(int studentId, int courseId,int teacherId)
        {
            // Unlike the duplicate check, cancelling also matches on teacher, so teacherId must
            // equal the stored request's teacher.
            var request = db.AddSubjects.First(x => x.StudentId == studentId && x.CourseId == courseId && x.TeacherId == teacherId);
            db.AddSubjects.Remove(request);
            db.SaveChanges();
        }

        public Models.File GetFile(int fid)
        {
            return db.Files.First(x => x.Id == fid);
        }

        public bool ChangePassword(int uid,string oldPassword, string newPassword)
        {
            // Throws InvalidOperationException for an unknown uid instead of returning false.
            var user = db.Users.First(x => x.Id == uid);
            // The old password must equal the stored value; otherwise nothing is saved and false
            // is returned.
            if(user.Password.Equals(oldPassword))
            {
                user.Password = newPassword;
                db.Entry(user).State = System.Data.EntityState.Modified;
                db.SaveChanges();
                return true;
            }
            else
            {
                return false;
            }
        }

        public bool IsRollNoAvailable(string rollNo)
        {
            try
            {
                // A match means the roll number is taken. It is First throwing on no match that
                // makes the method return true.
                var temp = db.Students.First(x => x.RollNo.Equals(rollNo));
                return false;
            }
            catch(Exception ex)
            {
                return true;
            }
        }
    }
}
