/*
 * Serves the teacher pages of the course system: attendance, announcements, course files,
 * gradebook sessionals and marks, profile and password change. Every action first calls
 * ValidateUser. When no teacher id is in session, page actions redirect to Home/Index and
 * ChangePassword returns "Not allowed". Otherwise the teacher id is read from Session and used to
 * scope the data calls. Most reads and writes go through the injected teacher repository. The two
 * attendance-saving actions query a new CMSEntities context directly, and the password change goes
 * through the student repository. Write actions end by redirecting to the list page for the same
 * course or sessional, so the updated data is reloaded.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using CMS.Models;

namespace CMS.Controllers
{
    public class TeacherController : Controller
    {
        /// <summary>
        /// Both repositories come only from the constructor. teacherDB handles the teacher data,
        /// and studentDB is used only by ChangePassword.
        /// </summary>
        ITeacherRepositry teacherDB;
        IStudentRepositry studentDB;
        public TeacherController(ITeacherRepositry obj, IStudentRepositry sObj)
        {
            teacherDB = obj;
            studentDB = sObj;
        }

        public ActionResult Index()
        {

            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            return View();
        }

        /// <summary>
        /// courseId is -1 when the request omits it. That value is passed unchanged to the
        /// repository and also handed to the view through ViewBag.
        /// </summary>
        public ActionResult Attendance(int courseId = -1)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            // The cast needs a boxed int in session. ValidateUser above has already ruled out
            // null.
            int teacherId = (int)Session["teacherId"];
            List<StudentAttendance> s = teacherDB.GetStudentAttendance(teacherId, courseId);
            ViewBag.courseId = courseId;
            return View(s);
        }
        /// <summary>
        /// Loads the same attendance data as Attendance and also passes the date to edit. When no
        /// date is sent, date is new DateTime(), which is DateTime.MinValue.
        /// </summary>
        public ActionResult EditAttendance(int courseId = -1,DateTime date = new DateTime())
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            List<StudentAttendance> s = teacherDB.GetStudentAttendance(teacherId, courseId);
            ViewBag.courseId = courseId;
            ViewBag.dateToEdit = date;
            return View(s);
        }
        public ActionResult DeleteAttendance(int courseId = -1, DateTime date = new DateTime())
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            // Removes this teacher's attendance for the course and date, then returns to that
            // course's attendance list.
            teacherDB.DeleteAttendance(teacherId, courseId, date);
            return RedirectToAction("Attendance", new { courseId = courseId });
        }

        public ActionResult PostAnnouncement(int courseId = -1)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            // The course id itself is the view's model.
            return View(courseId);
        }


        public ActionResult Profile()
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int tid = (int)Session["teacherId"];
            Teacher t = teacherDB.GetTeacher(tid);
            return View(t);
        }

        public ActionResult Announcements(int courseId = -1)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            List<Announcement> a = teacherDB.GetAnnouncements(teacherId, courseId);
            ViewBag.CourseId = courseId;
            return View(a);
        }

        /// <summary>
        /// Unlike the actions above, courseId has no default, so MVC cannot bind this action
        /// without it.
        /// </summary>
        public ActionResult FileManager(int courseId)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            ViewBag.CourseId = courseId;
            List<File> f = teacherDB.GetAllFiles(teacherId, courseId);
            return View(f);
        }

        public ActionResult AddFile(int courseId,string Title)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int tid = (int)Session["teacherId"];
            // Only the first uploaded file is used. GetFileName keeps just the name part, since
            // some clients send a full path.
            HttpPostedFileBase attachment = Request.Files[0];
            string fileName = System.IO.Path.GetFileName(attachment.FileName);

            // The file's metadata row is stored through the repository before the bytes are
            // written to disk.
            File f = new File();
            f.CourseId = courseId;
            f.TeacherId = tid;
            f.Title = Title;
            f.Name = fileName;
            teacherDB.AddFile(f);

            // Files go under App_Data in one folder per course, then one per teacher. For example,
            // course 3, teacher 7 and notes.pdf end up in folder 3, then 7, below Files.
            // CreateDirectory makes any missing levels and does nothing for ones that already
            // exist.
            string path = "~/App_Data/Files";             
            path = System.IO.Path.Combine(path,courseId.ToString());
            path = System.IO.Path.Combine(path,tid.ToString());
            System.IO.Directory.CreateDirectory(Server.MapPath(path));
            path = System.IO.Path.Combine(path,fileName);

            attachment.SaveAs(Server.MapPath(path));
            return RedirectToAction("FileManager", new { courseId = courseId });
        }

        public ActionResult AddAnnouncement(Announcement obj)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            // TeacherId is always taken from the session, replacing any posted value. CourseId
            // comes from the bound form and picks the redirect target.
            obj.TeacherId = (int)Session["teacherId"];
            teacherDB.AddAnnouncement(obj);
            return RedirectToAction("Announcements",new { courseId= obj.CourseId });           
        }

       

        public ActionResult PostAttendance(DateTime date)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            // courseId is read from the raw request rather than bound. int.Parse throws if it is
            // missing or not a number.
            int courseId = int.Parse(Request["courseId"]);
            // The enrolment query and all the new rows go through this one context and are written
            // by the single SaveChanges below.
            CMSEntities db = new CMSEntities();

            // One Attendance row is made per Take row for this teacher and course, so a student
            // with no Take row gets no record.
            IQueryable<Take> q = db.Takes.Where(x => x.TeacherId == teacherId && x.CourseId == courseId);
            Attendance a;
            foreach (var item in q)
            {
                a = new Attendance();
                a.StudentId = item.StudentId;
                // A checked HTML checkbox without a value attribute posts "on". An unchecked one
                // posts nothing, so Request returns null and the status is false. For student 12
                // the field is chk_12.
                a.Status = Request["chk_" + item.StudentId] == "on" ? true : false;
                a.TeacherId = teacherId;
                a.CourseId = courseId;
                a.Date = date;
                db.Attendances.Add(a);
            }
            db.SaveChanges();
            return RedirectToAction("Attendance", new { courseId = courseId });
        }

        public ActionResult UpdateAttendance(DateTime date)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            int courseId = int.Parse(Request["courseId"]);
            CMSEntities db = new CMSEntities();
            // ToList loads the Take rows first, so the per-student lookups below run as separate
            // queries rather than while this one is still being read.
            List<Take> q = db.Takes.Where(x => x.TeacherId == teacherId && x.CourseId == courseId).ToList();
            Attendance a;
            foreach (var student in q)
            {
                // Matches on the exact DateTime, time part included. A student with no row for
                // that date is skipped, not given a new one.
                a = db.Attendances.Where(x => x.StudentId == student.StudentId &&x.CourseId == courseId && x.TeacherId == teacherId && x.Date.Equals(date)).FirstOrDefault();
                if (a == null)
                {
                    continue;
                }
                a.Status = Request["chk_" + student.StudentId] == "on" ? true : false;
                // Marking the entry Modified makes the single SaveChanges after the loop write
                // every column of each row.
                db.Entry(a).State = System.Data.Entity.EntityState.Modified;
            }
            db.SaveChanges();
            return RedirectToAction("Attendance", new { courseId = courseId });
        }

        public ActionResult Gradebook(int courseId)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int teacherId = (int)Session["teacherId"];
            ViewBag.CourseId = courseId;
            ViewBag.TeacherId = teacherId;
            // The teacher id is handed to the view along with the course id, and the sessional
            // list is scoped to both.
            List<Sessional> sessionals = teacherDB.GetSessionalList(teacherId, courseId);
            return View(sessionals);
        }

        public ActionResult AddSessional(Sessional obj)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }           
            // The bound Sessional is saved as posted, and its CourseId chooses which gradebook to
            // return to.
            teacherDB.AddSessional(obj);
            return RedirectToAction("Gradebook", new { courseId=obj.CourseId});
        }

        public ActionResult EditSessional(int sessionalId)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            Sessional s = teacherDB.GetSessional(sessionalId);
            return View(s);
        }

        public ActionResult UpdateSessional(Sessional obj)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }           
            teacherDB.UpdateSessional(obj);
            return RedirectToAction("Gradebook", new { courseId = obj.CourseId });
        }

        public ActionResult SessionalDetail(int sessionalId)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }     
            List<StudentMarks> s = teacherDB.GetSessionalMarks(sessionalId);
            // The sessional itself reaches the view through ViewBag, next to the per-student marks
            // list.
            ViewBag.Sessional = teacherDB.GetSessional(sessionalId);

            return View(s);
        }
        public ActionResult UpdateMarks(int sessionalId)
        {
            if (ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            // Marks are rebuilt from the stored rows: for each student, field chk_{Id} is parsed
            // as a double, so chk_12 = "17.5" sets that student's ObtainedMarks to 17.5. A missing
            // or non-numeric field makes double.Parse throw before anything is saved. All changed
            // rows go to the repository in one call.
            List<StudentMarks> s = teacherDB.GetSessionalMarks(sessionalId);
            List<Mark> l = new List<Mark>();
            foreach (StudentMarks item in s)
            {
                item.Marks.ObtainedMarks = double.Parse(Request["chk_" + item.Student.Id]);
                l.Add(item.Marks);
            }
            teacherDB.UpdateMarks(l);
            return RedirectToAction("SessionalDetail", new { sessionalId = sessionalId });
        }
        /// <summary>
        /// Returns a plain string rather than a view. The uid comes from the request, and the
        /// password check and update are done by the student repository.
        /// </summary>
        public string ChangePassword(int uid, string oldPassword, string newPassword)
        {
            if (ValidateUser())
            {
                return "Not allowed";
            }
            bool status = studentDB.ChangePassword(uid, oldPassword, newPassword);
            if (status)
            {
                return "Password changed.";
            }
            return "Wrong password";
        }
        /// <summary>
        /// Returns true when no teacherId is in session, which every caller treats as not logged in
        /// and turns away. Returns false for a logged-in teacher.
        /// </summary>
        public bool ValidateUser()
        {
            if (Session["teacherId"] != null)
            {
                return false;
            }
            return true;
        }
    }
}
