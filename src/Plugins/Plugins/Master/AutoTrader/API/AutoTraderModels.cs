/*
 * Shapes for JSON exchanged with the AutoTrader API, read and written with Newtonsoft.Json.
 * AccessToken renames snake_case keys with JsonProperty. The other classes rely on property names
 * matching the JSON keys, which Newtonsoft matches case-insensitively when reading. Lead nests
 * advert, vehicle, add-on and link objects, and also carries error fields, so an error body
 * deserialises into the same type with the lead fields left at their defaults.
 */
using Newtonsoft.Json;
using System;

namespace Plugins.Master.AutoTrader.API
{
    public class AccessToken
    {
        [JsonProperty("access_token")]
        public string Key { get; set; }

        /// <summary>
        /// The expiry stays a raw string, and nothing in these models parses it into a time.
        /// </summary>
        [JsonProperty("expires")]
        public string Expires { get; set; }
    }

    /// <summary>
    /// A generic response object for requests made to the AutoTrader clients
    /// </summary>
    public class AutoTraderGenericResponse
    {
        public bool IsSuccessfull { get; set; }
        public string Message { get; set; }
        /// <summary>
        /// Typed as object, so callers must cast it to whatever payload they stored.
        /// </summary>
        public object DataView { get; set; }
        /// <summary>
        /// When a response has no count, this stays 0.
        /// </summary>
        public int TotalResults { get; set; }
    }
    
    /// <summary>
    /// Common Class Serialization Types
    /// </summary>
    public class ErrorWrapper
    {
        /// <summary>
        /// Two pairs of error fields are kept, errorCode/errorMessage and code/message, and a body
        /// may fill either pair.
        /// </summary>
        public string errorCode { get; set; }
        public string errorMessage { get; set; }
        public string code { get; set; }
        public string message { get; set; }
    }

    public class Image : AutoTraderType
    {
        public string ImageId { get; set; }
        public string Href { get; set; }
    }

    public class Lead
    {
        public string retailerId { get; set; }
        public string source { get; set; }
        public bool consent { get; set; }
        public LeadContact contact { get; set; }
        public LeadAdvert advert { get; set; }
        /// <summary>
        /// Null when the JSON has no addOns key, and not an empty array.
        /// </summary>
        public Addon[] addOns { get; set; }
        public string status { get; set; }
        /// <summary>
        /// These are non-nullable, so a missing date reads as DateTime.MinValue.
        /// </summary>
        public DateTime createdDate { get; set; }
        public DateTime updatedDate { get; set; }
        public _Links _links { get; set; }
        public string id { get; set; }
        /// <summary>
        /// These are filled only when the body is an error, and then the lead fields above stay
        /// empty.
        /// </summary>
        public string errorCode { get; set; }
        public string errorMessage { get; set; }
        public string code { get; set; }
        public string message { get; set; }
    }

    public class LeadAdvert
    {
        public string description { get; set; }
        public string stockReference { get; set; }
        public string imageUrl { get; set; }
        public LeadVehicle vehicle { get; set; }
        /// <summary>
        /// A missing price reads as 0, which looks the same as a real zero.
        /// </summary>
        public int price { get; set; }
        public int priceMinusVAT { get; set; }
        public string externalClientReference { get; set; }
    }

    public class LeadVehicle
    {
        public string make { get; set; }
        public string model { get; set; }
        public string derivative { get; set; }
        public string vrm { get; set; }
        public int mileage { get; set; }
        public string type { get; set; }
        public string colour { get; set; }
        public int doors { get; set; }
        public int yearOfManufacture { get; set; }
        public string bodyType { get; set; }
        public string transmission { get; set; }
        public string engineCapacity { get; set; }
        public string fuelType { get; set; }
        public string upholstery { get; set; }
    }

    /// <summary>
    /// Holds hypermedia links: the lead's own href and the href of its messages.
    /// </summary>
    public class _Links
    {
        public Self self { get; set; }
        public Messages messages { get; set; }
    }

    public class Self
    {
        public string href { get; set; }
    }

    public class Messages
    {
        public string href { get; set; }
    }

    /// <summary>
    /// One class holds the fields for several kinds of add-on, and each payload fills only the
    /// fields it carries, leaving the rest at null or 0.
    /// </summary>
    public class Addon
    {
        public string type { get; set; }
        public string vehicleExtras { get; set; }
        public int manufacturerContribution { get; set; }
        public Finance finance { get; set; }
        public Consumervehicle consumerVehicle { get; set; }
        public string workRequired { get; set; }
        public string bookingDate { get; set; }
        public int valuation { get; set; }
        public int retailValuation { get; set; }
        public Location location { get; set; }
        public Appointment appointment { get; set; }
    }

    /// <summary>
    /// Most money amounts here are float, while deposit and onRoadPrice are decimal, so arithmetic
    /// that mixes them needs an explicit conversion.
    /// </summary>
    public class Finance
    {
        public float priceToPay { get; set; }
        public int annualMileage { get; set; }
        public float monthlyFinancePrice { get; set; }
        public string type { get; set; }
        public float monthlyPayment { get; set; }
        public int term { get; set; }
        public decimal deposit { get; set; }
        public float totalCredit { get; set; }
        public float totalPayable { get; set; }
        public float representativeApr { get; set; }
        public float totalInterestPayable { get; set; }
        public float fixedInterestRate { get; set; }
        public float finalPayment { get; set; }
        public float adminFee { get; set; }
        public float optionToPurchaseFee { get; set; }
        public decimal onRoadPrice { get; set; }
        public string termsAndConditions { get; set; }
        public string lender { get; set; }
    }

    /// <summary>
    /// Has the same fields as LeadVehicle but is a separate type, so one cannot be assigned to the
    /// other.
    /// </summary>
    public class Consumervehicle
    {
        public string make { get; set; }
        public string model { get; set; }
        public string derivative { get; set; }
        public string vrm { get; set; }
        public int mileage { get; set; }
        public string type { get; set; }
        public string colour { get; set; }
        public int doors { get; set; }
        public int yearOfManufacture { get; set; }
        public string bodyType { get; set; }
        public string transmission { get; set; }
        public string engineCapacity { get; set; }
        public string fuelType { get; set; }
        public string upholstery { get; set; }
    }

    public class Location
    {
        public string name { get; set; }
        public Address1 address { get; set; }
    }

    public class Appointment
    {
        /// <summary>
        /// The date and times are kept as unparsed strings.
        /// </summary>
        public string date { get; set; }
        public string startTime { get; set; }
        public string endTime { get; set; }
    }
}
