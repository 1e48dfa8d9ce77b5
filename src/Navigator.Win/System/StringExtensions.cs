/*
 * Reformats any string DateTime.TryParse accepts under the current culture as dd/MM/yy text; null
 * or unparseable input gives an empty string.
 */
using System;

namespace System
{
    public static partial class StringExtensions
    {
        public static string ToUkDateString(this string inputString)
        {
            if (DateTime.TryParse(inputString, out var result))
            {
                return result.ToString("dd/MM/yy");
            }
            return "";
        }
    }
}
