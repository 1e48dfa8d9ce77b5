/*
 * Row shape for listing HMRC VAT obligations in a grid, where DisplayName sets column captions;
 * PeriodKey and Status have none, so they show under their property names.
 */
using System.ComponentModel;

namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class ObligationDisplayModel
    {
        public string PeriodKey { get; set; }

        [DisplayName("Start Date")]
        public string StartDate { get; set; }

        [DisplayName("End Date")]
        public string EndDate { get; set; }

        [DisplayName("Date Due")]
        public string DueDate { get; set; }

        public string Status { get; set; }

        [DisplayName("Date Fulfilled")]
        public string Received { get; set; }
    }
}
