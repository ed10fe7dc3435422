/*
 * Declares the course operations that CourseRepositry implements: lookups by id or title, listing,
 * add, delete, update, and the teachers linked to a course.
 */
using System.Collections.Generic;
using System.Web;

namespace CMS.Models
{
    public interface ICourseRepositry
    {
        Course GetCourse(int cid);
        void AddCourse(Course obj);
        List<Course> GetAllCourses();
        void DeleteCourse(int cid);
        void UpdateCourse(Course obj);
        List<Teacher> GetTeachers(int cid);
        List<Teacher> GetTeacherList(string courseTitle);
        Course GetCourseByTitle(string title);
    }
}
