/*
 * A single request type carries parameters for every new-vehicle-data call, and each call reads
 * only its own subset. CapId and Database are used by all of them, DateFrom and JustCurrent by the
 * date-based lookups, the Include flags only by the options bundle, and Year1 to Year3 only by
 * P11D.
 */
using System;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Models
{
    public class NewVehicleDataRequest
    {
        public string Database { get; set; }
        public int CapId { get; set; }
        public DateTime DateFrom { get; set; }
        public bool JustCurrent { get; set; }
        public bool IncludeDescriptions { get; set; }
        public bool IncludeOptions { get; set; }
        public bool IncludeRelationships { get; set; }
        public bool IncludePacks { get; set; }
        public bool IncludeTechnicals { get; set; }
        public int Year1 { get; set; }
        public int Year2 { get; set; }
        public int Year3 { get; set; }
    }
}
