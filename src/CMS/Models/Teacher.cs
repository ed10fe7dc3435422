/*
 * Teacher entity holding identity fields and navigation collections to the rows that reference the
 * teacher: announcements, attendance, files, sessionals, enrollments, course assignments, and add
 * and drop requests.
 */
using System;
using System.Collections.Generic;

namespace CMS.Models
{
    public class Teacher
    {
        /// <summary>
        /// Every collection starts as an empty HashSet, so code can add to or enumerate a new
        /// Teacher's collections without null checks.
        /// </summary>
        public Teacher()
        {
            this.Announcements = new HashSet<Announcement>();
            this.Attendances = new HashSet<Attendance>();
            this.Files = new HashSet<File>();
            this.Sessionals = new HashSet<Sessional>();
            this.Takes = new HashSet<Take>();
            this.Teaches = new HashSet<Teach>();
            this.AddSubjects = new HashSet<AddSubject>();
            this.DropSubjects = new HashSet<DropSubject>();
        }

        public int Id { get; set; }
        public int UID { get; set; }
        public string Name { get; set; }
        /// <summary>
        /// Nullable, so a teacher row may have no Scale value.
        /// </summary>
        public Nullable<int> Scale { get; set; }
        public string Type { get; set; }
        public virtual ICollection<Announcement> Announcements { get; set; }
        public virtual ICollection<Attendance> Attendances { get; set; }
        public virtual ICollection<File> Files { get; set; }
        public virtual ICollection<Sessional> Sessionals { get; set; }
        public virtual ICollection<Take> Takes { get; set; }
        public virtual ICollection<Teach> Teaches { get; set; }
        public virtual User User { get; set; }
        public virtual ICollection<AddSubject> AddSubjects { get; set; }
        public virtual ICollection<DropSubject> DropSubjects { get; set; }
    }
}
