/*
 * Holds the subscriber ID and password sent on each CAP SOAP call.
 */
namespace Plugins.Master.CAP_HPI.Common
{
    public class CapCredentials
    {
        public int SubscriberId { get; set; }
        public string Password { get; set; }
    }
}
