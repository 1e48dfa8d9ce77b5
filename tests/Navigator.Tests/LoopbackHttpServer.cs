using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace Navigator.Tests
{
	/// <summary>
	/// An HTTP server on a free 127.0.0.1 port for the outside services the parts call: each request is
	/// recorded and answered by the test's handler with a status and a body.
	/// </summary>
	internal sealed class LoopbackHttpServer : IDisposable
	{
		public readonly string Url;
		public readonly List<(string Method, string Path, string Body, WebHeaderCollection Headers)> Requests = new List<(string, string, string, WebHeaderCollection)>();
		private readonly HttpListener _http = new HttpListener();
		private readonly Func<string, string, string, (int Status, string Body)> _answer;

		// The client blocks pool threads on its own async calls, and the logger of each data object keeps
		// one for good. On two cores Mono's pool starts with two threads and grows slowly, so a reply could
		// pass the client's 5 s timeout and the call was sent twice; the test host starts with enough
		// threads, as the VB test host does.
		static LoopbackHttpServer()
		{
			ThreadPool.GetMaxThreads(out var workers, out var ports);
			ThreadPool.SetMaxThreads(Math.Max(1000, workers), Math.Max(1000, ports));
			ThreadPool.SetMinThreads(256, 256);
		}

		public LoopbackHttpServer(Func<string, string, string, (int Status, string Body)> answer)
		{
			_answer = answer;
			var probe = new TcpListener(IPAddress.Loopback, 0);
			probe.Start();
			Url = "http://127.0.0.1:" + ((IPEndPoint)probe.LocalEndpoint).Port + "/";
			probe.Stop();
			_http.Prefixes.Add(Url);
			_http.Start();
			new Thread(Serve) { IsBackground = true }.Start();
		}

		private void Serve()
		{
			while (_http.IsListening)
			{
				HttpListenerContext ctx;
				try { ctx = _http.GetContext(); } catch { return; }
				var body = new StreamReader(ctx.Request.InputStream).ReadToEnd();
				lock (Requests) Requests.Add((ctx.Request.HttpMethod, ctx.Request.Url.PathAndQuery, body, (WebHeaderCollection)ctx.Request.Headers));
				var (status, reply) = _answer(ctx.Request.HttpMethod, ctx.Request.Url.PathAndQuery, body);
				var bytes = Encoding.UTF8.GetBytes(reply ?? "");
				ctx.Response.StatusCode = status;
				ctx.Response.ContentType = reply != null && reply.StartsWith("<") ? "text/xml; charset=utf-8" : "application/json";
				ctx.Response.ContentLength64 = bytes.Length;
				ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
				ctx.Response.Close();
			}
		}

		public void Dispose() => _http.Close();
	}
}
