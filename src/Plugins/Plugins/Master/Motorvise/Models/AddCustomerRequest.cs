/*
 * Defines the JSON body for adding a customer to Motorvise: an envelope whose "name" holds the
 * function name and whose "param" object carries salesperson, dealer, customer contact and vehicle
 * fields. Every property has an explicit JsonProperty name, so MotorviseService's snake-case
 * naming strategy leaves these keys as written. MotorviseService serializes with nulls ignored, so
 * string fields left null are left out of the body.
 */
using Newtonsoft.Json;

namespace Plugins.Master.Motorvise.Models
{
    public class AddCustomerRequest
    {
        [JsonProperty(PropertyName = "name")]
        public string FunctionName { get; set; }

        [JsonProperty(PropertyName = "param")]
        public AddCustomerParameters Parameters { get; set; }

    }

    public class AddCustomerParameters
    {
        /// <summary>
        /// The parentheses around these names have no effect on the key.
        /// </summary>
        [JsonProperty(PropertyName = ("sales_email"))]
        public string SalesmanEmail { get; set; }

        [JsonProperty(PropertyName = "sales_site_name")]
        public string DealerName { get; set; }

        [JsonProperty(PropertyName = ("customer_title"))]
        public string CustomerTitle { get; set; }

        [JsonProperty(PropertyName = "customer_alt_title")]
        public string CustomerAltTitle { get; set; }

        [JsonProperty(PropertyName = "customer_first_name")]
        public string CustomerFirstName { get; set; }

        [JsonProperty(PropertyName = "customer_last_name")]
        public string CustomerLastName { get; set; }

        [JsonProperty(PropertyName = "customer_email")]
        public string CustomerEmail { get; set; }

        [JsonProperty(PropertyName = "customer_phone")]
        public string CustomerPhone { get; set; }

        [JsonProperty(PropertyName = "customer_alt_phone")]
        public string CustomerAltPhone { get; set; }

        [JsonProperty(PropertyName = "customer_postcode")]
        public string CustomerPostcode { get; set; }

        [JsonProperty(PropertyName = "customer_house_name_number")]
        public string CustomerHouseNameNumber { get; set; }

        /// <summary>
        /// As a non-nullable int, mileage is always written, as 0 when unset, even though null
        /// fields are dropped.
        /// </summary>
        [JsonProperty(PropertyName = "vehicle_current_mileage")]
        public int VehicleCurrentMileage { get; set; }

        [JsonProperty(PropertyName = "vehicle_purchase_price")]
        public string VehiclePurchasePrice { get; set; }

        /// <summary>
        /// The three enum fields are value types too, so they are always written, with their
        /// default member when unset.
        /// </summary>
        [JsonProperty(PropertyName = "vehicle_usage_type")]
        public UsageType VehicleUsageType { get; set; }

        [JsonProperty(PropertyName = "vehicle_new_used")]
        public VehicleType VehicleNewUsed { get; set; }

        [JsonProperty(PropertyName = "vehicle_make")]
        public string VehicleMake { get; set; }

        [JsonProperty(PropertyName = "vehicle_model")]
        public string VehicleModel { get; set; }

        [JsonProperty(PropertyName = "vehicle_reg")]
        public string VehicleRegistration { get; set; }

        [JsonProperty(PropertyName = "vehicle_warranty")]
        public WarrantyType VehicleWarranty { get; set; }
    }
}
