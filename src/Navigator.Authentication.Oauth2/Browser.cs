using System.Diagnostics;

namespace Navigator.Authentication.Oauth2
{
    public static class Browser
    {
        /// <summary>
        /// Opens the address in the user's default browser.
        /// </summary>
        public static void OpenBrowser(string url)
        {
            Process.Start(new ProcessStartInfo(url) { UseShellExecute = true });
        }
    }
}
