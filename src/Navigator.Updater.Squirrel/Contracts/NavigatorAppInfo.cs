namespace Navigator.Updater.Contracts
{
    /// <summary>
    /// What an update manager needs to know about the installed app and where its releases are.
    /// </summary>
    public class NavigatorAppInfo
    {
        public string ApplicationName { get; set; }

        public string UpdatesPath { get; set; }

        public string RootDirectory { get; set; }

        public string ClientVersion { get; set; }

        public string ServerVersion { get; set; }
    }
}
