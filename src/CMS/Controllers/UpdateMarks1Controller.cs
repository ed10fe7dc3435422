/*
 * Lets a teacher choose a class and subject, view the matching students, and post one assessment
 * score per student. Index stores the chosen class and subject in the session, and Index1 reads
 * them back from there, so Index has to run first in the same session. Index1 scales the raw score
 * to its weight and upserts it into CompleteMarks. It then sums every stored component for that
 * student and subject, maps the sum to a letter grade, and upserts the total and grade into Marks.
 */
namespace cms.Controllers
{
    using System;
    using System.Linq;
    using System.Web;
    using System.Web.Mvc;
    using cms.Models;

    public class UpdateMarks1Controller : System.Web.Mvc.Controller
    {
        private cmsEntities38 db = new cmsEntities38();

        /// <summary>
        /// The Login model only carries the form here: its name field holds the subject and its
        /// password field holds the class.
        /// </summary>
        public ActionResult Index(cms.Models.Login u2)
        {
            string ss = (string)Session["id"];
            if (ss == null)
            {

                return Redirect("~/Home/Index");
            }


            string ss1 = (string)Session["status"];
            // The status must equal this padded string exactly, trailing spaces included; any
            // other value, or none, sends the user home.
            if (ss1 != "teacher   ")
            {
                return Redirect("~/Home/Index");
            }



            string name2 = (string)Session["name"];
            string subject1 = u2.name;
            string claass1 = u2.password;

            // Saved for Index1, which takes class and subject from the session rather than from
            // its own posted form.
            Session["claass1"] = u2.password;
            Session["subject1"] = u2.name;

          
            var n2 =

                from s in db.AddSubjectToStudents
                where
                 s.TeacherName == name2 &&
                 s.subject == subject1 &&
                 s.claass == claass1
                select s;
            // Every branch returns the same filtered list; ViewBag.Name is cleared only when at
            // least one row matches.
            if (n2 != null)
            {
                foreach (var n1 in n2)
                {
                   
                    ViewBag.Name = "";

                    return View(n2.ToList());
                }
                return View(n2.ToList());
            }
            return View(n2.ToList());

        }
        [HttpPost]
        public ActionResult Index1(FormCollection f, cms.Models.Mark u1, cms.Models.CompleteMark u2)
        {
            // A raw score above the paper total stops here before any write: only the session flag
            // is set and nothing is saved.
            double x = Convert.ToDouble(u1.marks);
            double y = Convert.ToDouble(u1.totalmarks);

            if (x > y)
            {

                Session["marks"] = "marks";
                return Redirect("~/UpdateMarks/Index");


            }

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

            u1.claass = (string)Session["claass1"];
            u1.subject = (string)Session["subject1"];

            u2.claass = (string)Session["claass1"];
            u2.subject = (string)Session["subject1"];

            double a = 0;
            double b = 0;
            double c = 0;
            double d = 0;
            // Scales the raw score by the activity's weight (35, 40 and 25, which sum to 100) and
            // rounds it; for example, 18 of 30 in mid gives 18/30*35 = 21. Math.Round rounds
            // halves to even, so 12.5 becomes 12. Any other activity keeps the raw score unscaled.
            if (u2.activity == "mid")
            {
                a = Convert.ToDouble(u2.marks);
                b = Convert.ToDouble(f["totalmarks"]);
                c = (a / b) * 35.0;
                d = Math.Round(c);
                u2.marks = Convert.ToString(d);
            }

            else if (u2.activity == "final")
            {
                a = Convert.ToDouble(u2.marks);
                b = Convert.ToDouble(f["totalmarks"]);
                c = (a / b) * 40.0;
                d = Math.Round(c);
                u2.marks = Convert.ToString(d);
            }

            else if (u2.activity == "sessional")
            {
                a = Convert.ToDouble(u2.marks);
                b = Convert.ToDouble(f["totalmarks"]);
                c = (a / b) * 25.0;
                d = Math.Round(c);
                u2.marks = Convert.ToString(d);
            }


            // Upsert keyed on roll number, subject and activity: every CompleteMarks row is loaded
            // and matched in memory, and each match is overwritten; a new row is added only if
            // none matched.
            var comp3 = from s in db.CompleteMarks
                        select s;
            int c2 = 0;

            foreach (var comp5 in comp3)
            {
                if (comp5.rolNo == u2.rolNo && comp5.subject == u2.subject && comp5.activity == u2.activity)
                {
                    comp5.marks = u2.marks;
                    c2 = 1;
                   
                }
                       
            }

            if (c2 == 0)
            {
              

                db.CompleteMarks.Add(u2);

             
            }

            // Saving first makes the new or changed component part of the sum below.
            db.SaveChanges();
            
            var comp = from s1 in db.CompleteMarks
                       select s1;

            double marks12=0;

            
            foreach (var comp1 in comp)
            {
                // Sums all components for this student and subject, each stored as a string; mid
                // 21, final 30 and sessional 20 give 71.
                if (comp1.rolNo == u1.rolNo && comp1.subject == u1.subject)
                {
                    marks12 =marks12+ Convert.ToDouble(comp1.marks);


                }
            }
 
            // Each bound is exclusive: 71 passes > 69 but not > 74, so it grades B; 85 is the
            // lowest whole A, and 49 or below is F.
            if (marks12 > 84)
                u1.grade = "A";
            else if (marks12 > 79)
                u1.grade = "A-";
            else if (marks12 > 74)
                u1.grade = "B+";
            else if (marks12 > 69)
                u1.grade = "B";
            else if (marks12 > 64)
                u1.grade = "B-";
            else if (marks12 > 60)
                u1.grade = "C+";
            else if (marks12 > 57)
                u1.grade = "C";
            else if (marks12 > 54)
                u1.grade = "C-";
            else if (marks12 > 49)
                u1.grade = "D";
            else 
                u1.grade = "F";

            u1.marks = Convert.ToString(marks12);
            // Same upsert pattern on Marks, keyed on roll number and subject, storing the running
            // total and its grade.
            var mark = from s in db.Marks
                       select s;

            int c1 = 0;

            foreach (var m in mark)
            {
                if (m.rolNo == u1.rolNo && m.subject == u1.subject)
                {
                    m.marks = u1.marks;
                    m.grade = u1.grade;
                    c1 = 1;

                }
            }

            if (c1 == 0)
            {
                db.Marks.Add(u1);
            
            }

            db.SaveChanges();
            {

                // Both saves have completed by the time this flag is set.
                Session["updateMarks1"] = "updateMarks1";
                return Redirect("~/Teacher/Teacher");
            }


        }
    }
}
