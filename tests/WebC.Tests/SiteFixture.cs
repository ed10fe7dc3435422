// Test helper: a copy of web app C's site with a fresh database from App_Data/CMS.sql, served by stubs/WebHost on a free loopback port.
using System.IO;
using WebShared;
using Xunit;

namespace WebC.Tests
{
    public class SiteFixture : WebSite
    {
        public SiteFixture() : base("WebC", "CMS", "Home/Index", false)
        {
        }

        // A browser logged in through the login page (seeded users: teacher, teacher2, student, student2; password = user name).
        public Browser LogIn(string userName, string password)
        {
            var browser = NewBrowser();
            browser.Post("Home/Index", "userName", userName, "password", password);
            return browser;
        }

        // Runs SQL on the site's database, for a change no page of this site makes (such as the admin's enrolling of a student).
        public void Execute(string sql)
        {
            Run("/usr/bin/python3", "-c \"import sqlite3, sys; db = sqlite3.connect(sys.argv[1]); db.executescript(sys.argv[2]); db.close()\" \""
                + Path.Combine(Site, "App_Data", "CMS.db") + "\" \"" + sql + "\"");
        }
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }
}
