/*
 * Entity for a login account: an id, user name, password and Type string, plus collections of the
 * Admin, Student and Teacher rows related to it.
 */
using System;
using System.Collections.Generic;

namespace CMS.Models
{
    public partial class User
    {
        /// <summary>
        /// The collections start as empty HashSets so related rows can be added without null
        /// checks.
        /// </summary>
        public User()
        {
            this.Admins = new HashSet<Admin>();
            this.Students = new HashSet<Student>();
            this.Teachers = new HashSet<Teacher>();
        }

        public int Id { get; set; }
        public string UserName { get; set; }
        public string Password { get; set; }
        public string Type { get; set; }
        public virtual ICollection<Admin> Admins { get; set; }
        public virtual ICollection<Student> Students { get; set; }
        public virtual ICollection<Teacher> Teachers { get; set; }
    }
}
