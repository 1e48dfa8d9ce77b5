namespace Plugins.Master.Common
{
    /// <summary>
    /// Addresses of the outside services the plug-ins call. Each defaults to the address the code
    /// calls, and can be set to point a service elsewhere (an http address gets a plain http
    /// binding).
    /// </summary>
    public static class PluginSettings
    {
        public static string DmsServiceAddress { get; set; } = "https://navigator-services.example/DmsNavigator.NavigatorWebService.svc/";
        public static string CapHpiValuationAddress { get; set; } = "https://soap.cap.co.uk/vrm/capvrm.asmx";
        public static string CapHpiIdentificationAddress { get; set; } = "https://soap.cap.co.uk/Vehicles/CapVehicles.asmx";
        public static string CapHpiNewVehicleDataAddress { get; set; } = "https://soap.cap.co.uk/Nvd/CapNvd.asmx";
        public static string ExperianAddress { get; set; } = "https://www.automotivemxin.com/soap/service.asmx";
        public static string ExperianVrmLookupAddress { get; set; } = "https://www.automotivemxin.com/soap/v1.0/service.asmx";
        public static string AutoTraderLeadsAuthenticationAddress { get; set; } = "https://staging-services.dealer-auth.example/api/authentication/";

        /// <summary>
        /// True when the address is an https address, so the generated bindings pick their transport.
        /// </summary>
        public static bool IsHttps(string address) => new System.Uri(address).Scheme == System.Uri.UriSchemeHttps;
    }
}
