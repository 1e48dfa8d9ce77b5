// Stand-in for edtFTPnet's EnterpriseDT.Net.Ftp.FTPConnection: the members 026 DmsParts (DormeRo/frmPartsPriceUpdate)
// calls, handed on to System.Net.FtpWebRequest. Connect checks the server answers on the FTP port; Login keeps the
// credentials; GetFiles lists a directory's file names.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;

namespace EnterpriseDT.Net.Ftp
{
    public class FTPConnection
    {
        bool _connected;
        bool _loggedIn;

        public string ServerAddress { get; set; }
        public string UserName { get; set; }
        public string Password { get; set; }

        public void Connect()
        {
            if (string.IsNullOrEmpty(ServerAddress))
                throw new InvalidOperationException("ServerAddress is not set");
            // The port is always 21 here, and the probe connection closes right away without
            // reading the server's greeting.
            using (var probe = new TcpClient())
                probe.Connect(ServerAddress, 21);
            _connected = true;
        }

        public void Login()
        {
            if (!_connected)
                throw new InvalidOperationException("Not connected");
            // Login only sets a flag and sends nothing to the server, unlike edtFTPnet, which logs
            // in here; wrong credentials first show up when GetFiles runs.
            _loggedIn = true;
        }

        public string[] GetFiles(string directory)
        {
            if (!_loggedIn)
                throw new InvalidOperationException("Not logged in");
            var uri = new UriBuilder("ftp", ServerAddress, 21, (directory ?? "").Trim('/') + "/").Uri;
            var request = (FtpWebRequest)WebRequest.Create(uri);
            request.Method = WebRequestMethods.Ftp.ListDirectory;
            request.Credentials = new NetworkCredential(UserName, Password);
            var names = new List<string>();
            using (var response = (FtpWebResponse)request.GetResponse())
            using (var reader = new StreamReader(response.GetResponseStream()))
            {
                string line;
                while ((line = reader.ReadLine()) != null)
                {
                    if (line.Length == 0) continue;
                    // Some servers list "dir/name"; keep the name.
                    names.Add(line.Substring(line.LastIndexOf('/') + 1));
                }
            }
            return names.ToArray();
        }
    }
}
