/*
 * Entity Framework context for the course system, opened with the connection string named
 * CMSEntities. The one rule added beyond EF's conventions links Admin, Student and Teacher to
 * User. The virtual DbSets give one set per entity listed.
 */
namespace CMS.Models
{
    using System.Data.Entity;

    // The course system's database (App_Data/CMS.sql): one table per set, named as the set.
    public partial class CMSEntities : DbContext
    {
        public CMSEntities()
            : base("name=CMSEntities")
        {
        }

        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // UID does not follow the foreign-key naming EF looks for, so the link is spelled out
            // here. Each Admin, Student and Teacher requires one User, and a User may own many of
            // each.
            modelBuilder.Entity<Admin>().HasRequired(x => x.User).WithMany(x => x.Admins).HasForeignKey(x => x.UID);
            modelBuilder.Entity<Student>().HasRequired(x => x.User).WithMany(x => x.Students).HasForeignKey(x => x.UID);
            modelBuilder.Entity<Teacher>().HasRequired(x => x.User).WithMany(x => x.Teachers).HasForeignKey(x => x.UID);
        }

        public virtual DbSet<AddSubject> AddSubjects { get; set; }
        public virtual DbSet<Admin> Admins { get; set; }
        public virtual DbSet<Announcement> Announcements { get; set; }
        public virtual DbSet<Attendance> Attendances { get; set; }
        public virtual DbSet<Course> Courses { get; set; }
        public virtual DbSet<DropSubject> DropSubjects { get; set; }
        public virtual DbSet<File> Files { get; set; }
        public virtual DbSet<Mark> Marks { get; set; }
        public virtual DbSet<Sessional> Sessionals { get; set; }
        public virtual DbSet<Student> Students { get; set; }
        public virtual DbSet<Take> Takes { get; set; }
        public virtual DbSet<Teacher> Teachers { get; set; }
        public virtual DbSet<Teach> Teaches { get; set; }
        public virtual DbSet<User> Users { get; set; }
    }
}
