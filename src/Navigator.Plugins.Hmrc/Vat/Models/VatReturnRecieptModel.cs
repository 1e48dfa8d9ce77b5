/*
 * Holds a return receipt; with no JSON attributes, property names serialise unchanged.
 */
namespace Navigator.Plugins.Hmrc.Vat.Models
{
    public class VatReturnRecieptModel
    {
        public string PeriodKey { get; set; }
        public string DateSubmitted { get; set; }
        public string RecieptId { get; set; }
    }
}
