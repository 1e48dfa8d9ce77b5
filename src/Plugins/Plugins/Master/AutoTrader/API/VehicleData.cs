/*
 * Holds the full data gathered for one vehicle: the Vehicle description, MOT tests, features, a
 * detailed check, valuations and retail metrics. VehicleData derives from AutoTraderType, so
 * ResponseWrapper<T> can carry it. VehicleFullCheck gathers flags as bool? alongside lists of
 * keeper changes, plate changes, finance agreements, high-risk markers, odometer readings and
 * previous searches, plus DVLA and police-stolen detail objects. VehicleMetric nests retail
 * supply, demand, market condition, rating and days to sell, each as a one-field float? class.
 */
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class VehicleData : AutoTraderType
    {
        public Vehicle Vehicle { get; set; }
        public List<VehicleMotTestData> MotTests { get; set; }
        public List<VehicleFeature> Features { get; set; }
        public VehicleFullCheck Check { get; set; }
        public VehicleValuation Valuations { get; set; }
        public VehicleMetric VehicleMetrics { get; set; }
    }

    public class VehicleFeature
    {
        /// <summary>
        /// VehicleFeature is shared with VehicleAdvert and the update classes. BasicPrice and
        /// VatPrice are object, so a price has no fixed numeric type.
        /// </summary>
        public string Name { get; set; }
        public string Type { get; set; }
        public string Category { get; set; }
        public object BasicPrice { get; set; }
        public object VatPrice { get; set; }
    }

    public class VehicleFullCheck
    {
        /// <summary>
        /// The flags are bool? and PreviousOwners is int?, so null means not set. In
        /// VehicleBasicCheck the same fields are plain bool and int and default to false and 0.
        /// </summary>
        public object InsuranceWriteoffCategory { get; set; }
        public bool? Scrapped { get; set; }
        public bool? Stolen { get; set; }
        public bool? Imported { get; set; }
        public bool? Exported { get; set; }
        public int? PreviousOwners { get; set; }
        public List<KeeperChange> KeeperChanges { get; set; }
        public bool? HighRisk { get; set; }
        public bool? PrivateFinance { get; set; }
        public bool? TradeFinance { get; set; }
        public bool? MileageDiscrepancy { get; set; }
        public bool? RegistrationChanged { get; set; }
        public bool? ColourChanged { get; set; }
        public DvlaVehicle DvlaVehicle { get; set; }
        public List<V5cs> V5cs { get; set; }
        public PoliceStolenMarker PoliceStolenMarker { get; set; }
        public List<FinanceAgreement> FinanceAgreements { get; set; }
        public List<HighRiskMarker> HighRiskMarkers { get; set; }
        public List<PlateChange> PlateChanges { get; set; }
        /// <summary>
        /// ColourChanges is a list of object, unlike the typed lists beside it, so its items have
        /// no fixed shape.
        /// </summary>
        public List<object> ColourChanges { get; set; }
        public List<OdometerReading> OdometerReadings { get; set; }
        public List<PreviousSearch> PreviousSearches { get; set; }
    }

    public class DvlaVehicle
    {
        public string Make { get; set; }
        public string Model { get; set; }
        public string BodyType { get; set; }
        public string FuelType { get; set; }
        public object TransmissionType { get; set; }
        /// <summary>
        /// EngineCapacityCC and Co2EmissionsGKM are int? here, while Vehicle keeps its engine and
        /// emission figures as object.
        /// </summary>
        public int? EngineCapacityCC { get; set; }
        public string Colour { get; set; }
        public int? Co2EmissionsGKM { get; set; }
        public object DateScrapped { get; set; }
        public object DateExported { get; set; }
    }

    public class PoliceStolenMarker
    {
        public object RecordedDate { get; set; }
        public object PoliceForce { get; set; }
        public object TelephoneNumber { get; set; }
    }

    public class V5cs
    {
        public string IssuedDate { get; set; }
    }

    public class FinanceAgreement
    {
        public string AgreementId { get; set; }
        public string Company { get; set; }
        public string TelephoneNumber { get; set; }
        public string StartDate { get; set; }
        public int? Term { get; set; }
        public string Type { get; set; }
    }

    public class HighRiskMarker
    {
        public string StartDate { get; set; }
        public string Type { get; set; }
        public string ExtraInfo { get; set; }
        public string Company { get; set; }
        public string TelephoneNumber { get; set; }
        public string Reference { get; set; }
    }

    public class PlateChange
    {
        public string CurrentRegistration { get; set; }
        public string PreviousRegistration { get; set; }
        public string StartDate { get; set; }
    }

    public class OdometerReading
    {
        /// <summary>
        /// Performed is a string here but DateTime? in PreviousSearch, so only search times are
        /// typed as dates.
        /// </summary>
        public string Performed { get; set; }
        public string Source { get; set; }
        public int? OdometerReadingMiles { get; set; }
    }

    public class PreviousSearch
    {
        public System.DateTime? Performed { get; set; }
        public string TypeOfBusiness { get; set; }
    }

    public class VehicleMetric
    {
        public MetricRetail Retail { get; set; }
    }

    public class MetricRetail
    {
        public Supply Supply { get; set; }
        public Demand Demand { get; set; }
        public Marketcondition MarketCondition { get; set; }
        public Rating Rating { get; set; }
        public Daystosell DaysToSell { get; set; }
    }

    public class Supply
    {
        /// <summary>
        /// Each metric is wrapped in its own class holding one float? Value, and null means no
        /// figure was set.
        /// </summary>
        public float? Value { get; set; }
    }

    public class Demand
    {
        public float? Value { get; set; }
    }

    public class Marketcondition
    {
        public float? Value { get; set; }
    }

    public class Rating
    {
        public float? Value { get; set; }
    }

    public class Daystosell
    {
        public float? Value { get; set; }
    }
}
