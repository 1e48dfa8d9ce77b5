namespace Navigator.Plugins.NavigatorPhone.Models
{
    /// <summary>
    /// A phone system the server offers: its transport type and the provider DLL that drives it.
    /// </summary>
    public class PhoneProviderOption
    {
        public string TransportType { get; set; }

        public string AssemblyFullName { get; set; }
    }
}
