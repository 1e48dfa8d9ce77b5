namespace Navigator.Plugins.NavigatorPhone.Models.Config
{
    /// <summary>
    /// The workstation's phone settings, kept as PhoneSettings.json in the CTI directory: the phone
    /// system chosen, its provider DLL, the line the workstation answers and how fast pop-ups show.
    /// </summary>
    public class PhoneConfig
    {
        public string TransportType { get; set; }

        public string AssemblyFullName { get; set; }

        public string TapiLine { get; set; }

        public DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed AlertFormDisplaySpeed { get; set; }
    }
}
