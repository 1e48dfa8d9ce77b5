// Plain stand-in for the DMS application server: the remoting object the socket transport
// (008 SocketTransportDataService) reaches at TCP://<server>:50010/SocketServer2. Work goes to the same Store as the HTTP side.
using System;

namespace DmsServer
{
	public class SocketServer : MarshalByRefObject
	{
		public string CallProg(string prog, string progParams) => Store.Current.CallProg(prog, progParams);

		public void WriteFile(string path, byte[] data) => Store.Current.WriteFile(path, data);

		public byte[] ReadFile(string path) => Store.Current.ReadFile(path, -1, -1);

		public byte[] ReadFile(string path, int offset, int length) => Store.Current.ReadFile(path, offset, length);

		public long GetFileSize(string path) => Store.Current.GetFileSize(path);

		public override object InitializeLifetimeService() => null;
	}
}
