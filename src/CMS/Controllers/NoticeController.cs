/*
 * Lets a signed-in teacher see the subject rows assigned to their name and upload notice files.
 * Both actions first need a session id and the exact status "teacher   ". Index loads the
 * Addsubjectteachers rows that match the session name. Index1 saves the posted file under
 * ~/Notices, records it as a Notice row and redirects to the teacher home page.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;


namespace cms.Controllers
{
    public class NoticeController : Controller
    {
        /// <summary>
        /// One context per controller instance; Index reads through it and Index1 adds and saves
        /// through it.
        /// </summary>
        cmsEntities38 db1 = new cmsEntities38();
        // GET: Notice
        public ActionResult Index()
        {

            var chk1 = Session["id"];
            if (chk1 == null)
            {
                return Redirect("~/Home/Index");
            }
            string chk2 = (string)Session["status"];
            // The comparison is exact, trailing spaces included, so the stored status must be
            // padded to ten characters.
            if (chk2 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            string name = (string)Session["name"];
            var save1 = from s in db1.Addsubjectteachers
                        where s.TeacherName == name
                        select s;
            // The loop returns on its first row, so only the first matching row sets
            // Session["claass1"]; with no rows the key keeps whatever it held and an empty list is
            // shown.
            foreach (var r in save1)
            {
                Session["claass1"]  = r.claass;
                return  View(save1.ToList());
            }
            return  View(save1.ToList());


        }

        // Uploads a notice of one of the teacher's subjects; students read it in ViewNotice1.
        [HttpPost]
        public ActionResult Index1(Notice u1, HttpPostedFileBase file)
        {
            var chk1 = Session["id"];
            if (chk1 == null)
            {
                return Redirect("~/Home/Index");
            }
            string chk2 = (string)Session["status"];
            if (chk2 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            // A missing or zero-length upload goes back to the form with nothing saved.
            if (file == null || file.ContentLength == 0)
            {
                return Redirect("~/Notice/Index");
            }
            string fileName = System.IO.Path.GetFileName(file.FileName);
            // GetFileName drops any client directory part, and the tick prefix keeps two uploads
            // of the same name apart, e.g. notes.pdf becomes ~/Notices/<ticks>-notes.pdf.
            string path = "~/Notices/" + DateTime.Now.Ticks + "-" + fileName;
            // CreateDirectory does nothing when the folder already exists, so SaveAs always finds
            // the folder present.
            System.IO.Directory.CreateDirectory(Server.MapPath("~/Notices"));
            file.SaveAs(Server.MapPath(path));
            u1.TeacherName = (string)Session["name"];
            // The app-relative path is stored, not the mapped disk path.
            u1.filePath = path;
            u1.fileName = fileName;
            u1.fieType = file.ContentType;
            db1.Notices.Add(u1);
            db1.SaveChanges();
            Session["notice"] = "notice";
            return Redirect("~/Teacher/Teacher");
        }
    }
}
