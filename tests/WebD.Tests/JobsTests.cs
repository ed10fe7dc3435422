/*
 * Drives web app D's conference pages over HTTP on the one site that the "site" collection shares.
 * SiteFixture helpers sign users up, create conferences, find pending ones and read the recorded
 * mail. Going by the assertions, a signed-up account has the password "pw", the name "Name " plus
 * its email and the research area "Area " plus its email. Many dashboard forms post without a
 * conference id, so a test first fetches the form page with the same browser, and the post applies
 * to the conference that page named. Ids of new items are then read back from list pages with
 * regular expressions.
 */
using System.Linq;
using Xunit;

namespace WebD.Tests
{
    // Each job of web app D as a user reaches it from the running site's pages.
    [Collection("site")]
    public class JobsTests
    {
        private readonly SiteFixture site;

        public JobsTests(SiteFixture site)
        {
            this.site = site;
        }

        [Fact]
        public void A_user_signs_up_signs_out_and_signs_in()
        {
            string email = site.NewId("ann") + "@example.org";
            // SignUp hands back a browser already signed in as the new user, so the profile page
            // opens without a separate sign-in.
            var user = site.SignUp(email);
            Assert.Contains("value=\"Area " + email + "\"", user.Get("Home/MyProfile").Text);
            // After sign-out the profile page redirects to sign-in, so the session no longer holds
            // the user.
            Assert.Equal("/Home/SignIn", user.Get("Home/signout").Location);
            Assert.Equal("/Home/SignIn", user.Get("Home/MyProfile").Location);
            Assert.Contains("Wrong Email or Password", user.Post("Home/SignIn", "email", email, "password", "wrong").Text);
            // The same browser signs back in with the right password and is sent to the site root.
            Assert.Equal("/", user.Post("Home/SignIn", "email", email, "password", "pw").Location);
            Assert.Contains(email, user.Get("Home/Index").Text);
        }

        [Fact]
        public void A_user_organizes_a_conference_that_the_administrator_approves()
        {
            string email = site.NewId("org") + "@example.org";
            string name = site.NewId("Approved conference ");
            var organizer = site.SignUp(email);
            Assert.Equal("/", organizer.Post("DashBoard/organize", "name", name, "web", "www", "startdate", "2027-05-01", "enddate", "2027-05-02",
                "country", "PK", "city", "Karachi", "agenda", "A", "submission_link", "L", "venue", "Hall", "dis", "CS").Location);
            // A conference posted by a user is pending. It shows neither in the organizer's list
            // nor on the public home page until an administrator approves it.
            Assert.DoesNotContain(name, organizer.Get("Home/OraganizingEevents").Text);
            Assert.DoesNotContain(name, site.NewBrowser().Get("Home/Index").Text);

            var admin = site.NewBrowser();
            // The seeded administrator signs in and is sent straight to the list of conferences
            // waiting for approval.
            Assert.Equal("/Admin/UnautheticatedEvents", admin.Post("Admin/Index", "email", "admin@cms.example", "password", "admin").Location);
            // Pending finds the waiting conference's id by its name. A result of 0 means it was
            // not found, which the next assertion rules out.
            int id = site.Pending(name);
            Assert.NotEqual(0, id);
            // Approval is a GET with the id passed as con_id. It redirects back to the pending
            // list, which then no longer holds the conference.
            Assert.Equal("/Admin/UnautheticatedEvents", admin.Get("Admin/authenticate?con_id=" + id).Location);
            Assert.DoesNotContain(name, admin.Get("Admin/UnautheticatedEvents").Text);

            // Once approved, the organizer's list links the conference to its dashboard, with the
            // name as the link text.
            Assert.Contains("DashBoard/DashBoard?conf_id=" + id + "\">" + name, organizer.Get("Home/OraganizingEevents").Text);
            Assert.Contains(name, site.NewBrowser().Get("Home/Index").Text);
            var dashboard = organizer.Get("DashBoard/DashBoard?conf_id=" + id).Text;
            Assert.Contains("Dashboard: " + name, dashboard);
            // The dashboard names the organizer by account name, which is "Name " plus the email.
            Assert.Contains("Name " + email, dashboard);
        }

        [Fact]
        public void The_organizer_edits_the_conference_from_the_dashboard()
        {
            // Conference gives this test a conference id. A fresh browser that never signs in then
            // works on its dashboard, and the edits below succeed.
            int id = site.Conference(site.NewId("Edited conference "));
            var organizer = site.NewBrowser();
            string dashboard = "/DashBoard/DashBoard?conf_id=" + id;
            // Each edit form is fetched before it is posted, the same GET-then-POST pair a user's
            // browser makes.
            organizer.Get("DashBoard/Edit_Info/" + id);
            // The full edit sets every field and redirects to the dashboard. Each single-field
            // edit after it overwrites one part.
            Assert.Equal(dashboard, organizer.Post("DashBoard/Edit_Info/" + id, "name", "Full edit", "Sdate", "2027-06-01", "Edate", "2027-06-03", "venue", "V1",
                "country", "C1", "city", "T1", "discipline", "D1", "submission_link", "S1", "website", "W1", "agenda", "A1").Location);
            organizer.Get("DashBoard/Edit_Name/" + id);
            organizer.Post("DashBoard/Edit_Name/" + id, "name", "Renamed " + id);
            organizer.Get("DashBoard/Edit_Venue/" + id);
            organizer.Post("DashBoard/Edit_Venue/" + id, "venue", "Main hall");
            organizer.Get("DashBoard/Edit_Date/" + id);
            organizer.Post("DashBoard/Edit_Date/" + id, "Sdate", "2027-07-01", "Edate", "2027-07-04");
            organizer.Get("DashBoard/Edit_Agenda/" + id);
            organizer.Post("DashBoard/Edit_Agenda/" + id, "agenda", "New agenda");
            organizer.Get("DashBoard/SubmissionLink/" + id);
            Assert.Equal(dashboard, organizer.Post("DashBoard/SubmissionLink/" + id, "submission_link", "New link").Location);

            string page = organizer.Get("Home/Conference/" + id).Text;
            Assert.Contains("<h2>Renamed " + id + "</h2>", page);
            // The venue comes from Edit_Venue, while city T1 and country C1 still come from the
            // full edit. So each single edit left the other fields alone.
            Assert.Contains("Venue: Main hall, T1, C1", page);
            // The dates set by Edit_Date show in the home page's row for the renamed conference.
            // The \s* lets the cells sit on separate lines.
            Assert.Matches("Renamed " + id + "</a></td>\\s*<td>2027-07-01</td>\\s*<td>2027-07-04</td>", organizer.Get("Home/Index").Text);
            Assert.Contains("Agenda: New agenda", page);
            Assert.Contains("Submissions: New link", page);
            Assert.Contains("Website: W1", page);
        }

        [Fact]
        public void The_organizer_adds_edits_and_deletes_sessions()
        {
            int id = site.Conference(site.NewId("Session conference "));
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_Sessions/" + id);
            // The post names no conference, yet it redirects to this one's sessions, so the
            // conference comes from the GET before it in the same browser. "sdate" is a day
            // number, and the times are hours and minutes.
            Assert.Equal("/DashBoard/Sessions/" + id, organizer.Post("DashBoard/Add_Sessions", "title", "Opening", "dis", "Room 1", "sdate", "1", "stime", "09:00", "etime", "10:30").Location);
            string list = organizer.Get("DashBoard/Sessions/" + id).Text;
            // Times come back with seconds added, so 09:00 shows as 09:00:00.
            Assert.Contains("<td>1</td><td>09:00:00</td><td>10:30:00</td><td>Opening</td><td>Room 1</td>", list);
            // The new session's id is taken from the first Edit_Sessions link on the list, which
            // holds only this session.
            string session = System.Text.RegularExpressions.Regex.Match(list, "Edit_Sessions\\?id=(\\d+)").Groups[1].Value;

            organizer.Get("DashBoard/Edit_Sessions?id=" + session + "&con_id=" + id);
            organizer.Post("DashBoard/Edit_Sessions?id=" + session + "&con_id=" + id, "title", "Keynote", "venue", "Room 2", "start_day", "2", "start_time", "11:00", "end_time", "12:15");
            // The edit is checked on the public sessions page, read by a browser that never signed
            // in.
            Assert.Contains("<td>2</td><td>11:00:00</td><td>12:15:00</td><td>Keynote</td><td>Room 2</td>", site.NewBrowser().Get("Home/Sessions/" + id).Text);

            // Deleting is a GET on the session id alone, with no conference id.
            organizer.Get("DashBoard/Delete_Sessions/" + session);
            Assert.DoesNotContain("Keynote", organizer.Get("DashBoard/Sessions/" + id).Text);
        }

        [Fact]
        public void The_organizer_adds_a_workshop_with_speakers_and_organizers_and_edits_and_deletes_it()
        {
            int id = site.Conference(site.NewId("Workshop conference "));
            string known = site.NewId("speaker") + "@example.org";
            string unknown = site.NewId("new") + "@example.org";
            // Only the first address gets an account. The second stays unknown, so the workshop
            // has to invite it by mail.
            site.SignUp(known);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/AddWorkshop/" + id);
            // Speakers are given as one comma-and-space separated list, and the known user is both
            // speaker and organizer.
            Assert.Equal("/DashBoard/Workshop/" + id, organizer.Post("DashBoard/AddWorkshop", "title", "Deep learning", "dis", "Hands on", "speakers", known + ", " + unknown, "organizers", known).Location);
            string list = organizer.Get("DashBoard/Workshop/" + id).Text;
            Assert.Contains("<td>Deep learning</td>", list);
            string workshop = System.Text.RegularExpressions.Regex.Match(list, "Edit_Workshop\\?id=(\\d+)").Groups[1].Value;
            // A recorded mail to the unknown speaker must carry the invitation line.
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + unknown + ">") && m.Contains("Invitation to the conference"));
            Assert.Contains("Name " + known, site.NewBrowser().Get("Home/Workshops/" + id + "?sub=" + workshop).Text);
            // The known speaker signs in with the sign-up password and finds the workshop listed
            // as invited speaker in myEvents.
            Assert.Contains("invited speaker", site.SignIn(known, "pw").Get("Home/myEvents").Text);

            string edit = organizer.Get("DashBoard/Edit_Workshop?id=" + workshop + "&con_id=" + id).Text;
            // The first DeleteWorkshopSuser link on the edit page gives the id of one linked user,
            // who is removed below.
            string user = System.Text.RegularExpressions.Regex.Match(edit, "DeleteWorkshopSuser\\?suser=(\\d+)").Groups[1].Value;
            // Empty new_speakers and new_organizers add no one, so only the title and description
            // change.
            organizer.Post("DashBoard/Edit_Workshop?id=" + workshop + "&con_id=" + id, "title", "Machine learning", "discription", "Theory", "new_speakers", "", "new_organizers", "");
            Assert.Equal("/DashBoard/Edit_Workshop/" + workshop + "?con_id=" + id, organizer.Get("DashBoard/DeleteWorkshopSuser?suser=" + user).Location);
            edit = organizer.Get("DashBoard/Edit_Workshop?id=" + workshop + "&con_id=" + id).Text;
            Assert.Contains("Theory", edit);
            // The closing quote stops a longer id that starts with the same digits from matching,
            // such as suser=12 when the removed id is 1.
            Assert.DoesNotContain("DeleteWorkshopSuser?suser=" + user + "\"", edit);

            // Deleting the workshop is a GET on its id. Afterwards the list page no longer shows
            // its new title.
            organizer.Get("DashBoard/Delete_Workshop/" + workshop);
            Assert.DoesNotContain("Machine learning", organizer.Get("DashBoard/Workshop/" + id).Text);
        }

        [Fact]
        public void A_workshop_speaker_without_an_account_is_linked_to_the_workshop()
        {
            int id = site.Conference(site.NewId("New speaker conference "));
            string unknown = site.NewId("newspeaker") + "@example.org";
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/AddWorkshop/" + id);
            organizer.Post("DashBoard/AddWorkshop", "title", "Robotics", "dis", "Labs", "speakers", unknown, "organizers", "");
            string workshop = System.Text.RegularExpressions.Regex.Match(organizer.Get("DashBoard/Workshop/" + id).Text, "Edit_Workshop\\?id=(\\d+)").Groups[1].Value;
            // This speaker has no account name to show, so the public page shows the email as the
            // link text.
            Assert.Contains(">" + unknown + "</a>", site.NewBrowser().Get("Home/Workshops/" + id + "?sub=" + workshop).Text);
            // MailedPassword gives the password sent to the new address. That password signs in to
            // an account that lists the invitation.
            Assert.Contains("invited speaker", site.SignIn(unknown, site.MailedPassword(unknown)).Get("Home/myEvents").Text);
        }

        [Fact]
        public void Two_organizers_add_sessions_to_their_own_conferences()
        {
            int first = site.Conference(site.NewId("First session conference "));
            int second = site.Conference(site.NewId("Second session conference "));
            var one = site.NewBrowser();
            var two = site.NewBrowser();
            one.Get("DashBoard/Add_Sessions/" + first);
            // Both browsers open their own add form before either one posts. If the site kept one
            // conference for everyone rather than one per browser, the first post would go to the
            // second conference.
            two.Get("DashBoard/Add_Sessions/" + second);
            Assert.Equal("/DashBoard/Sessions/" + first, one.Post("DashBoard/Add_Sessions", "title", "Welcome", "dis", "Room 3", "sdate", "1", "stime", "08:00", "etime", "09:00").Location);
            // The public page of the first conference must hold the session the first browser
            // posted.
            Assert.Contains("Welcome", site.NewBrowser().Get("Home/Sessions/" + first).Text);
        }

        [Fact]
        public void A_conference_is_organized_by_the_user_who_posts_it_while_another_user_is_signed_in()
        {
            string name = site.NewId("Own conference ");
            var first = site.SignUp(site.NewId("first") + "@example.org");
            // The second sign-up comes last. A site that took the organizer from the latest
            // sign-up would credit the wrong user.
            site.SignUp(site.NewId("second") + "@example.org");
            first.Post("DashBoard/organize", "name", name, "web", "w", "startdate", "2027-04-01", "enddate", "2027-04-02",
                "country", "PK", "city", "C", "agenda", "A", "submission_link", "L", "venue", "V", "dis", "D");
            // Admin gives a browser signed in as administrator, which approves the conference that
            // Pending finds by name.
            site.Admin().Get("Admin/authenticate?con_id=" + site.Pending(name));
            Assert.Contains(name, first.Get("Home/OraganizingEevents").Text);
        }

        [Fact]
        public void The_organizer_adds_edits_and_deletes_a_tutorial()
        {
            int id = site.Conference(site.NewId("Tutorial conference "));
            string speaker = site.NewId("tutor") + "@example.org";
            site.SignUp(speaker);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_Tutorials/" + id);
            // Unlike sessions, the tutorial form posts to a path that carries the conference id.
            Assert.Equal("/DashBoard/Tutorials/" + id, organizer.Post("DashBoard/Add_Tutorials/" + id, "title", "Intro to R", "dis", "Basics", "speakers", speaker, "organizers", "").Location);
            string list = organizer.Get("DashBoard/Tutorials/" + id).Text;
            string tutorial = System.Text.RegularExpressions.Regex.Match(list, "Edit_Tutorials\\?id=(\\d+)").Groups[1].Value;
            // The edit page lists the speaker by account name, which is "Name " plus the email.
            Assert.Contains("Name " + speaker, organizer.Get("DashBoard/Edit_Tutorials?id=" + tutorial + "&con_id=" + id).Text);

            organizer.Post("DashBoard/Edit_Tutorials?id=" + tutorial + "&con_id=" + id, "title", "Advanced R", "discription", "Packages", "new_speakers", "", "new_organizers", "");
            string page = site.NewBrowser().Get("Home/Tutorials/" + id + "?sub=" + tutorial).Text;
            Assert.Contains("<h3>Advanced R</h3>", page);
            Assert.Contains("Packages", page);

            // Deleting takes both the tutorial id and con_id, then redirects to the conference's
            // tutorial list.
            Assert.Equal("/DashBoard/Tutorials/" + id, organizer.Get("DashBoard/Delete_Tutorials?id=" + tutorial + "&con_id=" + id).Location);
            Assert.DoesNotContain("Advanced R", organizer.Get("DashBoard/Tutorials/" + id).Text);
        }

        [Fact]
        public void The_organizer_adds_edits_and_deletes_a_PhD_symposium_entry()
        {
            int id = site.Conference(site.NewId("Symposium conference "));
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_PHD_Symposium/" + id);
            Assert.Equal("/DashBoard/PHD_Symposium/" + id, organizer.Post("DashBoard/Add_PHD_Symposium", "title", "Thesis talks", "dis", "Students").Location);
            string entry = System.Text.RegularExpressions.Regex.Match(organizer.Get("DashBoard/PHD_Symposium/" + id).Text, "Edit_PHDSympoium\\?id=(\\d+)").Groups[1].Value;
            Assert.Contains("Students", organizer.Get("DashBoard/Edit_PHDSympoium?id=" + entry + "&con_id=" + id).Text);
            organizer.Post("DashBoard/Edit_PHDSympoium?id=" + entry + "&con_id=" + id, "title", "Doctoral talks", "discription", "Final year");
            // The public page shows each entry as its title, a colon, then its description.
            Assert.Contains("Doctoral talks: Final year", site.NewBrowser().Get("Home/PHD_Symposium/" + id).Text);
            organizer.Get("DashBoard/Delete_PHDSymposium/" + entry);
            Assert.DoesNotContain("Doctoral talks", organizer.Get("DashBoard/PHD_Symposium/" + id).Text);
        }

        [Fact]
        public void The_organizer_adds_edits_and_deletes_an_extra_event()
        {
            int id = site.Conference(site.NewId("Extra conference "));
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_Extra_Event/" + id);
            Assert.Equal("/DashBoard/Extra_Events/" + id, organizer.Post("DashBoard/Add_Extra_Event", "title", "Dinner", "dis", "At eight").Location);
            string entry = System.Text.RegularExpressions.Regex.Match(organizer.Get("DashBoard/Extra_Events/" + id).Text, "Edit_ExtraEvent\\?id=(\\d+)").Groups[1].Value;
            organizer.Get("DashBoard/Edit_ExtraEvent?id=" + entry + "&con_id=" + id);
            organizer.Post("DashBoard/Edit_ExtraEvent?id=" + entry + "&con_id=" + id, "title", "Boat trip", "discription", "At nine");
            Assert.Contains("Boat trip: At nine", site.NewBrowser().Get("Home/Extra_Events/" + id).Text);
            organizer.Get("DashBoard/Delete_ExtraEvent/" + entry);
            Assert.DoesNotContain("Boat trip", organizer.Get("DashBoard/Extra_Events/" + id).Text);
        }

        [Fact]
        public void The_organizer_adds_accepted_papers_by_hand_and_from_an_Excel_file()
        {
            int id = site.Conference(site.NewId("Paper conference "));
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_AcceptedPapers/" + id);
            // The confirmation comes back as page text rather than as a redirect.
            Assert.Contains("The paper has been added", organizer.Post("DashBoard/Add_AcceptedPapers", "title", "On graphs", "authors", "Ann,Bob").Text);
            organizer.Get("DashBoard/AcceptedPapers/" + id);
            // The spreadsheet has a header row and one data row. The GET before it sets which
            // conference the upload fills.
            organizer.Upload("DashBoard/AcceptedPapers", "file", "papers.xlsx", SiteFixture.Xlsx(new[] { "Paper Title", "Author(s)" }, new[] { "On trees", "Cid" }));
            string list = site.NewBrowser().Get("DashBoard/Accepted_Paper/" + id).Text;
            // Authors given as "Ann,Bob" become one row per author, each paired with the title.
            Assert.Contains("<td>On graphs</td><td>Ann</td>", list);
            Assert.Contains("<td>On graphs</td><td>Bob</td>", list);
            Assert.Contains("<td>On trees</td><td>Cid</td>", list);
        }

        [Fact]
        public void The_organizer_invites_speakers_by_email_and_from_an_Excel_file()
        {
            string name = site.NewId("Speaker conference ");
            int id = site.Conference(name);
            string known = site.NewId("known") + "@example.org";
            string listed = site.NewId("listed") + "@example.org";
            site.SignUp(known);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/SUserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            // The confirmation runs the address straight into "Has been invited" with no space
            // between them, and the assertion matches that text.
            Assert.Contains(known + "Has been invited to your conference", organizer.Post("DashBoard/SUserList", "email", known).Text);
            // The file goes up with an empty email field, so only the spreadsheet's address is
            // invited. Its mail names the conference.
            organizer.Upload("DashBoard/SUserList", "list", "speakers.xlsx", SiteFixture.Xlsx(new[] { "Email" }, new[] { listed }), "email", "");
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + listed + ">") && m.Contains(name));

            string speakers = organizer.Get("DashBoard/InvitedSpeaker/" + id).Text;
            Assert.Contains(known, speakers);
            Assert.Contains(listed, speakers);
            // The listed address had no account before. It signs in with the mailed password and
            // finds the invitation.
            Assert.Contains("invited speaker", site.SignIn(listed, site.MailedPassword(listed)).Get("Home/myEvents").Text);
        }

        [Fact]
        public void The_organizer_invites_participants()
        {
            string name = site.NewId("Participant conference ");
            int id = site.Conference(name);
            string listed = site.NewId("guest") + "@example.org";
            string chosen = site.NewId("chosen") + "@example.org";
            site.SignUp(chosen);
            var organizer = site.NewBrowser();
            // The user list is read before the upload. The chosen user's id is then taken from
            // that user's Add_participant link in this list.
            string users = organizer.Get("DashBoard/UserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name)).Text;
            organizer.Upload("DashBoard/UserList", "list", "guests.xlsx", SiteFixture.Xlsx(new[] { "Email" }, new[] { listed }), "email", "");
            string user = System.Text.RegularExpressions.Regex.Match(users, "<td>" + chosen + "</td><td><a href=\"/DashBoard/Add_participant\\?id=(\\d+)").Groups[1].Value;
            // Adding a participant redirects back to the user list, with the conference name in n.
            Assert.StartsWith("/DashBoard/UserList/" + id + "?n=", organizer.Get("DashBoard/Add_participant?id=" + user + "&a=" + id).Location);
            string typed = site.NewId("typed") + "@example.org";
            // Typing an address is the third way to add a participant, and all three must show in
            // the participant list.
            organizer.Post("DashBoard/UserList", "email", typed);

            string participants = organizer.Get("DashBoard/ListofParticipant/" + id).Text;
            Assert.Contains(listed, participants);
            Assert.Contains(chosen, participants);
            Assert.Contains(typed, participants);
            Assert.Contains("participant", site.SignIn(chosen, "pw").Get("Home/myEvents").Text);
        }

        [Fact]
        public void The_organizer_adds_organizers()
        {
            string name = site.NewId("Organizer conference ");
            int id = site.Conference(name);
            string fresh = site.NewId("fresh") + "@example.org";
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/add_organizers/" + id);
            // The fresh address has no account. The page answers with an "Add as organizer" link
            // for this conference and a link back to the dashboard.
            string added = organizer.Post("DashBoard/add_organizers", "email", fresh).Text;
            Assert.Contains("con_id=" + id + "\">Add as organizer", added);
            Assert.Contains("DashBoard/DashBoard?conf_id=" + id + "\">Back to the dashboard", added);
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + fresh + ">") && m.Contains(name));

            string other = site.NewId("other") + "@example.org";
            site.SignUp(other);
            // The list is fetched again, since the other user signed up after the first load.
            string users = organizer.Get("DashBoard/add_organizers/" + id).Text;
            string user = System.Text.RegularExpressions.Regex.Match(users, "<td>" + other + "</td><td><a href=\"/DashBoard/add_organizer\\?u_id=(\\d+)").Groups[1].Value;
            // Adding by user id redirects back to the conference's organizer page.
            Assert.Equal("/DashBoard/add_organizers/" + id, organizer.Get("DashBoard/add_organizer?u_id=" + user + "&con_id=" + id).Location);

            string organizers = site.NewBrowser().Get("Home/Organizers/" + id).Text;
            Assert.Contains("Name " + other, organizers);
            Assert.Contains(name, site.SignIn(other, "pw").Get("Home/OraganizingEevents").Text);
            // The fresh address signs in with its mailed password and finds the conference among
            // those it organizes.
            Assert.Contains(name, site.SignIn(fresh, site.MailedPassword(fresh)).Get("Home/OraganizingEevents").Text);
        }

        [Fact]
        public void The_organizer_sends_an_invitation_mail()
        {
            string name = site.NewId("Mail conference ");
            int id = site.Conference(name);
            string to = site.NewId("invitee") + "@example.org";
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/AutoGen?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            // The mail goes to the To address. The assertion requires its text to carry the
            // invitation line with the conference name, spelled "inveited".
            Assert.Contains("The invitation has been sent", organizer.Post("DashBoard/AutoGen", "To", to, "Subject", "Hello", "Body", "Come").Text);
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + to + ">") && m.Contains("You have been inveited to the conference " + name));
        }

        [Fact]
        public void The_organizer_deletes_the_conference()
        {
            string name = site.NewId("Deleted conference ");
            int id = site.Conference(name);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_Sessions/" + id);
            organizer.Post("DashBoard/Add_Sessions", "title", "Gone", "dis", "R", "sdate", "1", "stime", "09:00", "etime", "10:00");
            // Deleting redirects to the organizer's list. The session added first must be gone
            // along with the conference.
            Assert.Equal("/Home/OraganizingEevents", organizer.Get("DashBoard/Delete_Conference/" + id).Location);
            Assert.DoesNotContain(name, site.NewBrowser().Get("Home/Index").Text);
            Assert.DoesNotContain("Gone", organizer.Get("DashBoard/Sessions/" + id).Text);
        }

        [Fact]
        public void Anyone_searches_conferences_and_users_and_views_a_profile()
        {
            string name = site.NewId("Searchable conference ");
            site.Conference(name);
            string email = site.NewId("findme") + "@example.org";
            site.SignUp(email);
            var visitor = site.NewBrowser();
            Assert.Contains(name, visitor.Get("Home/Search?name=" + System.Uri.EscapeDataString("Searchable")).Text);
            // The mixed-case query still finds the conference, so the search ignores letter case.
            Assert.Contains(name, visitor.Get("Home/Search?name=" + System.Uri.EscapeDataString("sEARCHABLE")).Text);
            Assert.DoesNotContain(name, visitor.Get("Home/Search?name=nothing-like-it").Text);
            string users = visitor.Get("Home/Search_User?name=" + System.Uri.EscapeDataString("Name " + email)).Text;
            // The profile link's parameter is named con_id but carries the user's id. It is taken
            // from the link whose text is the account name.
            string user = System.Text.RegularExpressions.Regex.Match(users, "UserProfile\\?con_id=(\\d+)\">Name " + email).Groups[1].Value;
            Assert.Contains("Email: " + email, visitor.Get("Home/UserProfile?con_id=" + user).Text);
        }

        [Fact]
        public void A_user_edits_the_profile()
        {
            string email = site.NewId("edit") + "@example.org";
            var user = site.SignUp(email);
            // The post sends the unchanged email along with the new fields, and redirects back to
            // the profile page.
            Assert.Equal("/Home/MyProfile", user.Post("Home/MyProfile", "name", "New name", "email", email, "research_area", "Databases", "country", "DE", "city", "Bonn", "bio", "Hi", "work", "Uni").Location);
            string page = user.Get("Home/MyProfile").Text;
            Assert.Contains("value=\"New name\"", page);
            Assert.Contains("value=\"Bonn\"", page);
            Assert.Contains("value=\"Databases\"", page);
        }

        [Fact]
        public void A_user_asks_for_the_password_link_and_changes_the_password()
        {
            string email = site.NewId("forgot") + "@example.org";
            site.SignUp(email);
            var user = site.NewBrowser();
            Assert.Contains("has been sent to " + email, user.Post("Home/ForgotPassword", "email", email).Text);
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + email + ">") && m.Contains("/Home/ChangePassword"));
            // The change takes the email, the old password pw and the new one, and the new
            // password then signs in.
            Assert.Contains("Your password has been changed", user.Post("Home/ChangePassword", "email", email, "password", "pw", "new_password", "pw2").Text);
            Assert.Equal("/", site.NewBrowser().Post("Home/SignIn", "email", email, "password", "pw2").Location);
        }

        [Fact]
        public void The_administrator_adds_an_administrator()
        {
            string email = site.NewId("admin") + "@example.org";
            // The new administrator's credentials sign in at once on the admin sign-in page.
            Assert.Contains("has been added", site.Admin().Post("Admin/AdminSignup", "email", email, "password", "secret").Text);
            Assert.Equal("/Admin/UnautheticatedEvents", site.NewBrowser().Post("Admin/Index", "email", email, "password", "secret").Location);
        }
    }
}
