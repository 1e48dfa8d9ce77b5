/*
 * Records the chosen transport type and whether the transport factory is used.
 */
namespace Navigator.Core.Common
{
    public class TransportSettings
    {
        public TransportType Type { get; set; }
        public bool UsesTransportFactory { get; set; }
    }
}
