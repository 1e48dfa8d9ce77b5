/*
 * Loads an already submitted VAT return and its stored receipt for one period. The async method
 * asks IVatService for the return under the configured VRN and maps it into a
 * VatReturnDisplayModel. The receipt method fetches the saved receipt from the receipt repository.
 * Both use the injected services, so they need an instance built with the two-argument
 * constructor.
 */
using DevExpress.Mvvm.DataAnnotations;
using Navigator.Plugins.Hmrc;
using Navigator.Plugins.Win.Hmrc.Models;
using Navigator.Plugins.Win.Hmrc.Repositories;
using System.Threading.Tasks;

namespace Navigator.Plugins.Win.Hmrc.ViewModels
{
    [POCOViewModel]
    public class ViewPreviousVatReturnViewModel
    {
        private readonly IVatService _vatService;
        private readonly IVatReturnSubmissionReceiptService _receiptRepository;

        public ViewPreviousVatReturnViewModel()
        { }

        public ViewPreviousVatReturnViewModel(IVatService vatService, IVatReturnSubmissionReceiptService receiptRepository)
        {
            _vatService = vatService;
            _receiptRepository = receiptRepository;
        }

        public async Task<VatReturnDisplayModel> GetPreviouslySubmittedVatReturnAsync(string periodKey)
        {
            var vatReturn = await _vatService.ViewVatReturnAsync(_vatService.Config.Vrn, periodKey);

            // The period key comes from the argument rather than the fetched return; the VAT
            // figures are copied as they are.
            return new VatReturnDisplayModel()
            {
                PeriodKey = periodKey,
                NetVatDue = vatReturn.NetVatDue,
                TotalVatDue = vatReturn.TotalVatDue,
                VatDueSales = vatReturn.VatDueSales,
                VatDueAcquisitions = vatReturn.VatDueAcquisitions,
                VatReclaimedCurrPeriod = vatReturn.VatReclaimedCurrPeriod,
                TotalValueGoodsSuppliedExVat = (decimal)vatReturn.TotalValueGoodsSuppliedExVat,
                TotalValuePurchasesExVat = (decimal)vatReturn.TotalValuePurchasesExVat,
                TotalValueSalesExVat = (decimal)vatReturn.TotalValueSalesExVat,
                TotalAcquisitionsExVat = (decimal)vatReturn.TotalAcquisitionsExVat
            };
        }

        public VatReturnSubmissionReceiptModel GetPreviouslySubmittedVatReturnReceipt(string periodKey)
        {
            // The repository key is the VRN, a dot and the period key, so VRN 123456789 with
            // period 24A1 looks up "123456789.24A1".
            return _receiptRepository.GetVatReturnSubmissionReceipt(_vatService.Config.Vrn+"."+periodKey);
        }
    }
}
