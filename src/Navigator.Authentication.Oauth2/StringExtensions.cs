using System;

namespace Navigator.Authentication.Oauth2
{
    public static class StringExtensions
    {
        /// <Summary>
        /// Checks if an url is null or formatted well
        /// </Summary>
        /// <Param name="url"></Param>
        /// <returns></returns>
        public static bool IsNullOrUri(this string url)
        {
            // Null and empty both pass. A non-empty value must be a well-formed absolute URI.
            return string.IsNullOrEmpty(url) || Uri.IsWellFormedUriString(url, UriKind.Absolute);
        }
        /// <Summary>
        /// Checks if a string is null or empty
        /// </Summary>
        /// <Param name="str"></Param>
        /// <returns></returns>
        public static bool IsNull(this string str)
        {
            // Returns true for an empty string as well as for null.
            return string.IsNullOrEmpty(str);
        }
    }
}
