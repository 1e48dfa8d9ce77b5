/*
 * Holds a single point as float latitude and longitude values.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class LocationDetails
    {
        public float Latitude { get; set; }

        public float Longitude { get; set; }
    }
}
