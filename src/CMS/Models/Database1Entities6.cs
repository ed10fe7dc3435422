/*
 * Entity Framework context over the connection string named Database1Entities6 in configuration,
 * exposing one set per table.
 */
using System.Data.Entity;
using System.Data.Entity.Infrastructure;

namespace cms.Models
{
    public partial class Database1Entities6 : DbContext
    {
        public Database1Entities6()
            : base("name=Database1Entities6")
        {
        }

        protected override void OnModelCreating(DbModelBuilder modelBuilder)
        {
            // Keys are declared here because these key properties do not follow the Id naming
            // convention. Teacher is keyed by name, so two teachers cannot share one.
            modelBuilder.Entity<quize>().HasKey(q => q.quizId);
            modelBuilder.Entity<Student>().HasKey(s => s.roll_no);
            modelBuilder.Entity<Teacher>().HasKey(t => t.name);
        }

        public virtual DbSet<attendance> attendances { get; set; }
        public virtual DbSet<quize> quizes { get; set; }
        public virtual DbSet<Student> Students { get; set; }
        public virtual DbSet<Teacher> Teachers { get; set; }
    }
}
