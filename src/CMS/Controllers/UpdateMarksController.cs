/*
 * Shows a logged-in teacher the class and subject rows assigned to their session name, and seeds
 * the session class and subject that UpdateMarks1's Index1 later reads.
 */
namespace cms.Controllers
{
    using System;
    using System.Linq;
    using System.Web;
    using System.Web.Mvc;
    using cms.Models;

    public class UpdateMarksController : System.Web.Mvc.Controller
    {
        private cmsEntities38 db = new cmsEntities38();

        public ActionResult Index()
        {
            string ss = (string)Session["id"];
            if (ss == null)
            {

                return Redirect("~/Home/Index");
            }


            string ss1 = (string)Session["status"];
            if (ss1 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }

            string name1 = (string)Session["name"];

            
                    var n1 =

                        from s in db.Addsubjectteachers
                        where
                         s.TeacherName == name1              
                        select s;
                    // Only the first assigned row sets the session class and subject, but the view
                    // still gets the whole list. With no rows, the session values are left as they
                    // were.
                    foreach (var n in n1)
                    {
                        Session["claass1"] = n.claass;

                        Session["subject1"] = n.subject;
                        return View(n1.ToList());
                    }
                    return View(n1.ToList());
                    
            
            
        }


    }
}
