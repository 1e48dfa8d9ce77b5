/*
 * Stores each access token as a JSON file whose name is the path prefix, then the file id, then
 * ".json". Create and update both serialize the token and overwrite that file, so they behave the
 * same. Retrieve reads and deserializes the file, and returns null when it does not exist. Delete
 * removes the file and reports whether one was there.
 */
using System.IO;
using System.Threading.Tasks;
using Navigator.Authentication.Oauth2.Models;
using Newtonsoft.Json;

namespace Navigator.Authentication.Oauth2
{
    public class JsonTokenRepository : ITokenRepository
    {
        /// <summary>
        /// The prefix is joined with no separator, so a directory prefix must end with its
        /// separator: "tokens/" plus "abc" gives "tokens/abc.json", while "tokens" plus "abc" gives
        /// "tokensabc.json".
        /// </summary>
        private readonly string _path;

        public JsonTokenRepository(string path)
        {
            _path = path;
        }
        public async System.Threading.Tasks.Task<string> CreateTokenAsync(string fileId, AccessToken token)
        {
            var strJson = JsonConvert.SerializeObject(token);
            using (StreamWriter sw = new StreamWriter($"{_path}{fileId}.json"))
            {
                await sw.WriteAsync(strJson);
            }
            return fileId;
        }

        public async Task<bool> DeleteTokenAsync(string fileId)
        {
            if (File.Exists($"{_path}{fileId}.json"))
            {
                await Task.Run(() => File.Delete($"{_path}{fileId}.json"));
                return true;
            }
            return false;
        }

        public async System.Threading.Tasks.Task<AccessToken> RetrieveTokenAsync(string fileId)
        {
            if (File.Exists($"{_path}{fileId}.json")) // file exists
            {
                using (StreamReader sr = new StreamReader($"{_path}{fileId}.json"))
                {
                    return JsonConvert.DeserializeObject<AccessToken>(await sr.ReadToEndAsync());
                }
            }

            return null;
        }

        public async Task<bool> UpdateTokenAsync(string fileId, AccessToken token)
        {
            var strJson = JsonConvert.SerializeObject(token);
            using (StreamWriter sw = new StreamWriter($"{_path}{fileId}.json"))
            {
                await sw.WriteAsync(strJson);
            }
            return true;
        }
    }
}
