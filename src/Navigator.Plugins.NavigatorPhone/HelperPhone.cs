/*
 * Turns a number into local form: spaces are removed, and if the input starts with a plus, its
 * first three characters become a zero, so "+44 20 7" becomes "0207".
 */
using System;
using System.Windows.Forms;
using Navigator.Plugins.NavigatorPhone.Models.Config;

namespace Navigator.Plugins.NavigatorPhone
{
    internal static class HelperPhone
    {
        public static string convertNumber(string phonenum)
        {
            string num = phonenum.Replace(" ", "");
            if (phonenum.StartsWith("+"))
            {
                num = num.Substring(3);
                num = "0" + num;
            }
            return num;
            
        }
    }
}
