/*
 * Appends tilde-prefixed fields to a StringBuilder and turns the builder's text into a readable
 * stream.
 */
using System.IO;
using System.Text;

namespace Navigator.Core.Common
{
    public static class StringBuilderExtensions
    {
        public static StringBuilder AppendWithTilde(this StringBuilder sb, string toAppend)
        {
            return sb.Append("~" + toAppend);
        }

        public static StringBuilder AppendWithDoubleTilde(this StringBuilder sb, string toAppend)
        {
            return sb.Append("~~" + toAppend);
        }

        public static System.IO.Stream GenerateStreamFromString(this System.Text.StringBuilder stringStream)
        {
            MemoryStream stream = new MemoryStream();
            StreamWriter writer = new StreamWriter(stream);
            writer.Write(stringStream);
            writer.Flush();
            // Flush moves the buffered text into the stream, and rewinding lets reads start at
            // byte 0. The writer is never disposed, so the stream stays open for the caller.
            stream.Position = 0;
            return stream;
        }
    }
}
