namespace Navigator.Packages.VehicleValuation.Cap.Models
{
    /// <summary>
    /// Sent with every SOAP call as the subscriber id and password.
    /// </summary>
    public class CapCredentials
    {
        public int SubscriberId { get; set; }
        public string Password { get; set; }
    }
}
