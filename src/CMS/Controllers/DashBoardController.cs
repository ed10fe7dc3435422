/*
 * Serves the organizer's dashboard for one conference at a time: it edits and deletes the
 * conference, manages its sub-events (workshops, tutorials, PhD symposium, extra events, sessions,
 * accepted papers) and invites organizers, speakers and participants, and several actions only
 * forward navigation to HomeController. Most GET actions store the conference id, and sometimes
 * its name or a sub-event id, in session. The matching POST actions read those values back, so the
 * GET page has to be opened first in the same session. Invitations look users up by email and,
 * when no user matches, create an account with a generated password and mail it. Bulk invitations
 * and paper imports read the first sheet of an uploaded Excel workbook. All storage goes through
 * the model classes and through methods on the db_CMSEntities context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;
using System.Web.Mvc;
using System.Data.SqlClient;
using System.Data.Entity;
using CMS.Models;
using System.Data;
using Excel;
using System.IO;

namespace CMS.Controllers
{
    /// <summary>
    /// MVC builds a new controller for every request, so instance fields would not outlive one
    /// request; state shared between a GET and its POST lives only in the three session-backed
    /// properties below.
    /// </summary>
    public class DashBoardController : Controller
    {
        // Kept in the user's session, so each user's requests use the conference they opened.
        private int conf_id { get { return Session["conf_id"] as int? ?? 0; } set { Session["conf_id"] = value; } }
        /// <summary>
        /// Null until an action stores a name. AutoGen, add_organizers, SUserList and UserList set
        /// it on GET, and the invitation mails and the Add_participant redirect read it back.
        /// </summary>
        private string conf_name { get { return Session["conf_name"] as string; } set { Session["conf_name"] = value; } }
        /// <summary>
        /// Holds the id of the workshop or tutorial whose edit page was last opened.
        /// DeleteWorkshopSuser and DeleteTutorialSuser read it, so they pass 0 to delete_suser if
        /// no edit page was opened in this session.
        /// </summary>
        private int sub_id { get { return Session["sub_id"] as int? ?? 0; } set { Session["sub_id"] = value; } }

        //Redirecting user to Home...................
        public ActionResult Index()
        {
            // The dashboard has no page of its own at this route and forwards to Home, as do the
            // navigation actions near the end.
            return RedirectToAction("Index", "Home");
        }

        public ActionResult Search()
        {
            return RedirectToAction("Search", "Home");
        }

        public ActionResult myEvents()
        {
            return RedirectToAction("myEvents", "Home");
        }


        //Feature-----AutoGeneration of Mail--Invitation--Reject--Accept--From_Organizer----------------
        //Get Function
        [HttpGet]
        public ActionResult AutoGen(int id,string n)
        {
            // Stored because the POST receives only the mail form and still needs the conference
            // name for the mail.
            conf_id = id;
            conf_name = n;
            return View();
        }

        //Post Function
        [HttpPost]
        public ActionResult AutoGen(MyMailModel objModelMail, HttpPostedFileBase fileUploader)
        {
            Send_email se = new Send_email();
            // The mail is sent only when binding and validation of MyMailModel succeed. Both
            // branches show the same view again rather than redirecting, so the form reappears
            // after sending.
            if (ModelState.IsValid == true)
            {
                se.send(objModelMail,conf_name);
                return View();
            }
            else
            {
                return View();
            }
            ////End--------------------------------------------------------------------------------------
        }

        //........................................................


        //Functionality about the conference

        //organizing a new conference

        [HttpGet]
        public ActionResult organize()
        {
            return View();
        }

        [HttpPost]
        public ActionResult organize(FormCollection formCollection)
        {
            create cre = new create();
            // getUser supplies the creating user's id, which organizeModel takes in its
            // constructor before any field is filled.
            int i = cre.getUser();
            organizeModel or = new organizeModel(i);
            // Form names differ from model names: web, startdate, enddate, dis and submission_link
            // fill website, sdate, edate, discipline and sub_link. A missing field leaves null.
            or.name = formCollection["name"];
            or.website = formCollection["web"];
            or.sdate = formCollection["startdate"];
            or.edate = formCollection["enddate"];
            or.country = formCollection["country"];
            or.city = formCollection["city"];
            or.agenda = formCollection["agenda"];
            or.sub_link = formCollection["submission_link"];
            or.venue = formCollection["venue"];
            or.discipline = formCollection["dis"];

            // post returns 0 when the conference was not stored. In that case the form is shown
            // again with a model-level error; any other value sends the user back to Home.
            int op = or.post();
            if (op == 0)
            {
                ModelState.AddModelError("", "Provide the valid inputs");
                return View();
            }

            return RedirectToAction("Index", "Home");
        }

        public ActionResult DashBoard(int conf_id)
        {
            // The parameter must be called conf_id because the edit actions redirect here with new
            // { conf_id = ... }. Inside this method it hides the session property of the same
            // name.
            DashBoard dash = new DashBoard(conf_id);
            return View(dash);
        }

        public ActionResult Delete_Conference(int id)
        {
            // The redirect goes to a Home action rather than a dashboard, because the deleted
            // conference no longer has one.
            delete_conference del = new delete_conference(id);
            del.delete();
            return RedirectToAction("OraganizingEevents", "Home");
        }

        //Edit Conference Info.....................
        [HttpGet]
        public ActionResult Edit_Info(int id)
        {
            // Remembered so the POST can redirect back to this conference's dashboard.
            conf_id = id;
            edit_Full ceInfo = new edit_Full(id);
            return View(ceInfo);
        }

        [HttpPost]
        public ActionResult Edit_Info(FormCollection collection, int id)
        {
            // The model is loaded by id, then every field is overwritten from the form before
            // ed_info writes it, so a field absent from the form becomes null.
            edit_Full ceInfo = new edit_Full(id);
            ceInfo.name = collection["name"];
            ceInfo.Sdate = collection["Sdate"];
            ceInfo.Edate = collection["Edate"];
            ceInfo.venue = collection["venue"];
            ceInfo.country = collection["country"];
            ceInfo.city = collection["city"];
            ceInfo.discipline = collection["discipline"];
            ceInfo.submission_link = collection["submission_link"];
            ceInfo.website = collection["website"];
            ceInfo.agenda = collection["agenda"];
            ceInfo.ed_info();
            // The redirect uses the session conf_id set by the GET, not the id parameter, so both
            // have to name the same conference.
            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }

        //Edit Conference Organizers..................
        [HttpGet]
        public ActionResult add_organizers(int id)
        {
            conf_id = id;
            db_CMSEntities db = new db_CMSEntities();
            // Single throws if no conference has this id, so an unknown id ends the request with
            // an exception. The name is kept for the invitation mail the POST may send.
            conf_name = db.tblConferences.Where(x => x.id == id).Single().name;
            UserListMdel a = new UserListMdel();
            a.conference_id = id;
            return View(a);
        }

        [HttpPost]
        public ActionResult add_organizers(FormCollection collection)
        {
            UserListMdel a = new UserListMdel();
            // The form carries no conference id, so it comes from the session value set by the
            // GET.
            a.conference_id = conf_id;
            db_CMSEntities db = new db_CMSEntities();
            string inputemail = collection["email"];
            try
            {
                // Single throws InvalidOperationException with "Sequence contains no elements"
                // when no user has this email, and with a different message when several do; the
                // catch tells the cases apart by that text.
                int u_id = db.tblusers.Where(x => x.email == inputemail).Single().id;
                db.store_organizer(u_id, conf_id);

            }
            catch (Exception e)
            {
                // Only the no-match case creates an account. Any other exception, such as a
                // failing store_organizer, is swallowed, and the page is shown again without a
                // message.
                if (e.Message.Contains("Sequence contains no elements"))
                {
                    //new user
                    Send_email se = new Send_email();
                    string password = Send_email.NewPassword();
                    // The new account gets the literal name "name", empty profile fields and a
                    // generated password, and the password is passed to the mail sender for this
                    // address.
                    db.store_user("name", inputemail, "", "", "", "", "", password);
                    //Autogenrated mail
                    se.send(inputemail, conf_name, password);

                    // store_user's result is not used. The new id is read back by email, and this
                    // needs the address to now match exactly one user.
                    int u_id = db.tblusers.Where(x => x.email == inputemail).Single().id;
                    db.store_organizer(u_id, conf_id);

                }
            }

            return View(a);
        }

        public ActionResult add_organizer(int u_id, int con_id)
        {
            db_CMSEntities db = new db_CMSEntities();
            // Adds an already known user by id without any email lookup, then reopens the
            // organizer page of the same conference.
            db.store_organizer(u_id, con_id);
            return RedirectToAction("add_organizers", "DashBoard", new { id = con_id });
        }

        //Edit Conference Name.......................
        [HttpGet]
        public ActionResult Edit_Name(int id)
        {
            conf_id = id;
            edit_confName ceName = new edit_confName(id);
            return View(ceName);
        }

        [HttpPost]
        public ActionResult Edit_Name(FormCollection collection, int id)
        {
            // Follows the same pattern as Edit_Info for one field: load by id, replace the value
            // from the form, save with ed_name, then redirect using the session conf_id set by the
            // GET.
            edit_confName cnf = new edit_confName(id);
            cnf.name = collection["name"];
            cnf.ed_name();
            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }
        //.............................................

        //Edit Conference Venue.......................
        [HttpGet]
        public ActionResult Edit_Venue(int id)
        {
            conf_id = id;
            edit_confVenue ceVenue = new edit_confVenue(id);
            return View(ceVenue);
        }

        [HttpPost]
        public ActionResult Edit_Venue(FormCollection collection, int id)
        {
            // Same load, overwrite and save sequence, for the venue only.
            edit_confVenue cVenue = new edit_confVenue(id);
            cVenue.venue = collection["venue"];
            cVenue.ed_venue();
            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }
        //.............................................

        //Edit Conference date........................
        [HttpGet]
        public ActionResult Edit_Date(int id)
        {
            conf_id = id;
            edit_confDate ceDate = new edit_confDate(id);
            return View(ceDate);
        }

        [HttpPost]
        public ActionResult Edit_Date(FormCollection collection, int id)
        {
            // Both dates are passed on as raw form strings, with no parsing or ordering check in
            // this action.
            edit_confDate ceDate = new edit_confDate(id);
            ceDate.Sdate = collection["Sdate"];
            ceDate.Edate = collection["Edate"];
            ceDate.ed_date();

            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }
        //..............................................

        //Edit Conference Agenda.........................
        [HttpGet]
        public ActionResult Edit_Agenda(int id)
        {
            conf_id = id;
            edit_confAgenda ceAgenda = new edit_confAgenda(id);
            return View(ceAgenda);
        }

        [HttpPost]
        public ActionResult Edit_Agenda(FormCollection collection, int id)
        {
            // Same sequence for the agenda text; the redirect again relies on the session conf_id
            // from the GET.
            edit_confAgenda ceAgen = new edit_confAgenda(id);
            ceAgen.agenda = collection["agenda"];
            ceAgen.ed_agenda();

            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }
        //.................................................

        //Edit Conference Sub_link........................
        [HttpGet]
        public ActionResult SubmissionLink(int id)
        {
            conf_id = id;
            edit_confLink cel = new edit_confLink(id);
            return View(cel);
        }

        [HttpPost]
        public ActionResult SubmissionLink(FormCollection collection, int id)
        {
            // Same sequence for the submission link.
            edit_confLink cel = new edit_confLink(id);
            cel.submission_link = collection["submission_link"];
            cel.ed_link();

            return RedirectToAction("DashBoard", "DashBoard", new { conf_id = conf_id });
        }
        //...................................................

        //Work on Invited Speaker........................

        public ActionResult InvitedSpeaker(int id)
        {
            // Builds the speaker page for conference id. Unlike the edit GETs it does not store
            // the id in session.
            Invited_Speaker v = new Invited_Speaker(id);
            return View(v);
        }

        [HttpGet]
        public ActionResult SUserList(int id , string n)
        {
            // Both id and name go to session because the POST rebuilds the list model and sends
            // invitation mail from them.
            UserListMdel a = new UserListMdel(id,n);
            conf_id = id;
            conf_name = n;
            return View(a);
        }

        [HttpPost]
        public ActionResult SUserList(FormCollection collection)
        {
            tbluser u=new tbluser();
            Send_email se=new Send_email();
            // The returned model is rebuilt from the session values, so after the invitations the
            // page shows this conference's list again.
            UserListMdel a = new UserListMdel(conf_id, conf_name);
            db_CMSEntities db = new db_CMSEntities();
            //get excel file with email lis
            HttpPostedFileBase file = Request.Files["list"];
            // A non-empty upload named list selects bulk mode; otherwise the email form field is
            // used. The later block tests the opposite condition, so exactly one mode runs per
            // post.
            if (file != null && file.ContentLength != 0)
            {
                // The suffix test is case-sensitive: "a.xlsx" passes through the second check,
                // while "A.XLS" fails both and gets the "Excel file needed" message.
                if (file.FileName.EndsWith("xls") || file.FileName.EndsWith("xlsx"))
                {

                    // The upload is saved under its own name in Participantsfiles, so a later file
                    // with the same name replaces it. Path.GetFileName strips any folder part sent
                    // by the client.
                    string path = Server.MapPath("~/Participantsfiles/" + Path.GetFileName(file.FileName));
                    file.SaveAs(path);

                    FileStream stream = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Read);
                    //1. Reading from a binary Excel file ('97-2003 format; *.xls)
                    IExcelDataReader excelReader;
                    // The extension is upper-cased, so .xls and .Xls both use the binary reader,
                    // and anything else uses the Open XML reader.
                    if (Path.GetExtension(path).ToUpper() == ".XLS")
                    {
                        excelReader = ExcelReaderFactory.CreateBinaryReader(stream);
                    }
                    else
                    {
                        excelReader = ExcelReaderFactory.CreateOpenXmlReader(stream);
                    }
                    //2. Specify the the first row contains the column names
                    excelReader.IsFirstRowAsColumnNames = true;
                    //3. Creating DataSet and DataTable to collect emails
                    DataSet result = excelReader.AsDataSet();
                    // Only the first sheet is read, with its first row taken as column names.
                    DataTable dt = result.Tables[0];
                    // AcceptChanges marks the loaded rows unchanged; after this the rows are only
                    // read.
                    dt.AcceptChanges();
                    //Checking that columm named Emial must exist in excel sheet
                    try
                    {
                        // Reading row 0 probes for an Email column, and only an error whose text
                        // names table Book1 ends the request here. An empty sheet throws for the
                        // missing row instead, that error is ignored, and the loop below runs zero
                        // times.
                        string s = dt.Rows[0]["Email"].ToString();
                    }
                    catch (Exception ex)
                    {
                        if (ex.ToString().Contains("Column 'Email' does not belong to table Book1."))
                        {
                            Response.Write("No emails found");
                            return View(a);
                        }
                    }
                    for (int i = 0; i < dt.Rows.Count; i++)
                    {
                        //finding user
                        string email = dt.Rows[i]["Email"].ToString();
                        try
                        {
                            // AsNoTracking reads the user without attaching it to the context. As
                            // elsewhere, Single's no-match exception is what signals a new
                            // address.
                            int user_id = db.tblusers.AsNoTracking().Where(x => x.email == email).Single().id;
                            db.add_speaker(user_id, conf_id);
                        }
                        catch (Exception e)
                        {
                            //new user
                            if (e.Message.Contains("Sequence contains no elements"))
                            {
                                if (email != null)
                                {
                                    // For a new address the account is stored first and then
                                    // mailed, with the same placeholder fields as add_organizers.
                                    string password = Send_email.NewPassword();
                                    db.store_user("name", email, "", "", "", "", "", password);
                                    se.send(email, conf_name, password);
                                }
                                // This lookup sits outside the null check, and the cell text is
                                // never null, so it always runs right after store_user.
                                int u_id = db.tblusers.Where(x => x.email == email).Single().id;
                                db.add_speaker(u_id, conf_id);
                            }
                            // The message is written for every row that threw, including rows that
                            // just created a user. Three new addresses therefore write "Sequence
                            // contains no elements" three times.
                            Response.Write(e.Message);
                        }


                    }

                }
                else
                {
                    Response.Write("Excel file needed");
                }
            }
            if (file == null || file.ContentLength == 0)
            {
                // This is single-address mode, used when no usable file was posted.
                string email = collection["email"];
                try
                {
                    // The user is fetched twice, first for the id and then as the full row, and
                    // only the id is used afterwards.
                    int user_id = db.tblusers.Where(x => x.email == email).Single().id;
                    //user exists
                    u = db.tblusers.Where(x => x.id == user_id).First();
                    db.add_speaker(u.id, conf_id);
                    // The address is HTML-encoded because it is echoed straight into the response.
                    Response.Write(Server.HtmlEncode(email) + "Has been invited to your conference");
                }
                catch (Exception e)
                {
                    // The branch is chosen by message text: no user means create, mail and add;
                    // the Entity Framework command-execution error is reported as an existing
                    // invitation; any other message is shown as it is.
                    if (e.Message.Contains("Sequence contains no elements"))
                    {
                        //new user
                        if (email != null)
                        {
                                //Autogenrated mail
                            string password = Send_email.NewPassword();
                            // Here the mail is sent before store_user, the reverse of the order
                            // used in the bulk branch.
                            se.send(email, conf_name, password);
                            db.store_user("name", email, "", "", "", "", "", password);
                            db.add_speaker(db.tblusers.Where(x => x.email == email).Single().id, conf_id);
                        }
                        // This line sits outside the null check, so it is written for a null email
                        // as well.
                        Response.Write("Invitation email has been sent to " + Server.HtmlEncode(email));
                    }
                    else if (e.Message.StartsWith("An error occurred while executing the command definition."))
                    {
                        Response.Write("User already invited to your conferennce");
                    }
                    else
                    {
                        Response.Write(e.Message);
                    }

                }
            }
            return View(a);
        }
        //end------------------------------

        //Work on Paricipants--------------

        //List of speakers and Participants
        public ActionResult UserList(int id , string n)
        {
            // Mirrors the SUserList GET: id and name go to session for the POST.
            UserListMdel a = new UserListMdel(id , n);
            conf_id = id;
            conf_name = n;
            return View(a);
        }

        [HttpPost]
        public ActionResult UserList(FormCollection collection)
        {
            //send autogenerated invitation mail
            tbluser u = new tbluser();
            Send_email se = new Send_email();
            // Mirrors the SUserList POST step for step but calls add_participant instead of
            // add_speaker.
            UserListMdel a=new UserListMdel(conf_id,conf_name);
            db_CMSEntities db = new db_CMSEntities();
            //get excel file with email lis
            HttpPostedFileBase file = Request.Files["list"];
            if (file != null && file.ContentLength != 0)
            {
                // Same case-sensitive suffix test as the speaker upload.
                if (file.FileName.EndsWith("xls") || file.FileName.EndsWith("xlsx"))
                {

                    // Participant lists are saved to the same Participantsfiles folder as speaker
                    // lists, so a file name shared between the two replaces the earlier file.
                    string path = Server.MapPath("~/Participantsfiles/" + Path.GetFileName(file.FileName));
                    file.SaveAs(path);

                    FileStream stream = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Read);
                    //1. Reading from a binary Excel file ('97-2003 format; *.xls)
                    IExcelDataReader excelReader;
                    if (Path.GetExtension(path).ToUpper() == ".XLS")
                    {
                        excelReader = ExcelReaderFactory.CreateBinaryReader(stream);
                    }
                    else
                    {
                        excelReader = ExcelReaderFactory.CreateOpenXmlReader(stream);
                    }
                    //2. Specify the the first row contains the column names
                    excelReader.IsFirstRowAsColumnNames = true;
                    //3. Creating DataSet and DataTable to collect emails

                    DataSet result = excelReader.AsDataSet();
                    DataTable dt = result.Tables[0];

                    // Marks the loaded rows unchanged; after this they are only read.
                    dt.AcceptChanges();
                    //Checking that columm named Emial must exist in excel sheet
                    try
                    {
                        // Same Email column probe; only an error naming Book1 returns early.
                        string s = dt.Rows[0]["Email"].ToString();

                    }
                    catch (Exception ex)
                    {
                        if (ex.ToString().Contains("Column 'Email' does not belong to table Book1."))
                        {
                            Response.Write("No emails found");
                            return View(a);
                        }
                    }
                    for (int i = 0; i < dt.Rows.Count; i++)
                    {
                        //finding user
                        string email = dt.Rows[i]["Email"].ToString();
                        try
                        {
                            // Found users are added at once; a duplicate invitation throws here
                            // and falls into the catch.
                            int user_id = db.tblusers.AsNoTracking().Where(x => x.email == email).Single().id;
                            db.add_participant(user_id, conf_id);
                        }
                        catch (Exception e)
                        {
                            //new user
                            if (e.Message.Contains("Sequence contains no elements"))
                            {
                                // Unlike the speaker loop, the read-back and add_participant sit
                                // inside this check.
                                if (email != null)
                                {
                                    string password = Send_email.NewPassword();
                                    db.store_user("name", email, "", "", "", "", "", password);
                                    //Autogeenate Mail
                                    se.send(email, conf_name, password);

                                    int u_id = db.tblusers.Where(x => x.email == email).Single().id;
                                    db.add_participant(u_id, conf_id);
                                }
                            }
                            // Written for every failed row, including new users that were created
                            // and added.
                            Response.Write(e.Message);
                        }
                    }
                }
                else
                {
                    Response.Write("Excel file needed");
                }
            }
            if(file == null || file.ContentLength == 0)
            {
                string email = collection["email"];
                try
                {
                    int user_id = db.tblusers.Where(x => x.email == email).Single().id;
                    //user exists
                    u=db.tblusers.Where(x => x.id ==user_id).First();
                    db.add_participant(u.id, conf_id);
                    Response.Write(Server.HtmlEncode(email) + "Has been invited to your conference");
                }
                catch (Exception e)
                {
                    if (e.Message.Contains("Sequence contains no elements"))
                    {
                        //new user
                        if (email != null)
                        {
                                //Autogeenate mail
                            string password = Send_email.NewPassword();
                            // As in SUserList, the mail is sent before the account is stored.
                            se.send(email, conf_name, password);
                            db.store_user("name", email, "", "", "", "", "", password);
                            db.add_participant(db.tblusers.Where(x => x.email == email).Single().id, conf_id);
                        }
                        Response.Write("Invitation email has been sent to " + Server.HtmlEncode(email));
                    }
                    else if (e.Message.StartsWith("An error occurred while executing the command definition."))
                    {
                        // The Entity Framework command-execution error is taken to mean the user
                        // is already on the list.
                        Response.Write("User already invited to your conferennce");
                    }
                    else
                    {
                        Response.Write(e.Message);
                    }

                }
            }
            
            return View(a);
        }

        public ActionResult Add_InvitedSpeaker(int id, int a)
        {
            // Storing happens in post; a is used as the conference id for the redirect back to the
            // speaker page.
            Add_InvitedSpeaker d=new Add_InvitedSpeaker(id,a);
            d.post();
            return RedirectToAction("InvitedSpeaker","DashBoard",new { id=a});
        }

        public ActionResult Add_speaker()
        {
            return View();
        }

        public ActionResult Add_participant(int id, int a)
        {
            db_CMSEntities db = new db_CMSEntities();
            try
            {
                // A duplicate shows up as the Entity Framework command error and only writes a
                // message. Every other exception is swallowed, and the redirect follows in all
                // cases.
                db.add_participant(id, a);
            }
            catch (Exception e)
            {
                if (e.Message.StartsWith("An error occurred while executing the command definition"))
                {
                    Response.Write("User already invited to your conferennce");
                }

            }

            // n is read from session, so UserList receives the last stored name, or null if none
            // was stored, and saves it again.
            return RedirectToAction("UserList", "DashBoard", new { id = a, n = conf_name});
        }

        //.................................................

        //workshops.......................................

        //get
        public ActionResult Workshop(int id)
        {
            // Lists the workshops of conference id. It does not touch session, so the add and edit
            // GETs set conf_id themselves.
            WorkshopModel w = new WorkshopModel(id);
            return View(w);
        }

        //add workshop

        [HttpGet]
        public ActionResult AddWorkshop(int id)
        {
            // Stored for the POST, whose form carries no conference id.
            conf_id = id;
            WorkshopModel w = new WorkshopModel(id);
            return View(w);
        }
        [HttpPost]
        public ActionResult AddWorkshop(FormCollection collection)
        {
            // Every posted key and value is HTML-encoded and written to the response before the
            // redirect result is returned.
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            WorkshopModel w = new WorkshopModel();
            w.setConference_id(conf_id);
            w.title = (collection["title"]);
            w.description = (collection["dis"]);
            // Speakers and organizers stay raw strings. A multi-select posts several values under
            // one name, and FormCollection joins them with commas.
            var speakers = collection["speakers"];
            var organizer = collection["organizers"];

            // post returns the new workshop's id, and speakers and organizers can only be attached
            // after that, so post has to run first.
            int id= w.post();
            w.Add_speakers(id, speakers);
            w.Add_organizers(id, organizer);
            return RedirectToAction("Workshop", "DashBoard", new { id = conf_id });
        }


        [HttpGet]
        public ActionResult Edit_Workshop(int id, int con_id)
        {
            // Both ids go to session: the POST rebuilds the model from conf_id, and
            // DeleteWorkshopSuser takes the workshop from sub_id.
            conf_id = con_id;
            edit_Workshop ew = new edit_Workshop(id, con_id);
            sub_id = id;
            return View(ew);
        }

        [HttpPost]
        public ActionResult Edit_Workshop(FormCollection collection, int id)
        {
            sub_id = id;
            // ed_workshop saves the title and description. A separate WorkshopModel for the
            // conference then attaches people from the new_speakers and new_organizers fields to
            // workshop id.
            edit_Workshop ew=new edit_Workshop(id, conf_id);
            WorkshopModel w = new WorkshopModel(conf_id);
            ew.setConference_id(conf_id);
            ew.title = (collection["title"]);
            ew.discription = (collection["discription"]);
            var speakers = collection["new_speakers"];
            var organizer = collection["new_organizers"];
            ew.ed_workshop();
            w.Add_speakers(id, speakers);
            w.Add_organizers(id, organizer);
            return RedirectToAction("Workshop", "DashBoard", new { id = conf_id });
        }

        public ActionResult DeleteWorkshopSuser(int suser)
        {
            db_CMSEntities db=new db_CMSEntities();
            // The person id comes from the link and the workshop from session sub_id; the edit
            // page is then reopened with the same pair.
            db.delete_suser(suser,sub_id);
            return RedirectToAction("Edit_Workshop", "DashBoard", new { id = sub_id,con_id = conf_id});
        }

        public ActionResult Delete_Workshop(int id)
        {
            // Only the workshop id arrives, so the redirect takes the conference from session.
            del_WorkshopModel dw = new del_WorkshopModel(id);
            dw.delete();
            return RedirectToAction("Workshop", "DashBoard", new { id = conf_id });
        }

        //end
        public void abc()
        {
            WorkshopModel w = new WorkshopModel();
        }
        //....................Tuorials Events Model........

        //get
        public ActionResult Tutorials(int id)
        {
            // Lists the tutorials of conference id without touching session.
            TutorialsModel t = new TutorialsModel(id);
            return View(t);
        }

        //edit

          [HttpGet]
        public ActionResult Edit_Tutorials(int id, int con_id)
        {
            conf_id = con_id;
            // As in Edit_Workshop, the conference and tutorial ids are kept for the POST and for
            // DeleteTutorialSuser.
            edit_Tutorials ew = new edit_Tutorials(id, con_id);
            sub_id = id;
            return View(ew);
        }

        [HttpPost]
        public ActionResult Edit_Tutorials(FormCollection collection, int id)
        {
            sub_id = id;
            edit_Tutorials ew=new edit_Tutorials(id, conf_id);
            TutorialsModel t = new TutorialsModel(conf_id);
            ew.setConference_id(conf_id);
            ew.title = (collection["title"]);
            ew.discription = (collection["discription"]);
            var speakers = collection["new_speakers"];
            var organizer = collection["new_organizers"];
            // Unlike Edit_Workshop, people are attached before ed_tutorials saves the title and
            // description.
            t.Add_speakers(id, speakers);
            t.Add_organizers(id, organizer);
            ew.ed_tutorials();
            return RedirectToAction("Tutorials", "DashBoard", new { id = conf_id });
        }

        //add
        [HttpGet]
        public ActionResult Add_Tutorials(int id)
        {
            conf_id = id;
            TutorialsModel w = new TutorialsModel(id);
            return View(w);
        }

        [HttpPost]
        public ActionResult Add_Tutorials(FormCollection collection, int id)
        {
            // Echoes each posted key and value, HTML-encoded, as the other add actions do.
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            TutorialsModel w = new TutorialsModel();
            w.setConference_id(conf_id);
            w.title = (collection["title"]);
            w.description = (collection["dis"]);
            var speakers = collection["speakers"];
            var organizer = collection["organizers"];
            // The new tutorial's id returned by post is needed to attach speakers and organizers.
            // The tutorial belongs to the session conf_id, while the redirect uses the id
            // parameter, so both have to name the same conference.
            int sid= w.post();

            w.Add_speakers(sid, speakers);
            w.Add_organizers(sid, organizer);
            return RedirectToAction("Tutorials", "DashBoard", new { id = id });
        }

        //delete
        

        public ActionResult Delete_Tutorials(int id, int con_id)
        {
            // Here the conference id comes from the route, not from session.
            del_Tutorials dt = new del_Tutorials(id, con_id);
            dt.setConference_id(con_id);
            dt.delete();
            return RedirectToAction("Tutorials", "DashBoard", new { id = con_id });
        }
        //end
        public ActionResult DeleteTutorialSuser(int suser)
        {
            db_CMSEntities db=new db_CMSEntities();
            // Same as DeleteWorkshopSuser, but it reopens the tutorial edit page.
            db.delete_suser(suser,sub_id);
            return RedirectToAction("Edit_Tutorials", "DashBoard", new { id = sub_id,con_id = conf_id});
        }

        //..........................List of Participants

        public ActionResult ListofParticipant(int id)
        {

            // Read-only participant list for conference id.
            ListofParticipant a = new ListofParticipant(id);
            return View(a);
        }

        public ActionResult Add_ListofParticipant(int id,int a)
        {
            // id and a go to the model in that order; a is the conference id used for the
            // redirect.
            Add_ListofParticipant am = new Add_ListofParticipant(id,a);
            am.post();
            return RedirectToAction("ListofParticipant", "DashBoard", new { id = a });
        }

        //end....................

        //...........................PHD_Symposium....
        public ActionResult PHD_Symposium(int id)
        {
            PHD_Symposium p = new PHD_Symposium(id);
            return View(p);
        }

        //add

        [HttpGet]
        public ActionResult Add_PHD_Symposium(int id)
        {
            // Stored for the POST, which takes the conference from session.
            conf_id = id;
            PHD_Symposium pw = new PHD_Symposium(id);
            return View(pw);
        }
        [HttpPost]
        public ActionResult Add_PHD_Symposium(FormCollection collection)
        {
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            PHD_Symposium w = new PHD_Symposium();
            w.setConference_id(conf_id);
            w.title = (collection["title"]);
            w.description = (collection["dis"]);


            // post's result is not used because a symposium has no people to attach.
            w.post();
            return RedirectToAction("PHD_Symposium", "DashBoard", new { id = conf_id });
        }

        //edit

        [HttpGet]
        public ActionResult Edit_PHDSympoium(int id, int con_id)
        {
            conf_id = con_id;
            edit_PHDSymposium ep = new edit_PHDSymposium(id,con_id);
            return View(ep);
        }

        [HttpPost]
        public ActionResult Edit_PHDSympoium(FormCollection collection, int id)
        {
            // The session conf_id from the GET is both passed to the constructor and set again on
            // the model before ed_phd saves.
            edit_PHDSymposium ep = new edit_PHDSymposium(id, conf_id);
            ep.setConference_id(conf_id);
            ep.title = (collection["title"]);
            ep.discription = (collection["discription"]);
            ep.ed_phd();
            return RedirectToAction("PHD_Symposium", "DashBoard", new { id = conf_id });
        }

        //delete
        public ActionResult Delete_PHDSymposium(int id)
        {
            // The redirect takes the conference from session because only the symposium id
            // arrives.
            del_PHDSymposium dp = new del_PHDSymposium(id);
            dp.delete();
            return RedirectToAction("PHD_Symposium", "DashBoard", new { id = conf_id });
        }
        //end

        //-----------------End Of PHD Post------

        //........Extra Event------------------
        //get
        public ActionResult Extra_Events(int id)
        {
            Extra_Event e = new Extra_Event(id);
            return View(e);
        }

        //add

        [HttpGet]
        public ActionResult Add_Extra_Event(int id)
        {
            // Stored for the POST, whose form carries no conference id.
            conf_id = id;
            Extra_Event ae = new Extra_Event(id);
            return View(ae);
        }
        [HttpPost]
        public ActionResult Add_Extra_Event(FormCollection collection)
        {
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            Extra_Event w = new Extra_Event();
            w.setConference_id(conf_id);
            w.title = (collection["title"]);
            w.description = (collection["dis"]);


            // Only title and the dis field as description are stored for an extra event.
            w.post();
            return RedirectToAction("Extra_Events", "DashBoard", new { id = conf_id });
        }

        //edit

        [HttpGet]
        public ActionResult Edit_ExtraEvent(int id, int con_id)
        {
            conf_id = con_id;
            edit_ExtraEvent ae = new edit_ExtraEvent(id, con_id);
            return View(ae);
        }

        [HttpPost]
        public ActionResult Edit_ExtraEvent(FormCollection collection , int id)
        {
            // Same edit pattern as the symposium: the conference comes from session and
            // ed_extraEvent saves.
            edit_ExtraEvent ae = new edit_ExtraEvent(id , conf_id);
            ae.setConference_id(conf_id);
            ae.title = (collection["title"]);
            ae.discription = (collection["discription"]);
            ae.ed_extraEvent();
            return RedirectToAction("Extra_Events", "DashBoard", new { id = conf_id });
        }

        //delete
        public ActionResult Delete_ExtraEvent(int id)
        {
            // The redirect relies on the session conf_id.
            del_ExtraEvent de = new del_ExtraEvent(id);
            de.delete();
            return RedirectToAction("Extra_Events", "DashBoard", new { id = conf_id });
        }
        //--------End of Extra Event------

        //.......AcceptedPapersDashBoardModel...........

        [HttpGet]
        public ActionResult AcceptedPapers(int id)
        {
            // Stored because the upload POST and the manual add take the conference from session.
            conf_id = id;
            AcceptedPapersDashboardModel ap = new AcceptedPapersDashboardModel(id);
            return View(ap);
        }

        [HttpPost]
        public ActionResult AcceptedPapers(HttpPostedFileBase file)
        {
            string t1;
            string t2;
            // This model has no conference until setConference_id runs in the loop, and it is the
            // model shown again after the import.
            AcceptedPapersDashboardModel ap = new AcceptedPapersDashboardModel();
            // Only a null file is skipped; unlike the invitation uploads, there is no check for an
            // empty file.
            if (file != null)
            {
                if (file.FileName.EndsWith("xls") || file.FileName.EndsWith("xlsx"))
                {

                    // Saved under its own name in AcceptedPapersFiles, so a later file with the
                    // same name replaces it.
                    string path = Server.MapPath("~/AcceptedPapersFiles/" + Path.GetFileName(file.FileName));
                    file.SaveAs(path);

                    FileStream stream = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Read);
                    //1. Reading from a binary Excel file ('97-2003 format; *.xls)
                    IExcelDataReader excelReader;
                    if (Path.GetExtension(path).ToUpper() == ".XLS")
                    {
                        excelReader = ExcelReaderFactory.CreateBinaryReader(stream);
                    }
                    else
                    {
                        excelReader = ExcelReaderFactory.CreateOpenXmlReader(stream);
                    }
                    //2. Specify the the first row contains the column names
                    excelReader.IsFirstRowAsColumnNames = true;
                    //3. Creating DataSet and DataTable to collect papers

                    DataSet result = excelReader.AsDataSet();
                    DataTable dt = result.Tables[0];

                    //Checking that the paper title and author columns exist in excel sheet
                    try
                    {
                        // Both headers must exist. The catch returns only for the two messages
                        // naming Book1, and it checks Paper Title first.
                        string s1 = dt.Rows[0]["Paper Title"].ToString();
                        string s2 = dt.Rows[0]["Author(s)"].ToString();

                    }
                    catch (Exception ex)
                    {
                        if (ex.ToString().Contains("Column 'Paper Title' does not belong to table Book1."))
                        {
                            Response.Write("No paper titles found");
                            return View(ap);
                        }
                        if (ex.ToString().Contains("Column 'Author(s)' does not belong to table Book1."))
                        {
                            Response.Write("No authors found");
                            return View(ap);
                        }
                    }
                    // One model instance is reused for all rows. Each row sets the conference,
                    // title and author and then calls post, and the description is never set in
                    // this loop.
                    for (int i = 0; i < dt.Rows.Count; i++)
                    {
                      
                            t1 = dt.Rows[i]["Paper Title"].ToString();
                            t2 = dt.Rows[i]["Author(s)"].ToString();
                            ap.setConference_id(conf_id);
                            ap.title =t1;
                            ap.author =t2;
                            ap.post();
                        
                    }
                }
                else
                {
                    // A file with any other suffix only gets this message, and the view follows
                    // below.
                    Response.Write("Excel file Expected");
                }
            }

            return View(ap);
        }

        [HttpGet]
        public ActionResult Add_AcceptedPapers(int id)
        {
            // Stored for the POST, which takes the conference from session.
            conf_id = id;
            AcceptedPapersDashboardModel aap = new AcceptedPapersDashboardModel(id);
            return View(aap);
        }

        [HttpPost]
        public ActionResult Add_AcceptedPapers(FormCollection collection)
        {
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            // Unlike the other add actions, this one shows the view again with the posted model
            // instead of redirecting.
            AcceptedPapersDashboardModel aap = new AcceptedPapersDashboardModel();
            aap.setConference_id(conf_id);
            aap.title = (collection["title"]);
            aap.description = (collection["dis"]);
            aap.author =(collection["authors"]);

            aap.post();
            return View(aap);
        }

        //----End of AcceptedPapersDashboardModel model-------

        //map

        public ActionResult map(int id)
        {
            // Builds the map page model for conference id.
            mapModel m = new mapModel(id);
            return View(m);
        }

        //....................

        //user Functionality.............
        //contact

        public ActionResult Contact()
        {
            return RedirectToAction("Contact_Us", "Home");
        }

        //my Events

        public ActionResult Events()
        {
            return RedirectToAction("myEvents", "Home");
        }

        //Search

        public ActionResult Searching()
        {
            return RedirectToAction("Search", "Home");
        }

        //Home

        public ActionResult Home()
        {
            return RedirectToAction("Index", "Home");
        }

        //my_Profile

        public ActionResult MyProfile()
        {
            return RedirectToAction("MyProfile", "Home");
        }

        //sign_out

        public ActionResult signout()
        {
            return RedirectToAction("signout", "Home");
        }

        //search user

        public ActionResult search_user()
        {
            return RedirectToAction("Search_User", "Home");
        }

        //profile.........

        //love/follow
        public ActionResult love(int id , int a)
        {
            // The redirect passes id on as con_id to Home's UserProfile.
            profile p = new profile(id,a);
            return RedirectToAction("UserProfile", "Home", new {con_id = id });

        }

        //view profile
        public ActionResult UserProfile(int id)
        {
            // The dashboard's id becomes con_id on Home's profile action.
            return RedirectToAction("UserProfile", "Home", new { con_id = id });
        }

        //end profile

        //........Sessions------------------
        //get
        public ActionResult Sessions(int id)
        {
            // Lists the sessions of conference id without touching session state.
            Sessions e = new Sessions(id);
            return View(e);
        }

        //add

        [HttpGet]
        public ActionResult Add_Sessions(int id)
        {
            // Stored for the POST, whose form carries no conference id.
            conf_id = id;
            Sessions ae = new Sessions(id);
            return View(ae);
        }
        [HttpPost]
        public ActionResult Add_Sessions(FormCollection collection)
        {
            foreach (string key in collection.AllKeys)
            {
                Response.Write("key=" + Server.HtmlEncode(key) + " ");
                Response.Write(Server.HtmlEncode(collection[key]));
                Response.Write("<br/>");
            }

            Sessions w = new Sessions();
            w.setConference_id(conf_id);
            w.title = (collection["title"]);
            // The form's dis field fills venue, and sdate must be a whole day number: Int32.Parse
            // throws FormatException for text such as "Monday" and ArgumentNullException when the
            // field is missing.
            w.venue = (collection["dis"]);
            
                w.start_day =Int32.Parse(collection["sdate"]);
            w.start_time = (collection["stime"]);
            w.end_time = (collection["etime"]);

            w.post();
            return RedirectToAction("Sessions", "DashBoard", new { id = conf_id });
        }

        //edit

        [HttpGet]
        public ActionResult Edit_Sessions(int id, int con_id)
        {
            conf_id = con_id;
            // The conference id is stored so the POST can rebuild the edit model.
            edit_Sessions ae = new edit_Sessions(id, con_id);
            return View(ae);
        }

        [HttpPost]
        public ActionResult Edit_Sessions(FormCollection collection, int id)
        {
            edit_Sessions ae = new edit_Sessions(id, conf_id);
            ae.setConference_id(conf_id);
            ae.etitle = (collection["title"]);
            ae.venue = (collection["venue"]);
            // start_day follows the same parse rule as in Add_Sessions; the times stay raw
            // strings.
            ae.start_day =Int32.Parse( collection["start_day"]);
            ae.start = (collection["start_time"]);
            ae.end_time = (collection["end_time"]);
            ae.ed_sessions();
            return RedirectToAction("Sessions", "DashBoard", new { id = conf_id });
        }

        //delete
        public ActionResult Delete_Sessions(int id)
        {
            // The redirect takes the conference from session, since only the session id arrives.
            del_Sessions da = new del_Sessions(id);
            da.delete();
            return RedirectToAction("Sessions", "DashBoard", new { id = conf_id });
        }

        //--------End of Sessions------

        //Accepted Papers
        public ActionResult Accepted_Paper(int id)
        {
            // Builds the accepted papers page model for id.
            Accepted_Paper a = new Accepted_Paper(id);
            return View(a); 
        }
    }
}
