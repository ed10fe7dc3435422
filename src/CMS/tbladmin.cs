/*
 * Admin account record holding an id, an email and a password string.
 */
using System.Web;

namespace CMS
{
    public class tbladmin
    {
        public int id { get; set; }
        public string email { get; set; }
        public string password { get; set; }
    }
}
