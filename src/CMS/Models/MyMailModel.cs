/*
 * Holds a mail's recipient, subject and body; Send_email.send reads its To.
 */
using System.Net.Mail;
using System.Web;

namespace CMS.Models
{
    public class MyMailModel
    {
        public string To { get; set; }
        public string Subject { get; set; }
        public string Body { get; set; }
    }
}
