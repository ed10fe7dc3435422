/*
 * Entity joining a tbluser and a tblConference, holding both key ints, a Designation and
 * navigation properties.
 */
using System.Web;

namespace CMS
{
    public class organizingBody
    {

        public int id { get; set; }
        public string Designation { get; set; }
        public int Ouser { get; set; }
        public int conference { get; set; }
    
        public virtual tblConference tblConference { get; set; }
        public virtual tbluser tbluser { get; set; }
    }
}
