// Plain stand-in for the DMS application server (not in the tree): the remoting object that the socket
// transport (008 SocketTransportDataService) reaches at TCP://<server>:50010/SocketServer2.
// Every call goes to the same Store as the HTTP routes in Program.cs; params and replies carry the marks þ ý ü as they are.
using System;

namespace DmsServer
{
    public class SocketServer : MarshalByRefObject
    {
        public string CallProg(string prog, string progParams)
        {
            Console.WriteLine("CallProg(socket) " + prog);
            return Store.Current.CallProg(Store.ProgName(prog), progParams ?? "");
        }

        public void WriteFile(string path, byte[] data) => Store.Current.WriteFile(path, data ?? new byte[0]);

        public byte[] ReadFile(string path) => Store.Current.ReadFile(path, -1, -1);

        public byte[] ReadFile(string path, int offset, int length) => Store.Current.ReadFile(path, offset, length);

        public long GetFileSize(string path) => Store.Current.GetFileSize(path);

        // The one object lives as long as the program.
        public override object InitializeLifetimeService() => null;
    }
}
