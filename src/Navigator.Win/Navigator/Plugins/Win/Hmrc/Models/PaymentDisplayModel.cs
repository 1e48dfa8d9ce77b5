/*
 * Row shape for a grid of VAT payments, with DisplayName giving each column's caption.
 */
using System.ComponentModel;

namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class PaymentDisplayModel
    {
        [DisplayName("Payment Received")]
        public string PaymentRecievedDate { get; set; }

        [DisplayName("Payment Amount")]
        public decimal PaymentAmount { get; set; }
    }
}
