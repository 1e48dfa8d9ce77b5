using System;
using System.IO;
using System.Threading.Tasks;
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2
{
    public class ApiExtensions
    {
        /// <Summary>
        /// Deserializes a stream response into a templated type
        /// </Summary>
        /// <typeparam name="T"></typeparam>
        /// <Param name="stream"></Param>
        /// <returns></returns>
        public static T DeserializeJsonFromStream<T>(Stream stream)
        {
            // A null or unreadable stream yields default(T), which is null for reference types,
            // rather than an exception.
            if (stream == null || !stream.CanRead)
                return default(T);

            // Disposing the reader also closes the stream passed in, so callers cannot read it
            // afterwards.
            using (StreamReader sr = new StreamReader(stream))
            using (JsonTextReader jtr = new JsonTextReader(sr))
            {
                JsonSerializer js = new JsonSerializer();
                return js.Deserialize<T>(jtr);
            }
        }
        /// <Summary>
        /// Convert the stream response to string
        /// </Summary>
        /// <Param name="stream"></Param>
        /// <returns></returns>
        public static async Task<string> StreamToStringAsync(Stream stream)
        {
            string content = null;

            // A null stream gives null content, not an empty string.
            if (stream != null)
                using (StreamReader sr = new StreamReader(stream))
                    content = await sr.ReadToEndAsync();

            return content;
        }
    }

}
