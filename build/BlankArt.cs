// Writes build/BlankArt.resources, the blank placeholder for the forms' missing art (their .resx
// files are not in the tree). Every ImageList key that the designer files read gets a list of
// blank 16x16 images, so the lists' SetKeyName calls find their index; any other key reads as
// Nothing. Run under Mono after changing the key list:
//   mcs build/BlankArt.cs -out:/tmp/BlankArt.exe && mono /tmp/BlankArt.exe build/BlankArt.resources
using System;
using System.IO;
using System.Resources;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;

class BlankArt
{
	// The keys the designer files read as an ImageListStreamer (grep 'GetObject("*.ImageStream")');
	// the most images any list names is 27.
	static readonly string[] Keys = { "imgIcons", "ImageList1", "ImageList2", "imgIcons2", "ilMenu", "imgListViewIcons", "ilNav", "ilDets" };
	const int Images = 32, Size = 16, Columns = 4;

	[Serializable]
	class Streamer : ISerializable
	{
		public byte[] Data;
		public void GetObjectData(SerializationInfo info, StreamingContext context)
		{
			info.SetType(Type.GetType("System.Windows.Forms.ImageListStreamer, System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089", true));
			info.AddValue("Data", Data);
		}
	}

	static byte[] ImageListData()
	{
		// The image list layout: a header, then one bitmap holding the images in rows of four.
		int width = Size * Columns, height = Size * ((Images + Columns - 1) / Columns), row = width * 3;
		var raw = new MemoryStream();
		var w = new BinaryWriter(raw);
		w.Write((ushort)0x4C49); w.Write((ushort)0x101); w.Write((ushort)Images); w.Write((ushort)Images);
		w.Write((ushort)Columns); w.Write((ushort)Size); w.Write((ushort)Size); w.Write(-1); w.Write((ushort)0x18);
		for (int i = 0; i < 4; i++) w.Write((short)-1);
		w.Write((ushort)0x4D42); w.Write(54 + row * height); w.Write(0); w.Write(54);
		w.Write(40); w.Write(width); w.Write(height); w.Write((ushort)1); w.Write((ushort)24); w.Write(0); w.Write(0);
		w.Write(0); w.Write(0); w.Write(0); w.Write(0);
		w.Write(new byte[row * height]);
		w.Flush();
		// Stored run-length coded: "MSFt", then (count, byte) pairs.
		var bytes = raw.ToArray();
		var coded = new MemoryStream();
		coded.Write(new byte[] { 77, 83, 70, 116 }, 0, 4);
		for (int i = 0; i < bytes.Length;)
		{
			int run = 1;
			while (run < 255 && i + run < bytes.Length && bytes[i + run] == bytes[i]) run++;
			coded.WriteByte((byte)run); coded.WriteByte(bytes[i]);
			i += run;
		}
		return coded.ToArray();
	}

	static void Main(string[] args)
	{
		var payload = new MemoryStream();
		new BinaryFormatter().Serialize(payload, new Streamer { Data = ImageListData() });
		using (var writer = new ResourceWriter(args[0]))
			foreach (var key in Keys)
				writer.AddResourceData(key + ".ImageStream", "System.Windows.Forms.ImageListStreamer, System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089", payload.ToArray());
	}
}
