// Stand-in for EASendMail: SmtpMail / SmtpServer / MailAddress and SmtpClient.TestRecipients, which asks
// the SMTP server named in SmtpServer (or, when that is empty, the host of the recipient's domain) whether
// it accepts each recipient (HELO, MAIL FROM, RCPT TO, QUIT) without sending any message, and throws when
// the server refuses one or cannot be reached. SendMail hands the message to System.Net.Mail.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;
using System.Text;

namespace EASendMail
{
    public class MailAddress
    {
        public MailAddress() { }
        public MailAddress(string address) { Address = address; }
        public MailAddress(string name, string address) { Name = name; Address = address; }
        public string Name { get; set; }
        public string Address { get; set; }
    }

    public class AddressCollection : List<MailAddress> { }

    public class SmtpMail
    {
        public SmtpMail(string licenseCode) { LicenseCode = licenseCode; }
        public string LicenseCode { get; private set; }
        public MailAddress From { get; set; } = new MailAddress();
        public AddressCollection To { get; set; } = new AddressCollection();
        public string Subject { get; set; }
        public string TextBody { get; set; }
        public string HtmlBody { get; set; }
    }

    public class SmtpServer
    {
        public SmtpServer(string server) { Server = server; }
        public SmtpServer(string server, int port) { Server = server; Port = port; }
        public string Server { get; set; }
        public int Port { get; set; } = 25;
        public string User { get; set; }
        public string Password { get; set; }
    }

    public class SmtpClient
    {
        public int Timeout { get; set; } = 30;

        public void TestRecipients(SmtpServer server, SmtpMail mail)
        {
            foreach (var recipient in mail.To)
            {
                string host = server.Server;
                if (string.IsNullOrEmpty(host))
                {
                    int at = (recipient.Address ?? "").LastIndexOf('@');
                    if (at < 0) throw new Exception("Invalid recipient address: " + recipient.Address);
                    host = recipient.Address.Substring(at + 1);
                }
                using (var tcp = new TcpClient())
                {
                    tcp.ReceiveTimeout = tcp.SendTimeout = Timeout * 1000;
                    tcp.Connect(host, server.Port);
                    using (var stream = tcp.GetStream())
                    using (var reader = new StreamReader(stream, Encoding.ASCII))
                    using (var writer = new StreamWriter(stream, Encoding.ASCII) { NewLine = "\r\n", AutoFlush = true })
                    {
                        Expect(reader, 2);
                        writer.WriteLine("HELO " + Environment.MachineName);
                        Expect(reader, 2);
                        writer.WriteLine("MAIL FROM:<" + (mail.From == null ? "" : mail.From.Address) + ">");
                        Expect(reader, 2);
                        writer.WriteLine("RCPT TO:<" + recipient.Address + ">");
                        string reply = Expect(reader, 2);
                        writer.WriteLine("QUIT");
                    }
                }
            }
        }

        public void SendMail(SmtpServer server, SmtpMail mail)
        {
            using (var client = new System.Net.Mail.SmtpClient(server.Server, server.Port))
            {
                if (!string.IsNullOrEmpty(server.User))
                    client.Credentials = new System.Net.NetworkCredential(server.User, server.Password);
                var message = new System.Net.Mail.MailMessage { From = new System.Net.Mail.MailAddress(mail.From.Address, mail.From.Name), Subject = mail.Subject ?? "" };
                foreach (var to in mail.To) message.To.Add(new System.Net.Mail.MailAddress(to.Address, to.Name));
                if (!string.IsNullOrEmpty(mail.HtmlBody)) { message.Body = mail.HtmlBody; message.IsBodyHtml = true; }
                else message.Body = mail.TextBody ?? "";
                client.Send(message);
            }
        }

        // Reads one (possibly multi-line) SMTP reply and throws unless its code starts with the class given.
        private static string Expect(StreamReader reader, int codeClass)
        {
            string line;
            var all = new StringBuilder();
            do
            {
                line = reader.ReadLine();
                if (line == null) throw new Exception("SMTP server closed the connection.");
                all.AppendLine(line);
            } while (line.Length > 3 && line[3] == '-');
            if (line.Length < 3 || line[0] - '0' != codeClass) throw new Exception(all.ToString().Trim());
            return all.ToString();
        }
    }
}
