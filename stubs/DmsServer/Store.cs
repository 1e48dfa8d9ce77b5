// Plain stand-in for the DMS application server: files and items kept in a local folder.
using System;
using System.IO;

namespace DmsServer
{
	public class Store
	{
		public static Store Current = new Store(Path.Combine(Path.GetTempPath(), "DmsServerData"));
		public readonly string Root;
		public Store(string root) { Root = Path.GetFullPath(root); }
		public string CallProg(string prog, string data) { Console.WriteLine(prog); return ""; }
		public void WriteFile(string path, byte[] data) { }
		public byte[] ReadFile(string path, int offset, int length) => new byte[0];
		public long GetFileSize(string path) => 0;
		static void Main(string[] args) { }
	}
}
