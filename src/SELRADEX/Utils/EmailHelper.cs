/*
 * Sends one HTML mail over SMTP and reports success as a bool instead of throwing. The
 * single-recipient overload forwards to the array overload with no attachment.
 */
using System;
using System.Net;
using System.Net.Mail;

namespace SELRADEX.Utils
{
    /// <summary>Sends mail through the SMTP server the configuration names.</summary>
    public static class EmailHelper
    {
        public static bool SendMail(string server, int port, bool ssl, string user, string password, string from,
            string to, string subject, string body)
        {
            return SendMail(server, port, ssl, user, password, from, new[] { to }, subject, body, null);
        }

        public static bool SendMail(string server, int port, bool ssl, string user, string password, string from,
            string[] to, string subject, string body, string attachmentPath)
        {
            // Any failure returns false, and the exception detail is not passed on. This covers an
            // invalid sender or recipient, no usable recipient, a missing attachment file or an
            // SMTP error.
            try
            {
                using (var message = new MailMessage())
                {
                    message.From = new MailAddress(from);
                    // Blank entries are skipped and the rest are trimmed.
                    foreach (var address in to)
                        if (!string.IsNullOrWhiteSpace(address)) message.To.Add(address.Trim());
                    message.Subject = subject;
                    message.Body = body;
                    message.IsBodyHtml = true;
                    if (!string.IsNullOrEmpty(attachmentPath)) message.Attachments.Add(new Attachment(attachmentPath));
                    using (var client = new SmtpClient(server, port))
                    {
                        client.EnableSsl = ssl;
                        // Credentials are set only when a user name is given.
                        if (!string.IsNullOrEmpty(user)) client.Credentials = new NetworkCredential(user, password);
                        client.Send(message);
                    }
                }
                return true;
            }
            catch (Exception)
            {
                return false;
            }
        }
    }
}
