/*
 * Models a stock advert as nested property classes. VehicleAdvert groups the Vehicle, an
 * advertiser id, the Adverts price and status block, Metadata, a feature list and Media. Adverts
 * holds separate one-field price classes for the forecourt, purchase, preparation, stock-in and
 * sold amounts. RetailAdverts holds the supplied and total prices plus the AutoTraderAdvert,
 * AdvertiserAdvert and LocatorAdvert status objects. VehicleAdvertSearchParameters carries search
 * filters, and VehicleAdvertSearchResult returns matching VehicleAdvert items with an optional
 * total count, alongside check, finance and video shapes built the same way.
 */
using System;
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    /// <summary>
    /// VehicleAdvert and VehicleAdvertSearchResult derive from AutoTraderType, which is what lets
    /// ResponseWrapper&lt;T&gt; carry them.
    /// </summary>
    public class VehicleAdvert : AutoTraderType
    {
        public Vehicle Vehicle { get; set; }
        public AdvertiserSummary Advertiser { get; set; }
        public Adverts Adverts { get; set; }
        public Metadata Metadata { get; set; }
        public List<VehicleFeature> Features { get; set; }
        public Media Media { get; set; }
    }

    public class AdvertiserSummary
    {
        public string AdvertiserId { get; set; }
    }

    public class Adverts
    {
        /// <summary>
        /// Each price here is its own class with a single object-typed AmountGBP, so amounts have
        /// no fixed numeric type and a reader has to check the runtime value before using it.
        /// </summary>
        public ForeCourtPrice ForecourtPrice { get; set; }
        public PurchasePrice PurchasePrice { get; set; }
        public PreparationCosts PreparationCosts { get; set; }
        public StockInValue StockInValue { get; set; }
        /// <summary>
        /// SoldDate and BuyerPostcode are typed object, so whatever value was set is held without a
        /// date or string type.
        /// </summary>
        public object SoldDate { get; set; }
        public SoldPrice SoldPrice { get; set; }
        public object BuyerPostcode { get; set; }
        public RetailAdverts RetailAdverts { get; set; }

    }

    public class ForeCourtPrice
    {
        public object AmountGBP { get; set; }
    }

    public class PurchasePrice
    {
        public object AmountGBP { get; set; }
    }

    public class PreparationCosts
    {
        public object AmountGBP { get; set; }
    }

    public class StockInValue
    {
        public object AmountGBP { get; set; }
    }

    public class SoldPrice
    {
        public object AmountGBP { get; set; }
    }

    public class RetailAdverts
    {
        /// <summary>
        /// suppliedPrice and totalPrice both use the shared Price class, while ManufacturerRRP has
        /// its own class with the same single AmountGBP field.
        /// </summary>
        public Price suppliedPrice { get; set; }
        public ManufacturerRrp ManufacturerRRP { get; set; }
        public object vatStatus { get; set; }
        public Price totalPrice { get; set; }
        public object AttentionGrabber { get; set; }
        public object Description { get; set; }
        public object PriceIndicatorRating { get; set; }
        public DisplayOptions DisplayOptions { get; set; }
        /// <summary>
        /// Each status is a separate class holding one string Status, so the three statuses can be
        /// present or null independently.
        /// </summary>
        public AutoTraderAdvert AutotraderAdvert { get; set; }
        public AdvertiserAdvert AdvertiserAdvert { get; set; }
        public LocatorAdvert LocatorAdvert { get; set; }
    }

    public class Price
    {
        public object AmountGBP { get; set; }
    }

    public class ManufacturerRrp
    {
        public object AmountGBP { get; set; }
    }

    public class AutoTraderAdvert
    {
        public string Status { get; set; }
    }

    public class AdvertiserAdvert
    {
        public string Status { get; set; }
    }

    public class LocatorAdvert
    {
        public string Status { get; set; }
    }

    /// <summary>
    /// ExportAdvert and ProfileAdvert have the same one-field Status shape as the status classes
    /// above.
    /// </summary>
    public class ExportAdvert
    {
        public string Status { get; set; }
    }

    public class ProfileAdvert
    {
        public string Status { get; set; }
    }

    public class DisplayOptions
    {
        /// <summary>
        /// Nullable bools give three states per option: true, false, or null when the option was
        /// not set.
        /// </summary>
        public bool? ExcludePreviousOwners { get; set; }
        public bool? ExcludeStrapline { get; set; }
        public bool? ExcludeMot { get; set; }
        public bool? ExcludeWarranty { get; set; }
        public bool? ExcludeInteriorDetails { get; set; }
        public bool? ExcludeTyreCondition { get; set; }
        public bool? ExcludeBodyCondition { get; set; }
    }

    public class Metadata
    {
        public string StockId { get; set; }
        public string SearchId { get; set; }
        /// <summary>
        /// ExternalStockId is a string but ExternalStockReference is object. DateOnForecourt is a
        /// string while the two update times are DateTime?, so only those two timestamps are typed
        /// as dates.
        /// </summary>
        public string ExternalStockId { get; set; }
        public object ExternalStockReference { get; set; }
        public DateTime? LastUpdated { get; set; }
        public DateTime? LastUpdatedByAdvertiser { get; set; }
        /// <summary>
        /// VersionNumber is int?, so a missing version reads as null, not 0.
        /// </summary>
        public int? VersionNumber { get; set; }
        public string LifecycleState { get; set; }
        public string DateOnForecourt  { get; set; }
    }

    public class Media
    {
        public object VideoUrl { get; set; }
        /// <summary>
        /// Images holds Image items, while VideoUrl is object, so its value has no fixed type.
        /// </summary>
        public List<Image> Images { get; set; }
    }

    /// <summary>
    /// Every filter except PageSize, Page and Facets is a string, so numeric ranges such as
    /// MinPrice or MaxManufacturedYear are held as text and not checked as numbers here.
    /// </summary>
    public class VehicleAdvertSearchParameters
    {
        public string SearchType { get; set; }
        public string SearchId { get; set; }
        public string AdvertiserId { get; set; }
        public string AdvertiserSegment { get; set; }
        public string AdvertisingLocation { get; set; }
        public string DerivativeId { get; set; }
        public string Distance { get; set; }
        public string Doors { get; set; }
        public string GroupId { get; set; }
        public string Keywords { get; set; }
        public string MinOdometerReadingMiles { get; set; }
        public string MaxOdometerReadingMiles { get; set; }
        public string OwnershipCondition { get; set; }
        /// <summary>
        /// PageSize and Page are object, so they accept any value type, and null means the value
        /// was not assigned.
        /// </summary>
        public object PageSize { get; set; }
        public object Page { get; set; }
        public string Plate { get; set; }
        public string Postcode { get; set; }
        public string MinPrice { get; set; }
        public string MaxPrice { get; set; }
        public string Registration { get; set; }
        public string Seats { get; set; }
        public string Sort { get; set; }
        public string StandardBodyType { get; set; }
        public string StandardColour { get; set; }
        public string StandardDrivetrain { get; set; }
        public string StandardFuelType { get; set; }
        public string StandardMake { get; set; }
        public string StandardModel { get; set; }
        public string StandardTransmission { get; set; }
        public string StandardTrim { get; set; }
        public string StockId { get; set; }
        public string VehicleType { get; set; }
        public string WriteoffCategory { get; set; }
        public string MinManufacturedYear { get; set; }
        public string MaxManufacturedYear { get; set; }
        public object Facets { get; set; }
    }

    public class VehicleAdvertSearchResult : AutoTraderType
    {
        /// <summary>
        /// Facets here is the class declared below, which has no members, unlike the object-typed
        /// Facets on the search parameters.
        /// </summary>
        public Facets Facets { get; set; }
        public List<VehicleAdvert> Results { get; set; }
        /// <summary>
        /// TotalResults is int?, so null means no total was given rather than zero results.
        /// </summary>
        public int? TotalResults { get; set; }
    }

    public class Facets
    {

    }

    /// <summary>
    /// Check has the same twelve flag names as VehicleFullCheck in VehicleData.cs, but all are
    /// typed object, whereas VehicleFullCheck uses bool? and int? for most of them.
    /// </summary>
    public class Check
    {
        public object ColourChanged { get; set; }
        public object Exported { get; set; }
        public object HighRisk { get; set; }
        public object Imported { get; set; }
        public object InsuranceWriteoffCategory { get; set; }
        public object MileageDiscrepancy { get; set; }
        public object PreviousOwners { get; set; }
        public object PrivateFinance { get; set; }
        public object RegistrationChanged { get; set; }
        public object Scrapped { get; set; }
        public object Stolen { get; set; }
        public object TradeFinance { get; set; }
    }

    /// <summary>
    /// Each money figure is its own one-field class with an object AmountGBP, and
    /// FixedRateInterest, Product, RepresentativeApr and TermMonths are plain object values.
    /// </summary>
    public class AdvertFinance
    {
        public AdminFee AdminFee { get; set; }
        public CustomerDeposit CustomerDeposit { get; set; }
        public FinalPayment FinalPayment { get; set; }
        public object FixedRateInterest { get; set; }
        public MonthlyPayment MonthlyPayment { get; set; }
        public OnRoadPrice OnRoadPrice { get; set; }
        public OptionToPurchaseFee OptionToPurchaseFee { get; set; }
        public object Product { get; set; }
        public object RepresentativeApr { get; set; }
        public object TermMonths { get; set; }
        public TotalAmountPayable TotalAmountPayable { get; set; }
        public TotalCredit TotalCredit { get; set; }
        public TotalInterestPayable TotalInterestPayable { get; set; }
    }

    public class AdminFee
    {
        public object AmountGBP { get; set; }
    }

    public class CustomerDeposit
    {
        public object AmountGBP { get; set; }
    }

    public class FinalPayment
    {
        public object AmountGBP { get; set; }
    }

    public class MonthlyPayment
    {
        public object AmountGBP { get; set; }
    }

    public class OnRoadPrice
    {
        public object AmountGBP { get; set; }
    }

    public class OptionToPurchaseFee
    {
        public object AmountGBP { get; set; }
    }

    public class TotalAmountPayable
    {
        public object AmountGBP { get; set; }
    }

    public class TotalCredit
    {
        public object AmountGBP { get; set; }
    }

    public class TotalInterestPayable
    {
        public object AmountGBP { get; set; }
    }

    /// <summary>
    /// Href and PhotoHref are object, so link values are held without a string type.
    /// </summary>
    public class Video
    {
        public object Href { get; set; }
        public object PhotoHref { get; set; }
    }
}
