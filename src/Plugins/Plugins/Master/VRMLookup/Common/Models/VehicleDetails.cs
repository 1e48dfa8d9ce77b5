using System;

namespace Plugins.Master.VRMLookup.Common.Models
{
    /// <summary>
    /// The lookup services fill this model. BodyStyle is set only by the Solvatix lookup, and
    /// DoorPlan only by the Experian lookup.
    /// </summary>
    public class VehicleDetails
    {
        public string Vrm { get; set; }

        public string Make { get; set; }

        public string Model { get; set; }

        public int EngineCapacity { get; set; }

        public string EngineType { get; set; }

        public string Transmission { get; set; }

        public string BodyStyle { get; set; }

        public int YearOfManufacture { get; set; }

        public string VinNumber { get; set; }

        public string EngineNumber { get; set; }

        /// <summary>
        /// Non-nullable, so a missing date stays at DateTime.MinValue.
        /// </summary>
        public DateTime DateFirstRegistered { get; set; }

        public string Colour { get; set; }

        public string DoorPlan { get; set; }

        public string ModelCode { get; set; }
    }
}
