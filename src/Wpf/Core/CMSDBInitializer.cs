using System;
using System.Data.Entity;
using System.Data.SQLite;
using System.IO;
using System.Linq;
using System.Reflection;

namespace CMS.Core
{
    /// <summary>
    /// Named in App.config as CMSDBEntities' database initializer: on the first use of the context
    /// an empty (or new) database file gets the tables and first rows of CMSDB.sql, shipped in this
    /// assembly, with the user starting the program as its first user. In one transaction, so a
    /// failed start leaves no half-made database.
    /// </summary>
    public class CMSDBInitializer : IDatabaseInitializer<CMSDBEntities>
    {
        public void InitializeDatabase(CMSDBEntities context)
        {
            if (context.Database.SqlQuery<long>("select count(*) from sqlite_master").Single() > 0)
                return;
            using (Stream stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("CMS.CMSDB.sql"))
            using (StreamReader reader = new StreamReader(stream))
                context.Database.ExecuteSqlCommand(TransactionalBehavior.EnsureTransaction, reader.ReadToEnd(),
                    new SQLiteParameter("@UserName", Environment.UserName));
        }
    }
}
