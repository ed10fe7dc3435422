// Test helper: a copy of web app C's site with a fresh database from App_Data/CMS.sql, served by stubs/WebHost on a free loopback port.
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
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }
}
