// Plain stand-in for the outside web services the parts call (generated SOAP clients and REST clients), none of
// which can be reached here. It listens on 127.0.0.1 and answers every request with an empty reply:
//   SOAP (Content-Type text/xml or application/soap+xml, or a SOAPAction header): an empty response element
//     <{Operation}Response xmlns="{operation namespace}"/> in a SOAP 1.1 or 1.2 envelope, as the request was;
//   anything else (REST/JSON): {} , or [] for a GET whose last path segment is named with --list.
// Every request is logged (method, path, SOAPAction, operation) to stdout and, with --log, appended to a file.
// Usage: mono WebServices.exe <port> [--log <file>] [--list <segment>[,<segment>...]]
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Xml;

namespace WebServices
{
    public static class Program
    {
        const string Soap11 = "http://schemas.xmlsoap.org/soap/envelope/";
        const string Soap12 = "http://www.w3.org/2003/05/soap-envelope";

        static readonly object LogLock = new object();
        static TextWriter _log;
        static HashSet<string> _listSegments = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        public static int Main(string[] args)
        {
            int port;
            if (args.Length < 1 || !int.TryParse(args[0], out port))
            {
                Console.Error.WriteLine("usage: WebServices.exe <port> [--log <file>] [--list <segment>[,<segment>...]]");
                return 2;
            }
            for (int i = 1; i + 1 < args.Length; i += 2)
            {
                if (args[i] == "--log")
                    _log = TextWriter.Synchronized(new StreamWriter(args[i + 1], true, new UTF8Encoding(false)) { AutoFlush = true });
                else if (args[i] == "--list")
                    foreach (var s in args[i + 1].Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries))
                        _listSegments.Add(s.Trim());
            }

            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            Log("WebServices stand-in listening on http://127.0.0.1:" + port + "/");
            while (listener.IsListening)
            {
                HttpListenerContext context;
                try { context = listener.GetContext(); }
                catch (HttpListenerException) { break; }
                ThreadPool.QueueUserWorkItem(_ => Answer(context));
            }
            return 0;
        }

        static void Answer(HttpListenerContext context)
        {
            var request = context.Request;
            var response = context.Response;
            try
            {
                string body;
                using (var reader = new StreamReader(request.InputStream, request.ContentEncoding ?? Encoding.UTF8))
                    body = reader.ReadToEnd();
                string contentType = request.ContentType ?? "";
                string soapAction = request.Headers["SOAPAction"];
                bool soap12Type = contentType.StartsWith("application/soap+xml", StringComparison.OrdinalIgnoreCase);
                bool soap = soapAction != null || soap12Type || contentType.StartsWith("text/xml", StringComparison.OrdinalIgnoreCase);

                string reply;
                if (soap)
                {
                    if (soapAction == null && soap12Type)
                        soapAction = ContentTypeAction(contentType);
                    string envelopeNs, operation, operationNs;
                    ReadOperation(body, soapAction, soap12Type, out envelopeNs, out operation, out operationNs);
                    Log(string.Format("{0} {1} SOAPAction={2} operation={{{3}}}{4}", request.HttpMethod, request.Url.PathAndQuery, soapAction ?? "-", operationNs, operation));
                    reply = "<?xml version=\"1.0\" encoding=\"utf-8\"?>"
                        + "<soap:Envelope xmlns:soap=\"" + envelopeNs + "\"><soap:Body>"
                        + "<" + operation + "Response xmlns=\"" + System.Security.SecurityElement.Escape(operationNs) + "\"/>"
                        + "</soap:Body></soap:Envelope>";
                    response.ContentType = envelopeNs == Soap12 ? "application/soap+xml; charset=utf-8" : "text/xml; charset=utf-8";
                }
                else
                {
                    string last = request.Url.Segments.Length > 0 ? request.Url.Segments[request.Url.Segments.Length - 1].Trim('/') : "";
                    reply = request.HttpMethod == "GET" && _listSegments.Contains(last) ? "[]" : "{}";
                    Log(string.Format("{0} {1} json={2}", request.HttpMethod, request.Url.PathAndQuery, reply));
                    response.ContentType = "application/json; charset=utf-8";
                }
                byte[] bytes = new UTF8Encoding(false).GetBytes(reply);
                // Every reply written here is 200 with an empty result element or an empty JSON
                // value, whatever the request asked for. A SOAP service that follows the standard
                // answers a failed or malformed call with a Fault instead, and under SOAP 1.1 that
                // comes with HTTP 500.
                response.StatusCode = 200;
                response.ContentLength64 = bytes.Length;
                if (request.HttpMethod != "HEAD")
                    response.OutputStream.Write(bytes, 0, bytes.Length);
            }
            catch (Exception ex)
            {
                Log("error answering " + request.HttpMethod + " " + request.Url + ": " + ex.Message);
                try { response.StatusCode = 500; } catch { }
            }
            finally
            {
                try { response.Close(); } catch { }
            }
        }

        // The operation is the first element inside the request's soap Body; without a readable body it is taken
        // from the SOAPAction ("namespace/Operation" or "namespace#Operation").
        static void ReadOperation(string body, string soapAction, bool soap12Type, out string envelopeNs, out string operation, out string operationNs)
        {
            envelopeNs = soap12Type ? Soap12 : Soap11;
            operation = null;
            operationNs = "";
            try
            {
                var doc = new XmlDocument();
                doc.LoadXml(body);
                var envelope = doc.DocumentElement;
                if (envelope != null && (envelope.NamespaceURI == Soap11 || envelope.NamespaceURI == Soap12))
                    envelopeNs = envelope.NamespaceURI;
                var bodyElement = envelope == null ? null : envelope.ChildNodes.OfType<XmlElement>().FirstOrDefault(e => e.LocalName == "Body");
                var first = bodyElement == null ? null : bodyElement.ChildNodes.OfType<XmlElement>().FirstOrDefault();
                if (first != null)
                {
                    operation = first.LocalName;
                    operationNs = first.NamespaceURI;
                }
            }
            catch (XmlException) { }
            if (operation == null)
            {
                string action = (soapAction ?? "").Trim('"');
                int cut = Math.Max(action.LastIndexOf('/'), action.LastIndexOf('#'));
                operation = cut >= 0 ? action.Substring(cut + 1) : action;
                operationNs = cut >= 0 ? action.Substring(0, cut + 1) : "";
                if (operation.Length == 0 || !IsXmlName(operation))
                    operation = "Empty";
            }
        }

        static string ContentTypeAction(string contentType)
        {
            foreach (var part in contentType.Split(';'))
            {
                var p = part.Trim();
                if (p.StartsWith("action=", StringComparison.OrdinalIgnoreCase))
                    return p.Substring(7).Trim('"');
            }
            return null;
        }

        static bool IsXmlName(string s)
        {
            try { XmlConvert.VerifyNCName(s); return true; }
            catch (XmlException) { return false; }
        }

        static void Log(string line)
        {
            line = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + line;
            lock (LogLock)
            {
                Console.WriteLine(line);
                if (_log != null) _log.WriteLine(line);
            }
        }
    }
}
