/*
 * Holds a page of lead records as a tree of plain property classes. LeadsSummary carries the
 * Result array, the paging counts in Pager and the error fields. Each Result nests a Contact and
 * an Advert, and the Advert's VehicleLead describes the car.
 */
using System;

namespace Plugins.Master.AutoTrader.API
{
    /// <summary>
    /// Success data and error details sit on one object, so a caller has to check errorCode,
    /// errorMessage, code and message as well as results. On a new instance results is null until
    /// it is assigned.
    /// </summary>
    public class LeadsSummary
    {
        public Result[] results { get; set; }
        public Pager pager { get; set; }
        public string errorCode { get; set; }
        public string errorMessage { get; set; }
        public string code { get; set; }
        public string message { get; set; }
    }

    public class Pager
    {
        /// <summary>
        /// These are plain ints, so an unset pager reads as zero pages and zero elements rather
        /// than as missing.
        /// </summary>
        public int size { get; set; }
        public int totalElements { get; set; }
        public int totalPages { get; set; }
        public int number { get; set; }
    }

    public class Result
    {
        public string id { get; set; }
        public string retailerId { get; set; }
        public string status { get; set; }
        /// <summary>
        /// createdDate and updatedDate are non-nullable, so an unset value reads as
        /// DateTime.MinValue instead of null.
        /// </summary>
        public DateTime createdDate { get; set; }
        public DateTime updatedDate { get; set; }
        public Contact contact { get; set; }
        public Advert advert { get; set; }
    }

    public class Contact
    {
        public string firstName { get; set; }
        public string surname { get; set; }
        public string telephone { get; set; }
    }

    public class Advert
    {
        public string stockReference { get; set; }
        public VehicleLead vehicle { get; set; }
    }

    public class VehicleLead
    {
        public string make { get; set; }
        public string model { get; set; }
        public string derivative { get; set; }
        public string vrm { get; set; }
    }

    public class LeadsSummaryArguments
    {
        private string retailerId { get; set; }
        private string status { get; set; }
        private DateTime fromDate { get; set; }
        private DateTime toDate { get; set; }
        private int page { get; set; }
        private int pageSize { get; set; }
    }
}
