/*
 * Implements ICollegeRepository with Entity Framework. Each add method opens its own
 * Database1Entities6 context, inserts one entity and saves at once, and the context is disposed
 * when the using block ends.
 */
namespace cms.Models
{
    public class CollegeRepository : ICollegeRepository
    {
        public bool isUserExsits(string name)
        {
            return true;
        }
        
        public void addStudent(Student s)
        {
            using (Database1Entities6 context = new Database1Entities6())
            {
                context.Students.Add(s);
                context.SaveChanges();
            }
        }
        
        public void addTeacher(Teacher t)
        {
            using (Database1Entities6 context = new Database1Entities6())
            {
                context.Teachers.Add(t);
                context.SaveChanges();
            }
        }
    }
}
