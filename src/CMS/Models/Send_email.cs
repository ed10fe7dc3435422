/*
 * Sends plain-text mails for the conference system and makes passwords for accounts created by
 * invitation. Each send overload builds its own MailMessage and SmtpClient, logs in with the
 * address it sends from and the SmtpPassword app setting, and sends synchronously. Every overload
 * returns true once Send completes and throws otherwise, so a false result never reaches the
 * caller.
 */
using System.Configuration;
using System.Linq;
using System.Net;
using System.Net.Mail;
using System.Web;

namespace CMS.Models
{
    public class Send_email
    {
        // The password of an account made for an invited address; its invitation mail gives it.
        public static string NewPassword()
        {
            // A Guid in "N" format is 32 hexadecimal digits without hyphens; the first 8 are kept,
            // so the result is always 8 characters from 0-9 and a-f.
            return System.Guid.NewGuid().ToString("N").Substring(0, 8);
        }

        /// <summary>
        /// Sends the invitation for an existing account: the recipient comes from objModelMail.To
        /// and the body names conf_name.
        /// </summary>
        public bool send(MyMailModel objModelMail,string conf_name)
        {
            string from = "invitations@mail.example"; //<<Sender’s email address 
            // MailMessage throws if the recipient is null, empty or not a valid address, before
            // anything is sent; using disposes the message when the method leaves.
            using (MailMessage mailMessage = new MailMessage(from, objModelMail.To))
            {
                mailMessage.Subject = "Invitation to the conference";
                mailMessage.Body = "You have been inveited to the conference " + conf_name;
                mailMessage.IsBodyHtml = false;
                // With no arguments, SmtpClient takes host and port from the application's mail
                // settings in configuration.
                SmtpClient smtp = new SmtpClient();
                NetworkCredential networkCredential = new NetworkCredential("invitations@mail.example", ConfigurationManager.AppSettings["SmtpPassword"]);
                // Default credentials are turned off so that the explicit NetworkCredential below
                // is used when logging in to the server.
                smtp.UseDefaultCredentials = false;
                smtp.Credentials = networkCredential;
                // Blocks until the server accepts the message and throws an SmtpException on
                // failure, so the following return true is reached only after a successful send.
                smtp.Send(mailMessage);
                return true;
            }
        }
        /// <summary>
        /// Sends the invitation for a newly created account, putting the caller's email and the
        /// given password into the body; NewPassword makes that value.
        /// </summary>
        public bool send(string email, string conf_name, string password)
        {
            string from = "team@mail.example"; //<<Sender’s email address 
            using (MailMessage mailMessage = new MailMessage(from, email))
            {
                mailMessage.Subject = "Invitation to the conference";
                mailMessage.Body = "You have been inveited to the conference " + conf_name+".\nWe have created your account you can login by providing your email and your password is " + password + ".\n The link for our website http://conference-site.example/. \n it highly recommeneded that you change your password link to change your password \n http://conference-site.example/Home/ChangePassword \n And donot forget to update your profile \n login to CMS and click on your email to see your profile.";
                mailMessage.IsBodyHtml = false;
                SmtpClient smtp = new SmtpClient();
                NetworkCredential networkCredential = new NetworkCredential("team@mail.example", ConfigurationManager.AppSettings["SmtpPassword"]);
                smtp.UseDefaultCredentials = false;
                smtp.Credentials = networkCredential;
                smtp.Send(mailMessage);
                return true;
            }
        }
        /// <summary>
        /// Sends the change-password link to the given address, with fixed subject and body.
        /// </summary>
        public bool send(string email)
        {
            string from = "team@mail.example"; //<<Sender’s email address 
            using (MailMessage mailMessage = new MailMessage(from, email))
            {
                mailMessage.Subject = "Request To Change Password";
                mailMessage.Body = "You Requested to change your password the link to change password \n http://conference-site.example/Home/ChangePassword";
                mailMessage.IsBodyHtml = false;
                SmtpClient smtp = new SmtpClient();
                NetworkCredential networkCredential = new NetworkCredential("team@mail.example", ConfigurationManager.AppSettings["SmtpPassword"]);
                smtp.UseDefaultCredentials = false;
                smtp.Credentials = networkCredential;
                smtp.Send(mailMessage);
                return true;
            }
        }
    }
}
