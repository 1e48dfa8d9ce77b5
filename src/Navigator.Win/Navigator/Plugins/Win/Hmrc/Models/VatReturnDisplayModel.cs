/*
 * Display form of a VAT return: the base class supplies the period key and VAT figures, and this
 * adds the period dates, VRN and four ex-VAT totals.
 */
using Navigator.Plugins.Hmrc.Vat.Models;

namespace Navigator.Plugins.Win.Hmrc.Models
{
    public class VatReturnDisplayModel : BaseVatReturnModel
    {
        public string PeriodEnd { get; set; }
        public string PeriodStart { get; set; }
        public string Vrn { get; set; }
        public decimal TotalValueSalesExVat { get; set; }
        public decimal TotalValuePurchasesExVat { get; set; }
        public decimal TotalValueGoodsSuppliedExVat { get; set; }
        public decimal TotalAcquisitionsExVat { get; set; }
    }
}
