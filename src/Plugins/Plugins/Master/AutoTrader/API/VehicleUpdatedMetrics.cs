/*
 * Same shape as VehicleMetricsFullUpdate, but with a nullable Condition and a Location type
 * instead of LocationDetails.
 */
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class VehicleUpdatedMetrics
    {
        public VehicleBaseUpdate Vehicle { get; set; }

        public List<VehicleFeature> Features { get; set; }

        public float? Condition { get; set; }

        public Location Location { get; set; }
    }
}
