/*
 * Wraps a list of VehicleAdvert objects under one Results property.
 */
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class ListOfAdverts
    {
        public List<VehicleAdvert> Results { get; set; }
    }
}
