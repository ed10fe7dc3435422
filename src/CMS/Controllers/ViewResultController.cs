/*
 * Computes a logged-in student's GPA from their mark rows and stores it in the session as gpa. It
 * passes those rows to the view. Each row counts as 3 units, and its grade adds grade points times
 * 3.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewResultController : Controller
    {
        cmsEntities38 db = new cmsEntities38();
        
        // GET: ViewResult
        public ActionResult Index()
        {
            string d = (string)Session["id"];
            if (d == null)
            {
                return Redirect("~/Home/Index");
            }
            string s = (string)Session["status"];
            if (s != "student   ")
            {
                return Redirect("~/Home/Index");
            }
            string s2 = (string)Session["id"];
            var list = db.Marks.Where(s1 => s1.rolNo == s2);
            double point = 0;
            int c = 0;
            foreach (var item in list)
            {
                // c grows by 3 for every row, even when the grade matches none of the branches.
                c = c + 3;
                // Each constant is a grade point times 3: A gives 4.0 × 3 = 12, and A- gives 3.7 ×
                // 3 = 11.1. The comparisons are exact and case-sensitive, so any other text adds
                // nothing.
                if (item.grade == "A")
                {
                    point = point + 12.00;
                }
                else if (item.grade == "A-")
                {
                    point = point + 11.10;
                }
                else if (item.grade == "B+")
                {
                    point = point + 9.90;
                }
                else if (item.grade == "B")
                {
                    point = point + 9.00;
                }
                else if (item.grade == "B-")
                {
                    point = point + 8.10;
                }
                else if (item.grade == "C+")
                {
                    point = point + 6.90;
                }
                else if (item.grade == "C")
                {
                    point = point + 6.0;
                }
                else if (item.grade == "C-")
                {
                    point = point + 5.10;
                }
                else if (item.grade == "D")
                {
                    point = point + 3.00;
                }
                else if (item.grade == "F")
                {
                    point = point + 0.00;
                }

            }
            // With no mark rows c stays 0, and the guard leaves the gpa at 0 instead of dividing
            // by zero.
            if (c != 0)
            {
                // For grades A and B, point is 12 + 9 = 21 and c is 6, which gives a GPA of 3.5.
                point = point / c;
            }
            Session["gpa"] = point;
            

            return View(list.ToList());
        }
    }
}
