using Newtonsoft.Json;
using System;
using System.IO;
using System.Text;

namespace Navigator.Core.Common
{
    public static class StreamExtensions
    {
        /// <summary>
        /// Read and deserialize Json data from stream
        /// </summary>
        /// <typeparam name="T">Object to deserialize json data into</typeparam>
        /// <param name="stream">Stream being read</param>
        /// <returns>De-serialised object</returns>
        public static T ReadAndDeserializeFromJson<T>(this Stream stream)
        {
            // Rejects null or write-only streams before any reader is created.
            if (stream == null)
                throw new ArgumentNullException("stream");
            if (!stream.CanRead)
                throw new NotSupportedException("Can't read from this stream.");
            // Disposing the reader also closes the caller's stream.
            using (var sreader = new StreamReader(stream))
            using (var reader = new JsonTextReader(sreader))
            {
                var serializer = new JsonSerializer();
                return serializer.Deserialize<T>(reader);
            }
        }

        /// <summary>
        /// Serialise Json data to stream
        /// </summary>
        /// <typeparam name="T">Object to serialise json data</typeparam>
        /// <param name="stream">stream to be written to</param>
        /// <param name="objectToWrite">object to convert to json</param>
        public static void SerializeToJsonAndWrite<T>(this Stream stream, T objectToWrite)
        {
            // Rejects null or read-only streams before any writer is created.
            if (stream == null)
                throw new ArgumentNullException("stream");
            if (!stream.CanWrite)
                throw new NotSupportedException("Can't write to this stream.");
            // leaveOpen is true, so the caller's stream stays usable after the writer is disposed.
            using (var sreader = new StreamWriter(stream, new UTF8Encoding(), 1024, true))
            using (var writer = new JsonTextWriter(sreader))
            {
                var serializer = new JsonSerializer();
                serializer.Serialize(writer, objectToWrite);
                // Flush before the writers are disposed so all JSON reaches the stream.
                writer.Flush();
            }
        }
    }
}
