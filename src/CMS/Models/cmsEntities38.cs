/*
 * Entity Framework context that exposes one set per model. Each controller creates its own
 * instance as a field.
 */
using System.Data.Entity;
using System.Data.Entity.Infrastructure;

namespace cms.Models
{
    public class cmsEntities38 : DbContext
    {
        /// <summary>
        /// The name= form requires a connection string called cmsEntities38 in the configuration
        /// file.
        /// </summary>
        public cmsEntities38()
            : base("name=cmsEntities38")
        {
        }

        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // Login has no Id property, so its key is set to name, and two logins cannot share a
            // name.
            modelBuilder.Entity<Login>().HasKey(l => l.name);
        }

        public DbSet<Addsubjectteacher> Addsubjectteachers { get; set; }
        public DbSet<AddSubjectToStudent> AddSubjectToStudents { get; set; }
        public DbSet<Attendance> Attendances { get; set; }
        public DbSet<CompleteMark> CompleteMarks { get; set; }
        public DbSet<Login> Logins { get; set; }
        public DbSet<Mark> Marks { get; set; }
        public DbSet<Notice> Notices { get; set; }
        public DbSet<Student> Students { get; set; }
        public DbSet<Teacher> Teachers { get; set; }
    }
}
