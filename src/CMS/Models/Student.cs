/*
 * Holds a student's details, credit hours and CGPA. Each student is linked to one User and to
 * collections of Attendance, Mark, Take, AddSubject and DropSubject rows.
 */
namespace CMS.Models
{
    using System;
    using System.Collections.Generic;
    
    public partial class Student
    {
        /// <summary>
        /// Each navigation collection starts as an empty HashSet, so related rows can be added to a
        /// new Student without null checks. The single User reference is left null.
        /// </summary>
        public Student()
        {
            this.Attendances = new HashSet<Attendance>();
            this.Marks = new HashSet<Mark>();
            this.Takes = new HashSet<Take>();
            this.AddSubjects = new HashSet<AddSubject>();
            this.DropSubjects = new HashSet<DropSubject>();
        }
        public int Id { get; set; }
        public int UID { get; set; }
        public string Name { get; set; }
        public string RollNo { get; set; }
        public Nullable<int> CreditHour { get; set; }
        public Nullable<double> CGPA { get; set; }
        public string Address { get; set; }
        public string Contact { get; set; }
    
        public virtual ICollection<Attendance> Attendances { get; set; }
        public virtual ICollection<Mark> Marks { get; set; }
        public virtual User User { get; set; }
        public virtual ICollection<Take> Takes { get; set; }
        public virtual ICollection<AddSubject> AddSubjects { get; set; }
        public virtual ICollection<DropSubject> DropSubjects { get; set; }
    }
}
