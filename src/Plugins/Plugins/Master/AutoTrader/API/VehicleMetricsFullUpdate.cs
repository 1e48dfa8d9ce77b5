/*
 * Bundles a VehicleBaseUpdate, features, a float Condition and a LocationDetails point. Condition
 * is not nullable, so an unset value reads 0.
 */
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class VehicleMetricsFullUpdate
    {
        public VehicleBaseUpdate Vehicle { get; set; }

        public List<VehicleFeature> Features { get; set; }

        public float Condition { get; set; }

        public LocationDetails Location { get; set; }
    }
}
