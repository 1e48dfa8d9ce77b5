/*
 * Formats a DateTime as zero-padded year-month-day text, dropping the time.
 */
using System;

namespace Navigator.Plugins.Hmrc
{
    public static class DateExtensions
    {
        public static string ToHmrcFormat(this DateTime inputDate)
        {
            return inputDate.ToString("yyyy-MM-dd");
        }
    }
}
