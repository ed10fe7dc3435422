/*
 * Reads and writes Course rows through one CMSEntities context held for the repository's lifetime,
 * and finds a course's teachers by walking its Teach link rows. Add, delete and update each call
 * SaveChanges at once. Lookups by id or title use First, so a missing row throws
 * InvalidOperationException. GetTeacherList is the exception: it returns null on any failure.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class CourseRepositry : ICourseRepositry
    {
        /// <summary>
        /// Each repository instance owns its own context, so entities it returns are tracked only
        /// by this context.
        /// </summary>
        private CMSEntities db = new CMSEntities();

        public Course GetCourse(int cid)
        {
            // First throws InvalidOperationException when no course has this id; it does not
            // return null.
            return db.Courses.First(x => x.Id == cid);
        }

        public void AddCourse(Course obj)
        {
            db.Courses.Add(obj);
            db.SaveChanges();
        }

        public List<Course> GetAllCourses()
        {
            return db.Courses.ToList();
        }

        public void DeleteCourse(int cid)
        {
            // The course is loaded first because Remove needs a tracked entity; an unknown id
            // throws before anything is removed.
            db.Courses.Remove(db.Courses.First(x=>x.Id==cid));
            db.SaveChanges();
        }

        public void UpdateCourse(Course obj)
        {
            // Marking the whole entity Modified attaches it if it is untracked and makes
            // SaveChanges write every column, so obj must carry all current values, not only the
            // changed ones.
            db.Entry(obj).State = System.Data.EntityState.Modified;
            db.SaveChanges();
        }

        public List<Teacher> GetTeachers(int cid)
        {
            var list = new List<Teacher>();
            // Teach rows link courses to teachers, and each row adds its Teacher. A teacher linked
            // twice appears twice, and a course with no links gives an empty list.
            var items = db.Teaches.Where(x => x.CourseId == cid).ToList();
            foreach (var item in items)
            {
                list.Add(item.Teacher);
            }
            
            return list;
        }

        public List<Teacher> GetTeacherList(string courseTitle)
        {
            try
            {
                // An unknown title makes First throw, and the catch below turns that into a null
                // result, so callers get null here rather than an empty list.
                var course = db.Courses.First(x => x.Title.Equals(courseTitle));                
                var list = new List<Teacher>();
                var items = db.Teaches.Where(x => x.CourseId == course.Id).ToList();
                foreach (var item in items)
                {
                    list.Add(item.Teacher);
                }
                return list;
            }
            catch(Exception ex)
            {
                return null;
            }
        }


        public Course GetCourseByTitle(string title)
        {
            // Throws InvalidOperationException when no course has this title.
            return db.Courses.First(x => x.Title.Equals(title));
        }
    }
}
