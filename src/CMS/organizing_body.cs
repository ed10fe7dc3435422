/*
 * Flat record pairing a user id and name with a conference id.
 */
using System.Web;

namespace CMS
{
    public class organizing_body
    {
        public int user_id { get; set; }
        public string name { get; set; }
        public int conference { get; set; }
    }
}
