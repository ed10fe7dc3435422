/*
 * Flat record of a name, an id, a submission id and a dezig string.
 */
using System.Web;

namespace CMS
{
    public class suser1
    {
        public string name { get; set; }
        public int id { get; set; }
        public int submission { get; set; }
        public string dezig { get; set; }
    }
}
