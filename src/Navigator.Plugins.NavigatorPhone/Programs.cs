namespace Navigator.Plugins.NavigatorPhone
{
    /// <summary>
    /// Names of the server programs the phone plug-in calls by name. They must match the server
    /// exactly.
    /// </summary>
    public static class Programs
    {
        /// <summary>
        /// The phone systems the dealer has set up: transport types in attribute 1, the provider
        /// DLLs in attribute 2.
        /// </summary>
        public static string GetPhoneSettings()
        {
            return "WIN.PHONE.SETTINGS.GET";
        }
    }
}
