using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;


namespace cms.Controllers
{
    public class NoticeController : Controller
    {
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
            if (chk2 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            string name = (string)Session["name"];
            var save1 = from s in db1.Addsubjectteachers
                        where s.TeacherName == name
                        select s;
            foreach (var r in save1)
            {
                Session["claass1"]  = r.claass;
                return  View(save1.ToList());
            }
            return  View(save1.ToList());


        }
    }
}
