/*
 * Encodes a server address as an API key by writing each character's code in uppercase hex after a
 * fixed prefix ending in an underscore. It decodes such a key by taking the text after the
 * underscore and reading it two hex digits at a time. Empty, malformed or failing input to the
 * decoder gives null.
 */
using System;
using System.Collections.Generic;

namespace Navigator.Core.Common
{
    public class ApiKeyService : IApiKeyService
    {
        public string GetApiKey(string serverAddress)
        {
            string text = "";
            for (int i = 0; i < serverAddress.Length; i++)
            {
                int value = Convert.ToInt32(serverAddress[i]);
                text = text + $"{value:X}";
            }

            return "aloadofjunk_" + text;
        }

        public string GetServerAddress(string apiKey)
        {
            if (string.IsNullOrEmpty(apiKey))
            {
                return null;
            }

            try
            {
                if (apiKey.Contains("_"))
                {
                    apiKey = apiKey.Split(new string[] { "_" }, StringSplitOptions.None)[1];
                }

                int length = apiKey.Length;
                List<char> toReturn = new List<char>(length / 2 + 1);
                // Each pair of hex digits becomes one character, so "6162" gives "ab". An odd
                // length or a non-hex pair throws, and the catch turns that into null.
                for (int i = 0; i < length; i += 2)
                {
                    char toAppend = Convert.ToChar(int.Parse(apiKey.Substring(i, 2), System.Globalization.NumberStyles.HexNumber));
                    toReturn.Add(toAppend);
                }

                return new string(toReturn.ToArray());
            }
            catch
            {
                return null;
            }
        }
    }
}
