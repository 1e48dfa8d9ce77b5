// Plain stand-in for the DMS application server (not in the tree): it speaks the client's legacy
// web-service protocol (029 DorleVo DmsRemotes/HttpSession) on 127.0.0.1 and keeps files and items in a folder.
// Usage: mono DmsServer.exe <port> <datafolder> [remotingport]
// Routes (last path segment of any POST): CallProg, ReadFile, WriteFile, GetFileSize; always 200.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Tcp;
using System.Text;
using System.Threading;

namespace DmsServer
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            int port;
            if (args.Length < 2 || !int.TryParse(args[0], out port))
            {
                Console.Error.WriteLine("usage: DmsServer.exe <port> <datafolder> [remotingport]");
                return 2;
            }
            Store.Current = new Store(args[1]);

            int remotingPort;
            if (args.Length > 2 && int.TryParse(args[2], out remotingPort))
            {
                var props = new Hashtable { ["port"] = remotingPort, ["bindTo"] = "127.0.0.1" };
                ChannelServices.RegisterChannel(new TcpChannel(props, null, null), false);
                RemotingConfiguration.RegisterWellKnownServiceType(typeof(SocketServer), "SocketServer2", WellKnownObjectMode.Singleton);
                Console.WriteLine("DmsServer remoting on tcp://127.0.0.1:" + remotingPort + "/SocketServer2");
            }

            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            Console.WriteLine("DmsServer listening on http://127.0.0.1:" + port + "/ data " + Store.Current.Root);
            while (true)
            {
                HttpListenerContext ctx = listener.GetContext();
                ThreadPool.QueueUserWorkItem(_ => Handle(ctx));
            }
        }

        static void Handle(HttpListenerContext ctx)
        {
            byte[] reply = new byte[0];
            string contentType = "text/plain; charset=utf-8";
            try
            {
                var ms = new MemoryStream();
                ctx.Request.InputStream.CopyTo(ms);
                byte[] body = ms.ToArray();
                string method = ctx.Request.Url.AbsolutePath.TrimEnd('/');
                method = method.Substring(method.LastIndexOf('/') + 1);

                // Body: key ~ session ~ rest. The HTTP transport (004) sends key~~~rest: one more empty field.
                int t1 = Array.IndexOf(body, (byte)'~');
                int t2 = t1 < 0 ? -1 : Array.IndexOf(body, (byte)'~', t1 + 1);
                if (t2 < 0)
                {
                    Console.WriteLine(method + " (no key~session~)");
                }
                else
                {
                    int start = t2 + 1;
                    if (start < body.Length && body[start] == (byte)'~' && t1 == t2 - 1) start++;

                    switch (method)
                    {
                        case "CallProg":
                            {
                                string rest = Encoding.UTF8.GetString(body, start, body.Length - start);
                                int t3 = rest.IndexOf('~');
                                string prog = Store.ProgName(t3 < 0 ? rest : rest.Substring(0, t3));
                                string data = t3 < 0 ? "" : rest.Substring(t3 + 1);
                                Console.WriteLine("CallProg " + prog);
                                data = data.Replace('\r', Store.AM).Replace('\n', Store.VM).Replace('\t', Store.SVM).Replace('\a', '~');
                                string result = Store.Current.CallProg(prog, data) ?? "";
                                result = result.Replace(Store.AM, '\r').Replace(Store.VM, '\n').Replace(Store.SVM, '\t');
                                reply = Encoding.UTF8.GetBytes(result);
                                break;
                            }
                        case "ReadFile":
                            {
                                string rest = Encoding.UTF8.GetString(body, start, body.Length - start);
                                string path = rest.EndsWith("~") ? rest.Substring(0, rest.Length - 1) : rest;
                                int offset = -1, length = -1;
                                if (!rest.EndsWith("~"))
                                {
                                    // path~offset~length
                                    string[] p = rest.Split('~');
                                    if (p.Length >= 3 && int.TryParse(p[p.Length - 2], out offset) && int.TryParse(p[p.Length - 1], out length))
                                        path = string.Join("~", p, 0, p.Length - 2);
                                    else
                                        offset = length = -1;
                                }
                                Console.WriteLine("ReadFile " + path + (offset >= 0 ? " " + offset + " " + length : ""));
                                reply = Store.Current.ReadFile(path, offset, length) ?? new byte[0];
                                contentType = "application/octet-stream";
                                break;
                            }
                        case "WriteFile":
                            {
                                // UTF-8 path ~ bytes, plus the one trailing 0x00 the client always adds.
                                int t3 = Array.IndexOf(body, (byte)'~', start);
                                if (t3 < 0) t3 = body.Length;
                                string path = Encoding.UTF8.GetString(body, start, t3 - start);
                                int dataStart = Math.Min(t3 + 1, body.Length);
                                int dataLen = body.Length - dataStart;
                                if (dataLen > 0 && body[body.Length - 1] == 0) dataLen--;
                                byte[] data = new byte[dataLen];
                                Buffer.BlockCopy(body, dataStart, data, 0, dataLen);
                                Console.WriteLine("WriteFile " + path + " " + dataLen);
                                Store.Current.WriteFile(path, data);
                                break;
                            }
                        case "GetFileSize":
                            {
                                string path = Encoding.UTF8.GetString(body, start, body.Length - start).TrimEnd('~');
                                Console.WriteLine("GetFileSize " + path);
                                reply = Encoding.UTF8.GetBytes(Store.Current.GetFileSize(path).ToString());
                                break;
                            }
                        default:
                            Console.WriteLine(method + " (unknown route)");
                            break;
                    }
                }
            }
            catch (Exception ex)
            {
                // Any failure, including a malformed body or an unreadable file, is only logged
                // and answered with an empty body and status 200, so the client cannot tell an
                // error from an empty result.
                Console.WriteLine("error: " + ex.Message);
                reply = new byte[0];
            }
            try
            {
                ctx.Response.StatusCode = 200;
                ctx.Response.ContentType = contentType;
                ctx.Response.ContentLength64 = reply.Length;
                ctx.Response.OutputStream.Write(reply, 0, reply.Length);
                ctx.Response.Close();
            }
            catch (Exception ex)
            {
                Console.WriteLine("error: " + ex.Message);
            }
        }
    }

    /// <summary>Files and items of the stand-in, under one data folder; shared by the HTTP routes and SocketServer.</summary>
    public class Store
    {
        public const char AM = '\u00FE', VM = '\u00FD', SVM = '\u00FC';
        public const string LockMarker = "£$%^LOCK£$%^";
        public static Store Current;

        public readonly string Root;
        readonly object _sync = new object();
        readonly Dictionary<string, string> _locks = new Dictionary<string, string>();  // file AM id -> machine holding the lock

        public Store(string root)
        {
            Root = Path.GetFullPath(root);
            Directory.CreateDirectory(Root);
        }

        /// <summary>"WIN.READ.ITEM:12:server:1:1:345" -> "WIN.READ.ITEM".</summary>
        public static string ProgName(string prog)
        {
            int i = prog.IndexOf(':');
            return i < 0 ? prog : prog.Substring(0, i);
        }

        /// <summary>Data and reply carry attribute/value/subvalue marks (þ ý ü).</summary>
        public string CallProg(string prog, string data)
        {
            string[] a = data.Split(AM);
            Func<int, string> at = n => n <= a.Length ? a[n - 1] : "";
            lock (_sync)
            {
                switch (prog)
                {
                    case "WIN.READ.ITEM":  // <1>file <2>id <3>"1" read+lock / "0" read <4>machine
                        {
                            string key = at(1) + AM + at(2), holder;
                            if (at(3) == "1")
                            {
                                if (_locks.TryGetValue(key, out holder) && holder != at(4)) return LockMarker;
                                _locks[key] = at(4);
                            }
                            string path = ItemPath(at(1), at(2));
                            return File.Exists(path) ? File.ReadAllText(path, Encoding.UTF8) : "";
                        }
                    case "WIN.WRITE.ITEM":  // <1>file <2>id <3>machine <4...>record
                        {
                            int n = 0, pos = -1;
                            while (n < 3 && (pos = data.IndexOf(AM, pos + 1)) >= 0) n++;
                            string record = n == 3 ? data.Substring(pos + 1) : "";
                            string path = ItemPath(at(1), at(2));
                            Directory.CreateDirectory(Path.GetDirectoryName(path));
                            File.WriteAllText(path, record, new UTF8Encoding(false));
                            Release(at(1), at(2), at(3));
                            return "";
                        }
                    case "WIN.DELETE.ITEM":  // <1>file <2>id <3>"" <4>machine
                        File.Delete(ItemPath(at(1), at(2)));
                        Release(at(1), at(2), at(4));
                        return "";
                    case "WIN.RELEASE.RECORD":  // <1>file <2>id <3>machine
                        Release(at(1), at(2), at(3));
                        return "";
                    case "WIN.CLEAR.FILE":  // <1>file
                        {
                            string dir = Path.Combine(Root, "items", Escape(at(1)));
                            if (Directory.Exists(dir))
                                foreach (string f in Directory.GetFiles(dir)) File.Delete(f);
                            foreach (string k in _locks.Keys.Where(k => k.StartsWith(at(1) + AM)).ToList()) _locks.Remove(k);
                            return "";
                        }
                    case "WIN.CREATE.SELECT.LIST":  // <1>file -> one id per attribute
                        {
                            string dir = Path.Combine(Root, "items", Escape(at(1)));
                            if (!Directory.Exists(dir)) return "";
                            var ids = Directory.GetFiles(dir).Select(f => Unescape(Path.GetFileName(f))).OrderBy(s => s, StringComparer.Ordinal);
                            return string.Join(AM.ToString(), ids);
                        }
                    case "WIN.GET.NEXT.NUMBER":  // <1>counter id -> <1>next number
                        {
                            string path = Path.Combine(Root, "counters", Escape(at(1)));
                            long last = 0;
                            if (File.Exists(path)) long.TryParse(File.ReadAllText(path).Trim(), out last);
                            Directory.CreateDirectory(Path.GetDirectoryName(path));
                            File.WriteAllText(path, (last + 1).ToString());
                            return (last + 1).ToString();
                        }
                    case "WIN.CHECK.LICENCE":  // never granted: <1> not "1"/"2", no session id in <8>
                        return "0" + AM + "All licences in use";
                    case "WIN.CHECK.SESSION":  // no session id in <8>
                        return "0";
                    default:
                        return "";
                }
            }
        }

        void Release(string file, string id, string machine)
        {
            string key = file + AM + id, holder;
            if (_locks.TryGetValue(key, out holder) && holder == machine) _locks.Remove(key);
        }

        public void WriteFile(string serverPath, byte[] data)
        {
            lock (_sync)
            {
                string path = FilePath(serverPath);
                Directory.CreateDirectory(Path.GetDirectoryName(path));
                File.WriteAllBytes(path, data);
            }
        }

        /// <summary>Whole file when offset &lt; 0; null when absent or nothing to send.</summary>
        public byte[] ReadFile(string serverPath, int offset, int length)
        {
            lock (_sync)
            {
                string path = FilePath(serverPath);
                if (!File.Exists(path)) return null;
                byte[] all = File.ReadAllBytes(path);
                if (offset < 0) return all.Length == 0 ? null : all;
                if (offset >= all.Length || length <= 0) return null;
                int n = Math.Min(length, all.Length - offset);
                byte[] part = new byte[n];
                Buffer.BlockCopy(all, offset, part, 0, n);
                return part;
            }
        }

        public long GetFileSize(string serverPath)
        {
            lock (_sync)
            {
                string path = FilePath(serverPath);
                return File.Exists(path) ? new FileInfo(path).Length : 0;
            }
        }

        /// <summary>Server path (Windows style, case-insensitive) -> &lt;data&gt;/files/&lt;lower-cased path, drive letter as a folder&gt;.</summary>
        string FilePath(string serverPath)
        {
            var parts = serverPath.ToLowerInvariant().Split('\\', '/')
                .Where(p => p.Length > 0 && p != "." && p != "..")
                .Select(p => p.TrimEnd(':').Replace(':', '_'));
            return Path.Combine(Root, "files", string.Join("/", parts));
        }

        string ItemPath(string file, string id) => Path.Combine(Root, "items", Escape(file), Escape(id));

        /// <summary>Characters not allowed in file names (and %) become %XX; "" -> "%", "." and ".." are escaped too.</summary>
        public static string Escape(string s)
        {
            if (s.Length == 0) return "%";
            var sb = new StringBuilder();
            bool dotsOnly = s.Trim('.').Length == 0;
            foreach (char c in s)
            {
                if (c < ' ' || "\\/:*?\"<>|%".IndexOf(c) >= 0 || (dotsOnly && c == '.')) sb.Append('%').Append(((int)c).ToString("X2"));
                else sb.Append(c);
            }
            return sb.ToString();
        }

        public static string Unescape(string s)
        {
            if (s == "%") return "";
            var sb = new StringBuilder();
            for (int i = 0; i < s.Length; i++)
            {
                if (s[i] == '%' && i + 2 < s.Length) { sb.Append((char)Convert.ToInt32(s.Substring(i + 1, 2), 16)); i += 2; }
                else sb.Append(s[i]);
            }
            return sb.ToString();
        }
    }
}
