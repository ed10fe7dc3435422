/*
 * Groups one Student with a list of Attendance rows, the item type the repository returns for the
 * attendance views. The list starts null until it is set.
 */
using System.Collections.Generic;
using System.Web;

namespace CMS.Models
{
    public class StudentAttendance
    {
        public StudentAttendance()
        {
            
        }

        Student student;
        public Student Student
        {
            get { return student; }
            set { student = value; }
        }

        List<Attendance> attendance;
        public List<Attendance> Attendance
        {
            get { return attendance; }
            set { attendance = value; }
        }
    }
}
