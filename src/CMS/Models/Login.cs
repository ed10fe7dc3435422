/*
 * Credentials model with name, password and status. The context keys it on name.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;
using System.Web;

namespace cms.Models
{
    public class Login
    {
        public string name { get; set; }

        public string password { get; set; }

        public string status { get; set; }
    }
}
