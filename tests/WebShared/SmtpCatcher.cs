// Test helper: a loopback SMTP receiver that keeps the messages the site sends.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace WebShared
{
    public class SmtpCatcher : IDisposable
    {
        /// <summary>
        /// Port 0 lets the system pick a free loopback port, which Port reports to WebSite for
        /// Web.config.
        /// </summary>
        private readonly TcpListener listener = new TcpListener(IPAddress.Loopback, 0);
        /// <summary>
        /// Filled by the per-connection threads, so every access goes through a lock on this list.
        /// </summary>
        private readonly List<string> messages = new List<string>();

        public SmtpCatcher()
        {
            listener.Start();
            // A background thread, so a listener left waiting does not keep the test process
            // alive.
            new Thread(Accept) { IsBackground = true }.Start();
        }

        public int Port
        {
            get { return ((IPEndPoint)listener.LocalEndpoint).Port; }
        }

        // The messages received so far, each as its envelope recipients followed by its data.
        public List<string> Messages
        {
            // Returns a copy taken under the lock, so callers can search it while mail keeps
            // arriving.
            get { lock (messages) return new List<string>(messages); }
        }

        private void Accept()
        {
            try
            {
                while (true)
                {
                    // Once Dispose stops the listener, this call throws, and the catch below ends
                    // the loop.
                    var client = listener.AcceptTcpClient();
                    new Thread(() => Talk(client)) { IsBackground = true }.Start();
                }
            }
            catch (Exception)
            {
            }
        }

        private void Talk(TcpClient client)
        {
            using (client)
            using (var stream = client.GetStream())
            using (var reader = new StreamReader(stream, Encoding.ASCII))
            using (var writer = new StreamWriter(stream, Encoding.ASCII) { NewLine = "\r\n", AutoFlush = true })
            {
                var message = new StringBuilder();
                writer.WriteLine("220 localhost");
                string line;
                while ((line = reader.ReadLine()) != null)
                {
                    // Only the first four characters count, in upper case; for example, "rcpt
                    // to:<a@b>" gives "RCPT".
                    string command = line.Length < 4 ? line.ToUpperInvariant() : line.Substring(0, 4).ToUpperInvariant();
                    // Recipient lines are kept ahead of the data, which is what searches for
                    // "<email>" match.
                    if (command == "RCPT") message.AppendLine(line);
                    if (command == "DATA")
                    {
                        writer.WriteLine("354 go on");
                        while ((line = reader.ReadLine()) != null && line != ".") message.AppendLine(line);
                        lock (messages) messages.Add(message.ToString());
                        // Cleared so a second message on the same connection starts with only its
                        // own recipients.
                        message.Clear();
                    }
                    if (command == "QUIT")
                    {
                        writer.WriteLine("221 bye");
                        return;
                    }
                    // Every command that does not return, including the end of DATA, is answered
                    // with 250.
                    writer.WriteLine("250 ok");
                }
            }
        }

        public void Dispose()
        {
            listener.Stop();
        }
    }
}
