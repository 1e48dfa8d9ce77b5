/*
 * Cleans a phone string down to its digits, keeping a leading plus if the input held a plus
 * anywhere; for example "+44 (20) 79" becomes "+442079".
 */
using System.Text.RegularExpressions;

namespace Navigator.Plugins.NavigatorPhone.Extensions
{
    public static class Validation
    {
        public static string ToPhoneNumber(this string phoneNumber)
        {
            var hasInternationalCode = phoneNumber.Contains("+");
            phoneNumber = Regex.Replace(phoneNumber, @"\D", "");
            if (hasInternationalCode)
                phoneNumber = "+" + phoneNumber;

            return phoneNumber;
        }
    }
}
