using Newtonsoft.Json;
using System.Net.Http;
using System.Threading.Tasks;

namespace Navigator.Core.Common
{
    public static class HttpContentExtensions
    {
        /// <summary>
        /// Defines an extension method to read and deserialize JSON from
        /// the .NET library
        /// </summary>
        /// <typeparam name="T">The return type</typeparam>
        /// <param name="content">The HttpContent object</param>
        /// <returns>A task with the given type as the result</returns>
        public static async Task<T> ReadAsJsonAsync<T>(this HttpContent content)
        {
            // Reads the entire body as text before deserializing. An empty body deserializes to
            // the default of T.
            var json = await content.ReadAsStringAsync();

            return JsonConvert.DeserializeObject<T>(json);
        }
    }
}
