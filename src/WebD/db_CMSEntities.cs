/*
 * Every write goes through Procedure, which hands SQL with {n} placeholders to
 * Database.ExecuteSqlCommand; EF sends each value as a command parameter and returns the
 * provider's affected-row count. Reads go through the DbSets that OnModelCreating maps to tables
 * and views with explicit keys. Session times make a round trip: the write methods turn TimeSpans
 * into text with Time, and each tblsession that a query loads triggers ReadTimes, which reads that
 * text back.
 */
using System;
using System.Data.Common;
using System.Data.Entity;
using System.Data.Entity.Core;
using System.Data.Entity.Core.Objects;
using System.Data.Entity.Infrastructure;
using System.Linq;

namespace CMS
{
    // The conference database (App_Data/db_CMS.sql): its tables and views, and its stored procedures as methods
    // running parameterized SQL (SQLite has no procedures).
    public class db_CMSEntities : DbContext
    {
        /// <summary>
        /// The handler is attached on every new context, so tblsession rows loaded through any
        /// query or set get their times filled.
        /// </summary>
        public db_CMSEntities()
            : base("name=db_CMSEntities")
        {
            ((IObjectContextAdapter)this).ObjectContext.ObjectMaterialized += ReadTimes;
        }

        // SQLite's EF provider has no store type for TimeSpan: a session's times are kept as text "hh:mm:ss" and read here.
        private void ReadTimes(object sender, ObjectMaterializedEventArgs e)
        {
            // Every materialized entity passes through here; all but tblsession rows return at
            // once.
            tblsession session = e.Entity as tblsession;
            if (session == null) return;
            // Both columns come back in one string joined by a space, so "09:00:00 10:30:00"
            // splits into times[0] "09:00:00" and times[1] "10:30:00", which parse to 9h and
            // 10h30m. This costs one extra query per loaded session, and Single throws if the row
            // is gone.
            string[] times = Database.SqlQuery<string>("SELECT Stime || ' ' || Etime FROM tblsession WHERE id = {0}", session.id).Single().Split(' ');
            session.Stime = TimeSpan.Parse(times[0]);
            session.Etime = TimeSpan.Parse(times[1]);
        }

        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // Each entity is mapped to a table by name. The Ignore calls drop the navigation
            // properties, so EF infers no relationships and adds no foreign-key columns of its
            // own.
            modelBuilder.Entity<tblConference>().ToTable("tblConference").HasKey(x => x.id)
                .Ignore(x => x.organizingBodies).Ignore(x => x.submissions).Ignore(x => x.attendings).Ignore(x => x.tblsessions);
            modelBuilder.Entity<tbluser>().ToTable("tbluser").HasKey(x => x.id)
                .Ignore(x => x.organizingBodies).Ignore(x => x.achievements).Ignore(x => x.attendings)
                .Ignore(x => x.susers).Ignore(x => x.tblconversations).Ignore(x => x.tblconversations1);
            modelBuilder.Entity<tbladmin>().ToTable("tbladmin").HasKey(x => x.id);
            modelBuilder.Entity<submission>().ToTable("submission").HasKey(x => x.id).Ignore(x => x.tblConference).Ignore(x => x.suser);
            // Stime and Etime are ignored so EF never reads or writes them; ReadTimes and Time
            // handle them instead.
            modelBuilder.Entity<tblsession>().ToTable("tblsession").HasKey(x => x.id).Ignore(x => x.tblConference)
                .Ignore(x => x.Stime).Ignore(x => x.Etime);
            // With composite keys, rows are told apart only by the listed columns, so two loaded
            // rows with equal key values become one tracked entity in a context.
            modelBuilder.Entity<suser1>().ToTable("suser1").HasKey(x => new { x.id, x.submission, x.dezig });
            modelBuilder.Entity<organizing_body>().ToTable("organizing_body").HasKey(x => new { x.user_id, x.conference });
            modelBuilder.Entity<participants_list>().ToTable("participants_list").HasKey(x => new { x.user_id, x.name });
            // Views get keys as well, because EF requires a key on every entity type.
            modelBuilder.Entity<vw_accepted_papers>().ToTable("vw_accepted_papers").HasKey(x => new { x.conference, x.title, x.name });
            modelBuilder.Entity<vw_myOrganizingEvent>().ToTable("vw_myOrganizingEvent").HasKey(x => new { x.ouser, x.conference });
            modelBuilder.Entity<vw_myevents>().ToTable("vw_myevents").HasKey(x => new { x.userid, x.conferenceid });
            modelBuilder.Entity<vw_particapants>().ToTable("vw_particapants").HasKey(x => new { x.user_id, x.conference_id });
        }

        public DbSet<tblConference> tblConferences { get; set; }
        public DbSet<tbluser> tblusers { get; set; }
        public DbSet<tbladmin> tbladmins { get; set; }
        public DbSet<submission> submissions { get; set; }
        public DbSet<suser1> susers1 { get; set; }
        public DbSet<tblsession> tblsessions { get; set; }
        public DbSet<organizing_body> organizing_body { get; set; }
        public DbSet<participants_list> participants_list { get; set; }
        public DbSet<vw_accepted_papers> vw_accepted_papers { get; set; }
        public DbSet<vw_myOrganizingEvent> vw_myOrganizingEvent { get; set; }
        public DbSet<vw_myevents> vw_myevents { get; set; }
        public DbSet<vw_particapants> vw_particapants { get; set; }

        // Runs one procedure's SQL; a failing command is reported as a function import reports it.
        private int Procedure(string sql, params object[] parameters)
        {
            try
            {
                // Placeholders are filled from parameters by position, so the argument order has
                // to match the {n} numbers.
                return Database.ExecuteSqlCommand(sql, parameters);
            }
            catch (DbException e)
            {
                // Only DbException is wrapped; other exception types pass through unchanged.
                throw new EntityCommandExecutionException("An error occurred while executing the command definition. See the inner exception for details.", e);
            }
        }

        private static string Time(TimeSpan t)
        {
            // Writes two-digit hours with no day part, so 9h30m becomes "09:30:00" and 1 day 2
            // hours becomes "02:00:00".
            return t.ToString(@"hh\:mm\:ss");
        }

        public virtual int AUTHENTICATE_EVENT(int con_id)
        {
            // Sets the flag that HomeController's Index and Search filter on, so the conference
            // starts to appear in public listings.
            return Procedure("UPDATE tblConference SET authenticated = 1 WHERE id = {0}", con_id);
        }

        public virtual int store_admin(string email, string password)
        {
            return Procedure("INSERT INTO tbladmin (email, password) VALUES ({0}, {1})", email, password);
        }

        public virtual int store_user(string name, string email, string research_area, string country, string city, string biography, string workplace, string password)
        {
            // Columns and placeholders line up by position, from {0} name to {7} password. The new
            // row's id is not returned.
            return Procedure("INSERT INTO tbluser (name, email, research_area, country, city, biography, workplace, password) VALUES ({0}, {1}, {2}, {3}, {4}, {5}, {6}, {7})",
                name, email, research_area, country, city, biography, workplace, password);
        }

        public virtual int update_user(int id, string name, string email, string research_area, string country, string city, string biography, string workplace)
        {
            // {0} is the id and is used only in WHERE, and the password is not among the updated
            // columns; an unknown id updates nothing and returns 0.
            return Procedure("UPDATE tbluser SET name = {1}, email = {2}, research_area = {3}, country = {4}, city = {5}, biography = {6}, workplace = {7} WHERE id = {0}",
                id, name, email, research_area, country, city, biography, workplace);
        }

        public virtual int store_conference(string name, DateTime Sdate, DateTime Edate, string country, string city, string venue, string submission_link, string agenda, bool authenticated, string discipline, string website)
        {
            return Procedure("INSERT INTO tblConference (name, Sdate, Edate, country, city, venue, submission_link, agenda, authenticated, discipline, website) VALUES ({0}, {1}, {2}, {3}, {4}, {5}, {6}, {7}, {8}, {9}, {10})",
                name, Sdate, Edate, country, city, venue, submission_link, agenda, authenticated, discipline, website);
        }

        public virtual int update_conference(int id, string name, DateTime Sdate, DateTime Edate, string country, string city, string venue, string submission_link, string agenda, string discipline, string website)
        {
            // Rewrites every column but authenticated, which keeps its value.
            return Procedure("UPDATE tblConference SET name = {1}, Sdate = {2}, Edate = {3}, country = {4}, city = {5}, venue = {6}, submission_link = {7}, agenda = {8}, discipline = {9}, website = {10} WHERE id = {0}",
                id, name, Sdate, Edate, country, city, venue, submission_link, agenda, discipline, website);
        }

        /// <summary>
        /// This and the next four updates each change one or two columns of one conference and
        /// return 0 when the id has no row.
        /// </summary>
        public virtual int update_name(int id, string name)
        {
            return Procedure("UPDATE tblConference SET name = {1} WHERE id = {0}", id, name);
        }

        public virtual int update_venue(int id, string venue)
        {
            return Procedure("UPDATE tblConference SET venue = {1} WHERE id = {0}", id, venue);
        }

        public virtual int update_agenda(int id, string agenda)
        {
            return Procedure("UPDATE tblConference SET agenda = {1} WHERE id = {0}", id, agenda);
        }

        public virtual int update_link(int id, string submission_link)
        {
            return Procedure("UPDATE tblConference SET submission_link = {1} WHERE id = {0}", id, submission_link);
        }

        public virtual int update_date(int id, DateTime Sdate, DateTime Edate)
        {
            return Procedure("UPDATE tblConference SET Sdate = {1}, Edate = {2} WHERE id = {0}", id, Sdate, Edate);
        }

        public virtual int delete_conf(int id)
        {
            // Several statements run in one command, children first: submission users,
            // submissions, sessions, attendance and organizers, then the conference row. The same
            // {0} is reused in every statement.
            return Procedure("DELETE FROM suser WHERE submission IN (SELECT id FROM submission WHERE conference = {0}); "
                + "DELETE FROM submission WHERE conference = {0}; DELETE FROM tblsession WHERE conference = {0}; "
                + "DELETE FROM attending WHERE conference = {0}; DELETE FROM organizingBody WHERE conference = {0}; "
                + "DELETE FROM tblConference WHERE id = {0}", id);
        }

        public virtual int store_organizer(int user, int conference)
        {
            return Procedure("INSERT INTO organizingBody (Ouser, conference) VALUES ({0}, {1})", user, conference);
        }

        // attending_as: 1 = invited speaker, 2 = participant.
        public virtual int add_speaker(int user, int conference)
        {
            return Procedure("INSERT INTO attending (Auser, conference, attending_as) VALUES ({0}, {1}, 1)", user, conference);
        }

        public virtual int add_participant(int user, int conference)
        {
            return Procedure("INSERT INTO attending (Auser, conference, attending_as) VALUES ({0}, {1}, 2)", user, conference);
        }

        // submission.subtype: 1 tutorial, 2 workshop, 3 PhD symposium, 4 extra event, 5 accepted paper.
        private int add_submission(string title, string discription, int conference, int subtype)
        {
            return Procedure("INSERT INTO submission (title, discription, conference, subtype) VALUES ({0}, {1}, {2}, {3})", title, discription, conference, subtype);
        }

        /// <summary>
        /// The public add_ methods differ only in the subtype code they pass.
        /// </summary>
        public virtual int add_tutorials(string title, string discription, int conference)
        {
            return add_submission(title, discription, conference, 1);
        }

        public virtual int add_workshops(string title, string discription, int conference)
        {
            return add_submission(title, discription, conference, 2);
        }

        public virtual int symposium(string title, string discription, int conference)
        {
            return add_submission(title, discription, conference, 3);
        }

        public virtual int extra_event(string title, string discription, int conference)
        {
            return add_submission(title, discription, conference, 4);
        }

        public virtual int add_AcceptedPapers(string title, string author, int conference)
        {
            // The author string is stored in the discription column.
            return add_submission(title, author, conference, 5);
        }

        private int update_submission(int id, string title, string discription, int subtype)
        {
            // Putting subtype in WHERE means an id of another kind matches nothing; for example,
            // update_symposium on a tutorial's id changes no row and returns 0.
            return Procedure("UPDATE submission SET title = {1}, discription = {2} WHERE id = {0} AND subtype = {3}", id, title, discription, subtype);
        }

        public virtual int update_tutorials(int id, string title, string discription)
        {
            return update_submission(id, title, discription, 1);
        }

        public virtual int update_workshop(int id, string title, string discription)
        {
            return update_submission(id, title, discription, 2);
        }

        public virtual int update_symposium(int id, string title, string discription)
        {
            return update_submission(id, title, discription, 3);
        }

        public virtual int update_extraEvent(int id, string title, string discription)
        {
            return update_submission(id, title, discription, 4);
        }

        /// <summary>
        /// Each suser row ties a user (column suser1) to a submission under a role name. add_author
        /// instead stores NULL for the user and puts the author's name in that name column.
        /// </summary>
        public virtual int add_wt_speaker(int user, int submission)
        {
            return Procedure("INSERT INTO suser (suser1, submission, name) VALUES ({0}, {1}, 'speaker')", user, submission);
        }

        public virtual int add_wt_oragnizer(int user, int submission)
        {
            return Procedure("INSERT INTO suser (suser1, submission, name) VALUES ({0}, {1}, 'organizer')", user, submission);
        }

        public virtual int add_author(int paper, string name)
        {
            return Procedure("INSERT INTO suser (suser1, submission, name) VALUES (NULL, {0}, {1})", paper, name);
        }

        public virtual int delete_suser(int user, int submission)
        {
            // Removes every role the user has on the submission, speaker and organizer alike.
            return Procedure("DELETE FROM suser WHERE suser1 = {0} AND submission = {1}", user, submission);
        }

        public virtual int delete_suers(int submission)
        {
            // Removes all user and author rows of one submission; del_Tutorials runs this before
            // deleting the submission itself.
            return Procedure("DELETE FROM suser WHERE submission = {0}", submission);
        }

        private int delete_submission(int id, int subtype)
        {
            // Carries the same subtype guard as update_submission.
            return Procedure("DELETE FROM submission WHERE id = {0} AND subtype = {1}", id, subtype);
        }

        public virtual int delete_tutorials(int id)
        {
            return delete_submission(id, 1);
        }

        public virtual int delete_workshop(int id)
        {
            return delete_submission(id, 2);
        }

        public virtual int delete_symposium(int id)
        {
            return delete_submission(id, 3);
        }

        public virtual int delete_extraEvent(int id)
        {
            return delete_submission(id, 4);
        }

        public virtual int add_sessions(int day, TimeSpan start, TimeSpan end, string title, string venue, int conference)
        {
            // Times are stored as text through Time, the form ReadTimes parses; conference is
            // bound to {0} even though it is this method's last argument.
            return Procedure("INSERT INTO tblsession (conference, Sday, Stime, Etime, title, venue) VALUES ({0}, {1}, {2}, {3}, {4}, {5})",
                conference, day, Time(start), Time(end), title, venue);
        }

        public virtual int update_sessions(int id, string title, int day, TimeSpan start, TimeSpan end, string venue)
        {
            return Procedure("UPDATE tblsession SET title = {1}, Sday = {2}, Stime = {3}, Etime = {4}, venue = {5} WHERE id = {0}",
                id, title, day, Time(start), Time(end), venue);
        }

        public virtual int delete_session(int id)
        {
            // Deletes by id only and touches no other table, unlike delete_conf.
            return Procedure("DELETE FROM tblsession WHERE id = {0}", id);
        }
    }
}
