/*
 * Builds a teacher's attendance grid for one subject and class. It first checks the session login
 * and teacher status. It then queries attendance rows and the matching enrolments, and writes the
 * distinct dates and each student's marks into numbered session keys. The enrolment list is passed
 * on as the model.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using cms.Models;

namespace cms.Controllers
{
    public class ViewAttendance1Controller : Controller
    {
        cmsEntities38 db = new cmsEntities38();
        // GET: ViewAttendance1
        public ActionResult Index(Login u2)
        {

           
            string c = (string)Session["id"];
            if (c == null)
            {
                return Redirect("~/Home/Index");
            }
            string d = (string)Session["status"];
            // The status must equal "teacher   " exactly, including its trailing spaces, or the
            // user is sent back home.
            if (d != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }
            string name1 = (string)Session["name"];
            string clasas = (string)Session["claass1"];

            // Here the bound Login's name and password fields carry the subject and class. The Any
            // clause keeps only rows whose subject and class the logged-in teacher is linked to.
            var list = db.Attendances.Where(s => s.subject == u2.name && s.claass == u2.password
                && db.AddSubjectToStudents.Any(ss => ss.subject == s.subject && ss.claass == s.claass && ss.TeacherName == name1));
            var list2 = db.AddSubjectToStudents.Where(ss=>ss.subject == u2.name && ss.claass == u2.password && ss.TeacherName == name1 );

            string n = "RollNo.   ";
            
            
           
            string n2 ="";
            int count0 = 0;
            int count1 = 0;
            foreach (var item in list)
            {
                // The first row always passes because count0 is 0. After that, a new key is made
                // only when a row's date differs from the previous row's date. For dates d1, d1,
                // d2 this gives value0=d1 and value1=d2, and 1stRow becomes 2.
                if (n2 != item.datee || count0 == 0)
                {
                    count0++;
                    n = "value" + count1;
                    Session[n] = item.datee;
                    n = Session[count1] as string;
                    count1++;
                   
                   

                 }
                n2 = item.datee;
                
  
            }
            Session["1stRow"] = count1;
            count1 = 0;
            Session["value"] = "value";
            
            
            foreach (var item2 in list2)
            {
                n = item2.StudentId;
                Session[item2.StudentId] = n;
                
                foreach (var item in list)
                {
                    if (item2.StudentId == item.ids)
                    {
                        n = n + "                      " + item.attendancee;
                        // Each key is the student id plus a per-student counter, so student S1
                        // gets keys S10, S11 and so on, in attendance-row order.
                        n = item2.StudentId;
                        n = n + count1;
                        Session[n] = item.attendancee;
                        count1++;


                    }
                }
                // The counter restarts for each student, so every student's keys begin at suffix
                // 0.
                count1 = 0;
            }

            Session["name"] = name1;
            return View(list2.ToList());
        }
    }
}
