/*
 * Reads and writes courses through one CMSEntities context held by each repository instance.
 * Lookups by id return null or an empty list when nothing matches, because their errors are
 * caught. GetCourseByTitle, by contrast, lets a missing title throw. Teacher lists are built by
 * going from the course's Teach rows to their Teacher.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data.Entity;
using System.Data;

namespace CMS.Models
{
    public class CourseRepositry: ICourseRepositry
    {
        CMSEntities db = new CMSEntities();

        public Course GetCourse(int cid)
        {
            try
            {
                // First throws when no course has this id, and the catch turns that into a null
                // result.
                return db.Courses.Where(x => x.Id == cid).First();
            }
            catch (Exception ex)
            {
                return null;
            }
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
            try
            {
                Course obj = db.Courses.Where(x => x.Id == cid).First();
                db.Courses.Remove(obj);
                db.SaveChanges();
                return;
            }
            catch(Exception e)
            {
                // A missing id makes First throw, and the delete is then skipped without any
                // error.
                return;
            }
        }

        public void UpdateCourse(Course obj)
        {
            // Marking the whole entity as Modified saves every column from the passed object, so
            // it needs a valid Id.
            db.Entry(obj).State = EntityState.Modified;
            db.SaveChanges();            
        }

        public List<Teacher> GetTeachers(int cid)
        {
            List<Teacher> teachers = new List<Teacher>();
            try
            {
                List<Teach> l = db.Teaches.Where(x => x.CourseId == cid).ToList();
                foreach (Teach t in l)
                {
                    teachers.Add(t.Teacher);
                }
            }
            catch(Exception e)
            {

            }
            return teachers;
        }

        public List<Teacher> GetTeacherList(string courseTitle)
        {
            List<Teacher> teachers = new List<Teacher>();
            List<Teach> l;
            try
            {
                // The title match uses Equals; if no course has this title, First throws and the
                // empty list is returned.
                Course tempCourse = db.Courses.Where(x => x.Title.Equals(courseTitle)).First();
                l = db.Teaches.Where(x => x.CourseId == tempCourse.Id).ToList();
                foreach (Teach t in l)
                {
                    teachers.Add(t.Teacher);
                }
            }
            catch(Exception e)
            {

            }
            return teachers;
        }
        public Course GetCourseByTitle(string title)
        {
            return db.Courses.Where(x => x.Title.Equals(title)).First();
        }
    }
}
