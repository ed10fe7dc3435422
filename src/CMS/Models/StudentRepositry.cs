/*
 * Implements the student-side data operations over one CMSEntities context: reading students,
 * their enrolled courses, attendance, sessional marks and announcements, and changing enrollment.
 * Enrollment is a Take row linking a student, a course and a teacher, and most per-course lookups
 * first find that Take to learn which teacher's sessionals, announcements or attendance apply.
 * Adding and removing a subject keep dependent rows in step: attendance and Mark rows are created
 * or deleted, and the student's CreditHour total is raised or lowered by the course's CrdeitHour.
 * Add and drop requests are stored as AddSubject and DropSubject rows, which AddSubject and
 * RemoveSubject delete once acted on.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Data;
using System.Data.Entity;

namespace CMS.Models
{
    public class StudentRepositry : IStudentRepositry
    {
        /// <summary>
        /// One context per repository instance, shared by every method, so entities tracked by one
        /// call stay tracked for later calls on the same instance.
        /// </summary>
        private CMSEntities db = new CMSEntities();
        public void AddStudent(Student student)
        {
            // Any incoming CreditHour is overwritten; the total is built up later by AddSubject
            // and reduced by RemoveSubject.
            student.CreditHour = 0;
            db.Students.Add(student);
            db.SaveChanges();
        }

        public Student GetStudent(int sid)
        {
            // First throws when no student has this Id, and the catch turns that, or any other
            // failure, into a null result.
            try
            {
                return db.Students.First(x => x.Id == sid);
            }
            catch (Exception e)
            {
                return null;
            }
        }

        public Student GetStudentByUID(int uid)
        {
            try
            {
                // Same null-on-miss pattern as GetStudent, but keyed on UID rather than the
                // student's own Id.
                return db.Students.First(x => x.UID == uid);
            }
            catch (Exception e)
            {
                return null;
            }
        }

        public List<Student> GetAllStudents()
        {
            return db.Students.OrderBy(x => x.RollNo).ToList();
        }

        public List<Course> GetCourses(int sId)
        {
            // Throws when the student does not exist; unlike GetStudent there is no null fallback
            // here.
            Student student = db.Students.First(x => x.Id == sId);
            List<Course> courses = new List<Course>();
            // One course lookup per Take, so the result follows the order of the student's Takes
            // collection.
            foreach (Take t in student.Takes)
            {
                Course c = db.Courses.First(x => x.Id == t.CourseId);
                courses.Add(c);
            }

            return courses;
        }

        public List<Attendance> GetAttendance(int sId,int courseId)
        {
            List<Attendance> attendances = new List<Attendance>();
            // Enumerates the whole Attendances set and filters in memory rather than in the query.
            foreach (Attendance attendance in db.Attendances)
            {
                if (attendance.StudentId == sId && attendance.CourseId == courseId)
                {
                    attendances.Add(attendance);
                }
            }

            // Oldest date first.
            attendances = attendances.OrderBy(a => a.Date).ToList();
           
            return attendances;
        }
        public Course GetCourse(int cid)
        {
            // Throws when no course has this Id.
            return db.Courses.First(x => x.Id == cid);
        }

        public Teacher GetTeacher(int sid, int cid)
        {
            // The teacher is the one on the student's Take for the course; throws if the student
            // is not enrolled in it.
            return db.Takes.First(x => x.StudentId == sid && x.CourseId == cid).Teacher;
        }

        public List<SessionalMarks> GetSessionalMarks(int sid,int cid)
        {
            // Sessionals belong to a course and teacher pair, so the student's own teacher for
            // this course selects which ones apply.
            int teacherId = db.Takes.First(x => x.CourseId == cid && x.StudentId == sid).TeacherId;
            List<Sessional> sessionals = db.Sessionals.Where(x => x.CourseId == cid && x.TeacherId == teacherId).ToList();
            List<SessionalMarks> sessionalMarks = new List<SessionalMarks>();
            foreach (Sessional sessional in sessionals)
            {
                try
                {
                    var temp = new SessionalMarks();
                    temp.Sessionals = sessional;
                    // First throws when the student has no Mark on this sessional; the catch then
                    // skips it, so the result holds only sessionals the student has marks for.
                    temp.Marks = sessional.Marks.First(x => x.StudentId == sid);
                    sessionalMarks.Add(temp);
                }
                catch (Exception e){ }
            }
            return sessionalMarks;
        }

        public List<Announcement> GetAnnouncements(int sid, int cid)
        {
            // Only announcements from the teacher on the student's Take are returned, not those of
            // other teachers of the same course.
            int teacherId = db.Takes.First(x => x.CourseId == cid && x.StudentId==sid).TeacherId;
            return db.Announcements.Where(x => x.CourseId == cid && x.TeacherId == teacherId).ToList();
        }

        public List<TeacherCourse> GetAllTeacherCourse(int sid)
        {
            List<TeacherCourse> teacherCourses = new List<TeacherCourse>();
            // Each Take yields one pair through its Course and Teacher navigation properties.
            List<Take> takes = db.Takes.Where(x => x.StudentId == sid).ToList();
            foreach (Take take in takes)
            {
                TeacherCourse temp = new TeacherCourse();
                temp.Course = take.Course;
                temp.Teacher = take.Teacher;
                teacherCourses.Add(temp);
            }
            return teacherCourses;
        }

        public void RemoveSubject(int sid, int cid)
        {
            try
            {
                // Throws to the outer catch if the student is not enrolled, and then nothing is
                // changed.
                Take temp = db.Takes.First(x => x.StudentId == sid && x.CourseId == cid);
                Student student = db.Students.First(x => x.Id == sid);
                // Example: CreditHour 9 minus a course CrdeitHour of 3 leaves 6; this is saved
                // before the Take is removed.
                student.CreditHour = student.CreditHour - db.Courses.First(x => x.Id == cid).CrdeitHour;
                db.Entry(student).State = EntityState.Modified;                
                db.SaveChanges();
                // Read before removal because the sessional lookup below needs the teacher of the
                // dropped enrollment.
                int teacherId = temp.TeacherId;
                // The removal is only marked here; it is written by the next SaveChanges, either
                // in the drop-request block or the final one.
                db.Takes.Remove(temp);
                
                try
                {
                    // A pending drop request is deleted if present; First throws when there is
                    // none and the empty catch carries on.
                    DropSubject rm = db.DropSubjects.First(x => x.StudentId==sid && x.CourseId==cid);
                    db.DropSubjects.Remove(rm);
                    db.SaveChanges();
                }
                catch (Exception e)
                {

                }
                
                try
                {
                    // Every attendance row of the student for this course is removed, whichever
                    // teacher recorded it.
                    List<Attendance> att = db.Attendances.Where(x => x.StudentId == sid && x.CourseId == cid).ToList();
                    foreach (Attendance tempAtt in att)
                    {
                        db.Attendances.Remove(tempAtt);
                    }                    
                }
                catch (Exception e) { }

                try
                {
                    List<Sessional> sessionals = db.Sessionals.Where(x => x.CourseId == cid && x.TeacherId == teacherId).ToList(); 
                    foreach (Sessional se in sessionals)
                    {
                        try
                        {
                            // At most one Mark per sessional is removed for the student;
                            // sessionals without one are skipped.
                            Mark markRemove = db.Marks.First(x => x.SessionalId == se.Id && x.StudentId == sid);
                            db.Marks.Remove(markRemove);
                        }
                        catch (Exception e) { }
                    }
                }
                catch (Exception e) { }

                // Writes the Take, attendance and mark removals together.
                db.SaveChanges();
            }
            catch (Exception e)
            {

            }
        }

        public List<Course> GetCoursesForStudent(int sid)
        {
            List<Course> allCourses = new List<Course>();
            // All courses are loaded, then one Take query runs per course.
            List<Course> tempCourses = db.Courses.ToList<Course>();
            foreach (Course course in tempCourses)
            {
                try
                {
                    // First throws when the student has no Take for the course, and only then is
                    // the course added; example: courses 1, 2 and 3 with a Take for 2 return 1 and
                    // 3.
                    Take take = db.Takes.First(x => x.StudentId == sid && x.CourseId == course.Id);
                }
                catch (Exception e)
                {
                    allCourses.Add(course);
                }
            }

            return allCourses;
        }

        public void AddSubject(int sid, int cid,int tid)
        {
            // The enrollment row is saved first, before any dependent rows are created.
            Take t = new Take();
            t.StudentId = sid;
            t.CourseId = cid;
            t.TeacherId = tid;
            
            db.Takes.Add(t);
            db.SaveChanges();
            try
            {
                // Clears pending add requests for this student and course with any teacher, not
                // only tid.
                foreach (AddSubject addsubject in db.AddSubjects.Where(x => x.StudentId == sid && x.CourseId == cid).ToList())
                {
                    db.AddSubjects.Remove(addsubject);
                    db.SaveChanges();
                }
                
            }
            catch (Exception e) { }
            
            Student s = db.Students.First(x => x.Id == sid);

            // Distinct dates on which this teacher already took attendance for the course; the new
            // student gets one row per date with Status false, so three past dates give three new
            // rows.
            var dates = db.Attendances.Where(x => x.CourseId == cid && x.TeacherId == tid).Select(x => x.Date).Distinct();
            
            foreach (DateTime dt in dates.ToList())
            {
                Attendance att = new Attendance();
                att.Date = dt;
                att.StudentId = sid;
                att.TeacherId = tid;
                att.CourseId = cid;
                att.Status = false;
                db.Attendances.Add(att);
            }
           
            db.SaveChanges();
            
            // A zero Mark is created for every existing sessional of this course and teacher, so
            // GetSessionalMarks finds one for each.
            foreach (Sessional sessional in db.Sessionals.Where(x => x.CourseId == cid && x.TeacherId == tid).ToList())
            {
                Mark mark = new Mark();
                mark.StudentId = sid;
                mark.SessionalId = sessional.Id;
                mark.ObtainedMarks = 0;
                db.Marks.Add(mark);
            }
            db.SaveChanges();
            // Example: CreditHour 6 plus a course CrdeitHour of 3 gives 9.
            s.CreditHour = s.CreditHour + db.Courses.First(x => x.Id == cid).CrdeitHour;
            db.Entry(s).State = EntityState.Modified;
            db.SaveChanges();
        }

        public bool RequestDropSubject(int sid, int cid)
        {
            try
            {
                // One drop request per student and course; an existing one makes the method return
                // false without changes.
                DropSubject dropsubject = db.DropSubjects.First(x => x.StudentId == sid && x.CourseId == cid);
                return false;
            }
            catch (Exception e)
            {
                DropSubject temp = new DropSubject();
                temp.StudentId = sid;
                temp.CourseId = cid;
                // The teacher comes from the Take; if the student is not enrolled, First throws
                // inside the catch and the exception leaves the method.
                temp.TeacherId = db.Takes.First(x => x.StudentId == sid && x.CourseId == cid).TeacherId;
                db.DropSubjects.Add(temp);
                db.SaveChanges();
                return true;
            }
        }

        public bool RequestAddSubject(int sid, int cid, int tid)
        {
            try
            {
                // The duplicate check includes the teacher, so a request for the same course with
                // a different teacher is stored as a new row.
                AddSubject addsubject = db.AddSubjects.First(x => x.StudentId == sid && x.CourseId == cid && x.TeacherId==tid);
                return false;
            }
            catch (Exception e)
            {
                AddSubject temp = new AddSubject();
                temp.StudentId = sid;
                temp.CourseId = cid;
                temp.TeacherId = tid;
                db.AddSubjects.Add(temp);
                db.SaveChanges();
                return true;
            }
        }

        public List<AddSubject> GetAddSubjectRequests()
        {
            List<AddSubject> list = new List<AddSubject>();
            try
            {
                // Any failure while reading yields an empty list instead of an exception.
                list = db.AddSubjects.ToList();
                
            }
            catch (Exception e) { }
            return list;
        }

        public List<DropSubject> GetDropSubjectRequest()
        {
            List<DropSubject> list = new List<DropSubject>();
            try
            {
                 list = db.DropSubjects.ToList();
                
            }
            catch (Exception e) { }
            return list;
        }

        public void CancelDropRequest(int studentId, int courseId)
        {
            // Throws when no such request exists.
            DropSubject drop = db.DropSubjects.First(x => x.StudentId == studentId && x.CourseId == courseId);
            db.DropSubjects.Remove(drop);
            db.SaveChanges();
        }

        public void CancelAddRequest(int studentId, int courseId,int teacherId)
        {
            // Matched on student, course and teacher, the same keys RequestAddSubject uses.
            AddSubject add = db.AddSubjects.First(x => x.StudentId == studentId && x.CourseId == courseId && x.TeacherId==teacherId);
            db.AddSubjects.Remove(add);
            db.SaveChanges();
        }

        public File GetFile(int fid)
        {
            // Throws when no file has this Id.
            return db.Files.First(x => x.Id == fid);
        }

        public bool ChangePassword(int uid, string oldPassword,string newPassword)
        {
            try
            {
                // The user is found only when both id and current password match; no match or a
                // failed save returns false and leaves the password unchanged.
                User user = db.Users.First(x => x.Id == uid && x.Password.Equals(oldPassword));
                user.Password = newPassword;
                db.Entry(user).State = EntityState.Modified;
                db.SaveChanges();
                return true;
            }
            catch (Exception e)
            {
                return false;
            }
        }

        public bool IsRollNoAvailable(string rollNo)
        {
            try
            {
                // A roll number is available when no student has it: First throws on no match and
                // the catch returns true.
                Student student = db.Students.First(x => x.RollNo.Equals(rollNo));
                return false;
            }
            catch (Exception e)
            {
                return true;
            }
        }
    }
}
