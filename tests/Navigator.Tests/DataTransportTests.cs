// CS0436: the test's own DmsServer.SocketServer (below) is used here instead of the stand-in's type of that name.
#pragma warning disable CS0436
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Tcp;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using ClientApi.Transport.Http;
using Navigator.Core.Common;
using Navigator.Core.Common.Connection_Management.Connection;
using Navigator.Core.Data.ClientApi.Core;
using Navigator.Core.Data.Client.Sockets;
using Newtonsoft.Json.Linq;
using Xunit;

namespace Navigator.Tests
{
	[Collection("AppData")]
	public class DataTransportTests
	{
		// The discovery service names the transport; the factory builds it from the settings.
		[Theory]
		[InlineData("WebService V1")]
		[InlineData("RestV2")]
		[InlineData("Sockets")]
		public async Task SendsServerCallAndFileOverTransportChosenBySettings(string transportName)
		{
			using (var server = new LocalDmsServer(transportName))
			using (new AppDataFolder("127.0.0.1"))
			{
				var factory = new ConnectionFactory(server.BaseUrl + "api/customerservers");
				var settings = (ConnectionSettings)factory.DoHandShakeUsingFallBack();
				settings.Transport = factory.DoHandShake();
				settings.BaseUrl = server.BaseUrl;
				var service = DataTransportServiceFactory.CreateTransportService(settings);

				Assert.Equal("WIN.VERSIONþAþBýC", await service.CallProgAsync("WIN.VERSION", "AþBýC"));
				var data = Encoding.UTF8.GetBytes("scan\r\n1");
				await service.PostFileAsync(@"forms\scan.txt", data);
				Assert.Equal(data, server.Files[@"forms\scan.txt"]);
				Assert.Equal(data, await service.GetFileAsync(@"forms\scan.txt"));
				Assert.Equal(data.Length, await service.GetFileSizeAsync(@"forms\scan.txt"));
			}
		}

		// Uploads in a row over HTTP: each upload frees its connection, so the next one goes through.
		[Fact]
		public async Task UploadsTwoFilesInARowOverHttp()
		{
			using (var server = new LocalDmsServer("WebService V1"))
			{
				var service = new HttpTransportDataService(new ConnectionSettings { BaseUrl = server.BaseUrl });
				await service.PostFileAsync("a.txt", new byte[] { 1 });
				await service.PostFileAsync("b.txt", new byte[] { 2 });
				Assert.Equal(new byte[] { 2 }, server.Files["b.txt"]);
			}
		}

		// A file name that is not ASCII reaches the server unchanged over HTTP.
		[Fact]
		public async Task UploadsAFileWhoseNameIsNotAsciiOverHttp()
		{
			using (var server = new LocalDmsServer("WebService V1"))
			{
				var service = new HttpTransportDataService(new ConnectionSettings { BaseUrl = server.BaseUrl });
				await service.PostFileAsync(@"forms\Müller.txt", new byte[] { 1 });
				Assert.Equal(new byte[] { 1 }, server.Files[@"forms\Müller.txt"]);
			}
		}

		// A reply holding a path with a forward slash before r, n or t comes back unchanged over REST.
		[Fact]
		public async Task KeepsForwardSlashesInARestReply()
		{
			using (var server = new LocalDmsServer("RestV2"))
			{
				var service = ClientApi.Transport.Rest.RestTransportDataService.Create(new ConnectionSettings { BaseUrl = server.BaseUrl });
				Assert.Equal("WIN.GETDOCþ/reports/new/tax.pdf", await service.CallProgAsync("WIN.GETDOC", "/reports/new/tax.pdf"));
			}
		}

		// Every clsDmsData makes its own socket transport: a second one calls the server like the first.
		[Fact]
		public async Task SecondSocketTransportCallsTheServer()
		{
			using (new LocalDmsServer("Sockets"))
			{
				var settings = new ConnectionSettings { DmsServerName = "127.0.0.1" };
				new SocketTransportDataService(settings);
				Assert.Equal("WIN.VERSIONþA", await new SocketTransportDataService(settings).CallProgAsync("WIN.VERSION", "A"));
			}
		}

		// A web service call carries the key made from the DMS server's name.
		[Fact]
		public async Task SendsTheKeyOfTheServerNameOverHttp()
		{
			using (var server = new LocalDmsServer("WebService V1"))
			{
				var service = new HttpTransportDataService(new ConnectionSettings { DmsServerName = "AB", BaseUrl = server.BaseUrl });
				await service.CallProgAsync("WIN.VERSION", "A");
				Assert.Equal("API_KEY_PREFIX_4142", server.LastKey);
			}
		}
	}

	// Speaks the server side of each transport on 127.0.0.1: discovery, the web service (CallProg,
	// WriteFile, ReadFile, GetFileSize), the REST api, and the remoting object at :50010/SocketServer2.
	internal sealed class LocalDmsServer : IDisposable
	{
		public readonly Dictionary<string, byte[]> Files = new Dictionary<string, byte[]>();
		public readonly string BaseUrl;
		public string LastKey;
		private readonly string _transport;
		private readonly HttpListener _http = new HttpListener();
		private TcpServerChannel _channel;
		private DmsServer.SocketServer _remote;

		public LocalDmsServer(string transport)
		{
			_transport = transport;
			var probe = new TcpListener(IPAddress.Loopback, 0);
			probe.Start();
			BaseUrl = "http://127.0.0.1:" + ((IPEndPoint)probe.LocalEndpoint).Port + "/";
			probe.Stop();
			_http.Prefixes.Add(BaseUrl);
			_http.Start();
			new Thread(Serve) { IsBackground = true }.Start();
			if (transport == "Sockets")
			{
				_channel = new TcpServerChannel(new Hashtable { { "name", "LocalDmsServer" }, { "port", 50010 }, { "bindTo", "127.0.0.1" } }, null);
				ChannelServices.RegisterChannel(_channel, false);
				_remote = new DmsServer.SocketServer { Files = Files };
				RemotingServices.Marshal(_remote, "SocketServer2");
			}
		}

		private void Serve()
		{
			while (_http.IsListening)
			{
				HttpListenerContext ctx;
				try { ctx = _http.GetContext(); } catch { return; }
				byte[] body;
				using (var ms = new MemoryStream()) { ctx.Request.InputStream.CopyTo(ms); body = ms.ToArray(); }
				var reply = Answer(ctx.Request.HttpMethod, ctx.Request.RawUrl, body);
				ctx.Response.OutputStream.Write(reply, 0, reply.Length);
				ctx.Response.Close();
			}
		}

		private byte[] Answer(string method, string url, byte[] body)
		{
			var utf8 = Encoding.UTF8;
			if (url.StartsWith("/api/customerservers?name=127"))
				return utf8.GetBytes("[{\"transportType\":\"" + _transport + "\",\"name\":\"127\"}]");
			if (url.StartsWith("/SolrifenNavigator.NavigatorWebService.svc/"))
			{
				// key~~~prog~data or key~~~path~[bytes 0x00]
				int cut = -1;
				for (int n = 0; n < 4; n++) cut = Array.IndexOf(body, (byte)'~', cut + 1);
				var path = utf8.GetString(body, 0, cut).Split('~')[3];
				LastKey = utf8.GetString(body, 0, cut).Split('~')[0];
				var rest = body.Skip(cut + 1).ToArray();
				switch (url.Substring(url.LastIndexOf('/') + 1))
				{
					case "CallProg": return utf8.GetBytes(path + "\r" + utf8.GetString(rest));
					case "WriteFile": Files[path] = rest.Take(rest.Length - 1).ToArray(); return new byte[0];
					case "ReadFile": return Files[path];
					default: return utf8.GetBytes(Files[path].Length.ToString());
				}
			}
			if (url == "/api/callprog")
			{
				var call = JObject.Parse(utf8.GetString(body));
				return utf8.GetBytes(call["ProgramName"] + "\r" + call["ProgramParameters"]);
			}
			if (url == "/api/files")
			{
				var file = JObject.Parse(utf8.GetString(body));
				Files[(string)file["DestinationFilePath"]] = Convert.FromBase64String((string)file["FileContent"]);
				return new byte[0];
			}
			var name = WebUtility.UrlDecode(url.Substring("/api/files/".Length).Replace("/filesize", ""));
			return utf8.GetBytes(url.EndsWith("/filesize") ? Files[name].Length.ToString() : Convert.ToBase64String(Files[name]));
		}

		public void Dispose()
		{
			_http.Stop();
			if (_channel == null) return;
			RemotingServices.Disconnect(_remote);
			ChannelServices.UnregisterChannel(_channel);
		}
	}
}

// The remoting server checks the type name the client asks for, so the test's server object bears
// the DMS server's name (DmsServer.SocketServer) and the members the socket transport calls.
namespace DmsServer
{
	internal sealed class SocketServer : MarshalByRefObject
	{
		public Dictionary<string, byte[]> Files;
		public string CallProg(string prog, string progParams) => prog + "þ" + progParams;
		public void WriteFile(string path, byte[] data) => Files[path] = data;
		public byte[] ReadFile(string path) => Files[path];
		public byte[] ReadFile(string path, int offset, int length) => Files[path].Skip(offset).Take(length).ToArray();
		public long GetFileSize(string path) => Files[path].Length;
		public override object InitializeLifetimeService() => null;
	}
}
