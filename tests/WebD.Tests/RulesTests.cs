/*
 * Drives a running copy of the site over HTTP with separate browsers, each holding its own
 * cookies, and checks sign-in redirects, sign-up refusals, administrator approval, speaker
 * invitations, output encoding and list uploads. Every test in the "site" collection shares one
 * database and one mail catcher for the whole run. So each test makes its own users and
 * conferences under NewId names and never assumes an empty table. Results are read from redirect
 * targets, page text, the administrator's pending list and the caught mail. A change in a page's
 * wording or link shape therefore breaks these checks even when the behaviour stays the same.
 */
using System.Net;
using Xunit;

namespace WebD.Tests
{
    // The rules and error paths that web app D's jobs rest on.
    [Collection("site")]
    public class RulesTests
    {
        /// <summary>
        /// The one fixture shared by the whole collection, so records made by earlier tests are
        /// still in its database.
        /// </summary>
        private readonly SiteFixture site;

        /// <summary>
        /// xUnit passes in the single instance built for SiteCollection; tests do not get a fresh
        /// site each.
        /// </summary>
        public RulesTests(SiteFixture site)
        {
            this.site = site;
        }

        [Fact]
        public void A_user_s_own_pages_send_a_visitor_to_sign_in()
        {
            // A new browser has no session cookie, so it acts as a signed-out visitor; because
            // Browser does not follow redirects, Location holds the redirect target.
            var visitor = site.NewBrowser();
            Assert.Equal("/Home/SignIn", visitor.Get("Home/myEvents").Location);
            Assert.Equal("/Home/SignIn", visitor.Get("Home/MyProfile").Location);
            Assert.Equal("/Home/SignIn", visitor.Get("Home/OraganizingEevents").Location);
        }

        [Fact]
        public void Sign_up_is_refused_for_a_password_typed_differently_or_an_email_already_signed_up()
        {
            // A per-run email, so the "already signed up" answer below can only come from the
            // sign-up on the following lines.
            string email = site.NewId("twice") + "@example.org";
            var visitor = site.NewBrowser();
            // The two password fields differ ("a" and "b"), so this attempt must be refused before
            // any account exists.
            Assert.Contains("Provide an email and the same password twice", visitor.Post("Home/SignUp", "name", "N", "email", email, "password", "a", "confirm_password", "b").Text);
            site.SignUp(email);
            // The passwords now match, so the only reason left for refusal is the account made by
            // site.SignUp.
            Assert.Contains("This email is already signed up", visitor.Post("Home/SignUp", "name", "N", "email", email, "password", "a", "confirm_password", "a").Text);
            // Signing in with "pw", the password SiteFixture.SignUp uses, still redirects to the
            // root, so the refused attempts did not replace the first account.
            Assert.Equal("/", site.NewBrowser().Post("Home/SignIn", "email", email, "password", "pw").Location);
        }

        [Fact]
        public void The_administrator_s_sign_in_refuses_a_wrong_password()
        {
            var page = site.NewBrowser().Post("Admin/Index", "email", "admin@cms.example", "password", "wrong");
            // A wrong password is expected to re-render the sign-in page with status 200 rather
            // than redirect.
            Assert.Equal(HttpStatusCode.OK, page.Status);
            Assert.Contains("The user name or password provided is incorrect.", page.Text);
        }

        [Fact]
        public void A_visitor_who_is_not_the_administrator_can_not_approve_a_conference()
        {
            string name = site.NewId("Unapproved conference ");
            // A signed-up user posts a conference, which should wait in the administrator's
            // pending list.
            site.SignUp(site.NewId("unapproved") + "@example.org").Post("DashBoard/organize", "name", name, "web", "w", "startdate", "2027-01-01", "enddate", "2027-01-02",
                "country", "PK", "city", "C", "agenda", "A", "submission_link", "L", "venue", "V", "dis", "D");
            var visitor = site.NewBrowser();
            // The visitor must not see the pending list, which Pending reads through an
            // administrator session.
            Assert.DoesNotContain(name, visitor.Get("Admin/UnautheticatedEvents").Text);
            visitor.Get("Admin/authenticate?con_id=" + site.Pending(name));
            // If the visitor's call had approved the conference, it would now be listed on the
            // home page.
            Assert.DoesNotContain(name, site.NewBrowser().Get("Home/Index").Text);
        }

        [Fact]
        public void A_conference_is_searched_and_listed_only_once_approved()
        {
            string name = site.NewId("Pending conference ");
            site.SignUp(site.NewId("pending") + "@example.org").Post("DashBoard/organize", "name", name, "web", "w", "startdate", "2027-01-01", "enddate", "2027-01-02",
                "country", "PK", "city", "C", "agenda", "A", "submission_link", "L", "venue", "V", "dis", "D");
            // Pending returns 0 when no row matches, so a non-zero id shows the conference is
            // waiting for approval.
            Assert.NotEqual(0, site.Pending(name));
            // "Pending" matches the start of the NewId name, so the search would find it if
            // unapproved conferences were searchable.
            Assert.DoesNotContain(name, site.NewBrowser().Get("Home/Search?name=Pending").Text);
            // Pending is evaluated before the approval request is sent, while the conference is
            // still in the pending list.
            site.Admin().Get("Admin/authenticate?con_id=" + site.Pending(name));
            Assert.Contains(name, site.NewBrowser().Get("Home/Search?name=Pending").Text);
        }

        [Fact]
        public void A_conference_with_dates_that_are_not_dates_is_refused()
        {
            var organizer = site.SignUp(site.NewId("baddate") + "@example.org");
            // "soon" and "later" cannot be parsed as dates, so the form must come back with the
            // validation message.
            Assert.Contains("Provide the valid inputs", organizer.Post("DashBoard/organize", "name", "No dates", "web", "w", "startdate", "soon", "enddate", "later",
                "country", "PK", "city", "C", "agenda", "A", "submission_link", "L", "venue", "V", "dis", "D").Text);
            // A fixed name is enough because Pending's pattern needs the whole table cell to equal
            // it.
            Assert.Equal(0, site.Pending("No dates"));
        }

        [Fact]
        public void A_speaker_invited_twice_is_told_apart_and_an_unknown_email_gets_a_mail()
        {
            string name = site.NewId("Twice conference ");
            // Conference returns the id of a conference that is already approved.
            int id = site.Conference(name);
            string known = site.NewId("twiceknown") + "@example.org";
            string unknown = site.NewId("stranger") + "@example.org";
            site.SignUp(known);
            var organizer = site.NewBrowser();
            // The posts that follow carry no conference id, so this GET with id and n must come
            // first on the same browser.
            organizer.Get("DashBoard/SUserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            // The first invitation of a signed-up user; only the repeat below is checked.
            organizer.Post("DashBoard/SUserList", "email", known);
            Assert.Contains("User already invited to your conferennce", organizer.Post("DashBoard/SUserList", "email", known).Text);
            // The unknown address has no account, so the page is expected to report a mailed
            // invitation instead.
            Assert.Contains("Invitation email has been sent to " + unknown, organizer.Post("DashBoard/SUserList", "email", unknown).Text);
            // SmtpCatcher stores the RCPT lines, so "<address>" matches the envelope recipient,
            // and the conference name must appear in the mail body.
            Assert.Contains(site.Mail.Messages, m => m.Contains("<" + unknown + ">") && m.Contains(name));
            Assert.Contains(unknown, organizer.Get("DashBoard/InvitedSpeaker/" + id).Text);
        }

        [Fact]
        public void A_paper_title_and_an_invited_email_are_shown_as_typed()
        {
            string name = site.NewId("Typed conference ");
            int id = site.Conference(name);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/Add_AcceptedPapers/" + id);
            // The "<" typed in the title must come back as "&lt;", which shows the title was
            // HTML-encoded on the way out.
            Assert.Contains("key=title n&lt;m", organizer.Post("DashBoard/Add_AcceptedPapers", "title", "n<m", "authors", "Ann").Text);
            // A display name with angle brackets, so the echoed email tests encoding as well.
            string email = "Ann <" + site.NewId("typed") + "@example.org>";
            organizer.Get("DashBoard/SUserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            Assert.Contains("Invitation email has been sent to Ann &lt;", organizer.Post("DashBoard/SUserList", "email", email).Text);
        }

        [Fact]
        public void An_invitation_list_that_is_not_an_Excel_file_is_refused()
        {
            string name = site.NewId("Csv conference ");
            int id = site.Conference(name);
            var organizer = site.NewBrowser();
            organizer.Get("DashBoard/UserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            // A .csv name with plain ASCII rows and an empty "email" field is expected to be
            // refused by file type alone.
            Assert.Contains("Excel file needed", organizer.Upload("DashBoard/UserList", "list", "guests.csv", System.Text.Encoding.ASCII.GetBytes("Email\nx@example.org\n"), "email", "").Text);
            // The participant list must not gain the address that the refused file contained.
            Assert.DoesNotContain("x@example.org", organizer.Get("DashBoard/ListofParticipant/" + id).Text);
        }

        [Fact]
        public void An_Excel_list_without_the_expected_column_is_refused()
        {
            string name = site.NewId("Column conference ");
            int id = site.Conference(name);
            var organizer = site.NewBrowser();
            // One header row with "Mail" in place of the expected column, then one data row.
            byte[] list = SiteFixture.Xlsx(new[] { "Mail" }, new[] { "y@example.org" });
            organizer.Get("DashBoard/UserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            Assert.Contains("No emails found", organizer.Upload("DashBoard/UserList", "list", "guests.xlsx", list, "email", "").Text);
            organizer.Get("DashBoard/SUserList?id=" + id + "&n=" + System.Uri.EscapeDataString(name));
            Assert.Contains("No emails found", organizer.Upload("DashBoard/SUserList", "list", "speakers.xlsx", list, "email", "").Text);
            organizer.Get("DashBoard/AcceptedPapers/" + id);
            // The papers upload uses the "file" field; its sheet has a title column and no authors
            // column.
            Assert.Contains("No authors found", organizer.Upload("DashBoard/AcceptedPapers", "file", "papers.xlsx", SiteFixture.Xlsx(new[] { "Paper Title" }, new[] { "On lists" })).Text);
            Assert.DoesNotContain("y@example.org", organizer.Get("DashBoard/ListofParticipant/" + id).Text);
            // Neither the refused participant row nor the refused paper may have been stored.
            Assert.DoesNotContain("On lists", organizer.Get("DashBoard/Accepted_Paper/" + id).Text);
        }
    }
}
