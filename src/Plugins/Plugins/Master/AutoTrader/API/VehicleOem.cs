/*
 * Holds the description nested under Vehicle.Oem. Only TransmissionType and EngineType are
 * strings; every other field is object, so those values have no fixed type.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class VehicleOem
    {
        public object Make { get; set; }
        public object Model { get; set; }
        public object Derivative { get; set; }
        public object BodyType { get; set; }
        public string TransmissionType { get; set; }
        public object Drivetrain { get; set; }
        public string EngineType { get; set; }
        public object EngineTechnology { get; set; }
        public object EngineMarketing { get; set; }
        public object EditionDescription { get; set; }
        public object Colour { get; set; }
    }
}
