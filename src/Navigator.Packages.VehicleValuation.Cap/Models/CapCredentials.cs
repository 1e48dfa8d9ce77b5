/*
 * Holds the subscriber id and password sent with each CapService call, and the endpoint it
 * connects to.
 */
namespace Navigator.Packages.VehicleValuation.Cap.Models
{
    public class CapCredentials
    {
        public int SubscriberId { get; set; }
        public string Password { get; set; }
        public string ServiceAddress { get; set; } = "https://soap.cap.co.uk/vrm/capvrm.asmx";
    }
}
