/*
 * Data-access contract that NinjectWebCommon binds to CollegeRepository for injection.
 */
namespace cms.Models
{
    public interface ICollegeRepository
    {
        bool isUserExsits(string name);
        void addStudent(Student s);
        void addTeacher(Teacher t);
    }
}
