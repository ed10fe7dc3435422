// Test helper: a copy of web app B's site with a fresh database from App_Data/Database1.sql, served by stubs/WebHost on a free loopback port.
using WebShared;
using Xunit;

namespace WebB.Tests
{
    public class SiteFixture : WebSite
    {
        public SiteFixture() : base("WebB", "Database1", "home/Index", false, "Files")
        {
        }
    }

    [CollectionDefinition("site")]
    public class SiteCollection : ICollectionFixture<SiteFixture>
    {
    }
}
