/*
 * Serves the student pages of the course system: the course list, attendance, grade book, files,
 * announcements, profile, and add and drop requests. Each action first calls ValidateUser, which
 * only checks that a studentId is in the session. It then reads that id to query the student,
 * teacher and course repositories injected through the constructor. Actions that return views
 * redirect to Home's Index when no student is signed in. Actions that return strings send back a
 * short message instead, to be placed into the page.
 */
using CMS.Models;
using System;
using System.Collections.Generic;
using System.Web;
using System.Web.Mvc;
using System.IO;

namespace CMS.Controllers
{
    public class StudentController : Controller
    {
        // GET: Student

        private IStudentRepositry studentDB;
        private ITeacherRepositry teacherDB;
        private ICourseRepositry courseDB;

        /// <summary>
        /// The three repositories come from the dependency container; the controller creates none
        /// of them itself.
        /// </summary>
        public StudentController(IStudentRepositry stdObj, ITeacherRepositry tObj,ICourseRepositry cObj)
        {
            studentDB = stdObj;
            teacherDB = tObj;
            courseDB = cObj;
        }


        public ActionResult Index()
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            // The session value is unboxed straight to int, so it must have been stored as an int.
            int sid = (int)Session["StudentId"];

            List<Course> l = studentDB.GetCourses(sid);
            return View(l);
        }
        public ActionResult Attendance(int courseId)
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int stdId = (int)Session["studentId"];
            CMSEntities entityDB = new CMSEntities();
            List<Attendance> l = studentDB.GetAttendance(stdId, courseId);
            // The course and teacher are looked up only so their title and name can go into
            // ViewBag next to the attendance list.
            Course c = studentDB.GetCourse(courseId);
            Teacher t = studentDB.GetTeacher(stdId, courseId);
            ViewBag.courseName = c.Title;
            ViewBag.teacherName = t.Name;
            return View(l);
        }

        public ActionResult GradeBook(int courseId)
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int stdId = (int)Session["studentId"];
            List < SessionalMarks> smarks = studentDB.GetSessionalMarks(stdId, courseId);
            Course c = studentDB.GetCourse(courseId);
            Teacher t = studentDB.GetTeacher(stdId, courseId);
            ViewBag.courseName = c.Title;
            ViewBag.teacherName = t.Name;
            return View(smarks);
        }
        public ActionResult FileManager(int courseId)
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int sid = (int)Session["studentId"];
            Course c = studentDB.GetCourse(courseId);
            // Files are listed for the teacher this student takes the course with, so the teacher
            // lookup has to come before GetAllFiles.
            Teacher t = studentDB.GetTeacher(sid, courseId);
            List<CMS.Models.File> l = teacherDB.GetAllFiles(t.Id,courseId);
            ViewBag.courseName = c.Title;
            ViewBag.teacherName = t.Name;
            return View(l);
        }

        public ActionResult Announcements(int courseId)
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int stdId = (int)Session["studentId"];
            List<Announcement> a = studentDB.GetAnnouncements(stdId, courseId);
            return View(a);
        }

        public ActionResult Profile()
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int sid = (int)Session["studentId"];
            Student std = studentDB.GetStudent(sid);
            return View(std);
        }

        public ActionResult AddSubject()
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int stdId = (int)Session["studentId"];
            // The add page lists courses from GetCoursesForStudent, while DropSubject lists the
            // courses the student already has, from GetCourses.
            List<Course> temp = studentDB.GetCoursesForStudent(stdId);
            return View(temp);
        }

        public ActionResult DropSubject()
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            int stdId = (int)Session["studentId"];
            List<Course> courses = studentDB.GetCourses(stdId);
            return View(courses);
        }

        public string RequestDropSubject(int courseId)
        {
            if (!ValidateUser())
            {
                return "Not Allowed";
            }
            int stdId = (int)Session["studentId"];
            // A false result from the repository is reported as a request that was already sent.
            if (studentDB.RequestDropSubject(stdId, courseId))
                return "<p>Request set to admin for approval.</p>";
            else
                return "<p>Request already sent.</p>";
        }
        /// <summary>
        /// Returns the teachers of the course whose title matches, as a partial view; an unknown
        /// title gives an empty list, because the repository catches the failed lookup.
        /// </summary>
        public PartialViewResult GetTeacherList(string courseTitle)
        {
            List<Teacher> temp = courseDB.GetTeacherList(courseTitle);

            return PartialView(temp);
        }

        public string RequestAddSubject(string course, string teacher)
        {
            if (!ValidateUser())
            {
                return "Not allowed";
            }
            int stdId = (int)Session["studentId"];
            // The course and the teacher are found by title and by name, so the request carries
            // display text rather than ids; GetCourseByTitle throws if no course matches.
            Course selectedCourse = courseDB.GetCourseByTitle(course);
            Teacher selectedTeacher = teacherDB.GetTeacherByName(teacher);
            if (studentDB.RequestAddSubject(stdId, selectedCourse.Id, selectedTeacher.Id))
                return "<p>Request set to admin for approval.</p>";
            else
                return "<p>Request already sent.</p>";
        }

        public ActionResult DownloadFile(int fid,int cid,int tid)
        {
            if (!ValidateUser())
            {
                return RedirectToAction("Index", "Home");
            }
            CMS.Models.File f = studentDB.GetFile(fid);
            string filepath = "~/App_Data/Files";
            // Files are stored under App_Data/Files/{courseId}/{teacherId}/{file name}; for
            // example, a file named notes.pdf with cid 3 and tid 7 maps to
            // ~/App_Data/Files/3/7/notes.pdf.
            filepath = Path.Combine(filepath, cid.ToString());
            filepath = Path.Combine(filepath, tid.ToString());
            filepath = Path.Combine(filepath, f.Name);
            Response.ContentType = "application/octect-stream";
            // The attachment header makes the browser save the file under its stored name instead
            // of displaying it.
            Response.AppendHeader("Content-Disposition", "attachment;filename=" + f.Name);
            // TransmitFile writes the file to the response without buffering it in memory, and End
            // then finishes the response.
            Response.TransmitFile(Server.MapPath(filepath));
            Response.End();
            return RedirectToAction("FileManager","Student",new {courseId = cid});
        }

        public string ChangePassword(int uid,string oldPassword,string newPassword)
        {
            if (!ValidateUser())
            {
                return "Not Allowed";
            }
            // Returns a plain message string; a false result from the repository is reported as a
            // wrong old password.
            if (studentDB.ChangePassword(uid, oldPassword, newPassword))
                return "Password changed.";
            else
                return "Wrong password";
        }

        /// <summary>
        /// Returns true only when a studentId exists in the session; the value itself is not
        /// checked further.
        /// </summary>
        public bool ValidateUser()
        {
            if(Session["studentId"] != null)
            {
                return true;
            }
            return false;
        }
    }
}
