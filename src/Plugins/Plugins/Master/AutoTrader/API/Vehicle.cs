/*
 * Describes one vehicle as flat properties, with two nested groups: Oem holds a VehicleOem and
 * Standard holds a Standard. Each group repeats make, model, trim and similar fields at its own
 * level. Identity and descriptive text fields are strings, while most numeric and measured fields
 * are typed object, so they keep whatever value was assigned without a fixed numeric type. Dates
 * such as FirstRegistrationDate are strings, so nothing here checks their format.
 */
namespace Plugins.Master.AutoTrader.API
{
    public class Vehicle
    {
        public string OwnershipCondition { get; set; }
        public string Registration { get; set; }
        public string Vin { get; set; }
        public string EngineNumber { get; set; }
        public string Make { get; set; }
        public string Model { get; set; }
        public string Generation { get; set; }
        public string Derivative { get; set; }
        public string DerivativeId { get; set; }
        public string VehicleType { get; set; }
        public string Trim { get; set; }
        public string BodyType { get; set; }
        public string FuelType { get; set; }
        public string FuelAspiration { get; set; }
        public string FuelDelivery { get; set; }
        public string TransmissionType { get; set; }
        public string Drivetrain { get; set; }
        /// <summary>
        /// The object-typed figures from Seats onward have no fixed type. A reader must check the
        /// runtime type before doing arithmetic with them, and null means nothing was assigned.
        /// </summary>
        public object Seats { get; set; }
        public object Doors { get; set; }
        public object Gears { get; set; }
        public object Cylinders { get; set; }
        public object Valves { get; set; }
        public object StartStop { get; set; }
        public object Co2EmissionGPKM { get; set; }
        public object TopSpeedMPH { get; set; }
        public object ZeroToSixtyMPHSeconds { get; set; }
        public object BadgeEngineSizeLitres { get; set; }
        public object EngineCapacityCC { get; set; }
        public object EnginePowerBHP { get; set; }
        public object EnginePowerPS { get; set; }
        public object EngineTorqueNM { get; set; }
        public object EngineTorqueLBFT { get; set; }
        public object FuelCapacityLitres { get; set; }
        public object FuelEconomyNEDCExtraUrbanMPG { get; set; }
        public object FuelEconomyNEDCUrbanMPG { get; set; }
        public object FuelEconomyNEDCCombinedMPG { get; set; }
        public object FuelEconomyWLTPLowMPG { get; set; }
        public object FuelEconomyWLTPMediumMPG { get; set; }
        public object FuelEconomyWLTPHighMPG { get; set; }
        public object FuelEconomyWLTPExtraHighMPG { get; set; }
        public object FuelEconomyWLTPCombinedMPG { get; set; }
        /// <summary>
        /// The battery fields are strings, unlike the object-typed figures around them, so values
        /// such as charge time or range are kept as text.
        /// </summary>
        public string BatteryChargeTime { get; set; }
        public string BatteryQuickChargeTime { get; set; }
        public string BatteryRangeMiles { get; set; }
        public string BatteryCapacityKWH { get; set; }
        public string BatteryUsableCapacityKWH { get; set; }
        public object LengthMM { get; set; }
        public object HeightMM { get; set; }
        public object WidthMM { get; set; }
        public object WheelbaseMM { get; set; }
        public object MinimumKerbWeightKG { get; set; }
        public object GrossVehicleWeightKG { get; set; }
        public object BootSpaceSeatsUpLitres { get; set; }
        public object BootSpaceSeatsDownLitres { get; set; }
        public string InsuranceGroup { get; set; }
        public string InsuranceSecurityCode { get; set; }
        /// <summary>
        /// Held as a string, so no date format is checked or enforced here.
        /// </summary>
        public string FirstRegistrationDate { get; set; }
        public string Colour { get; set; }
        /// <summary>
        /// Oem and Standard are separate nested objects, and either may be null independently of
        /// the flat fields above.
        /// </summary>
        public VehicleOem Oem { get; set; }
        public Standard Standard { get; set; }
        public object OdometerReadingMiles { get; set; }
        public object MotExpiryDate { get; set; }
        public object WarrantyMonthsOnPurchase { get; set; }
        public object ServiceHistory { get; set; }
        /// <summary>
        /// Plate and YearOfManufacture are strings too, so a year is not checked as a number here.
        /// </summary>
        public string Plate { get; set; }
        public string YearOfManufacture { get; set; }
        public object InteriorCondition { get; set; }
        public object TyreCondition { get; set; }
        public object BodyCondition { get; set; }
        public object PreviousOwners { get; set; }
    }

    /// <summary>
    /// Standard repeats the main descriptive fields (make, model, trim, body, fuel, transmission,
    /// drivetrain, colour) as strings, except Generation and Derivative, which are object.
    /// </summary>
    public class Standard
    {
        public string Make { get; set; }
        public string Model { get; set; }
        public object Generation { get; set; }
        public object Derivative { get; set; }
        public string Trim { get; set; }
        public string BodyType { get; set; }
        public string FuelType { get; set; }
        public string TransmissionType { get; set; }
        public string Drivetrain { get; set; }
        public string Colour { get; set; }
    }
}
