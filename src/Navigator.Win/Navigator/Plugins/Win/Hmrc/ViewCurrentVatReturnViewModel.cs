/*
 * Backs the current VAT return screen. GetCurrentVatReturnAsync must run first: it finds the
 * earliest-due open obligation, reads the return amounts from the DMS record passed in, and caches
 * the display model and VRN. SubmitVatReturnAsync sends that cached model and builds a receipt.
 * SaveVatReturnReceipt stores the receipt and opens the close-period dialog. Printing packs the
 * return into one delimited reference string for the DMS document function.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using AutoMapper;
using DevExpress.Mvvm;
using DevExpress.Mvvm.POCO;
using Navigator.Plugins.Hmrc;
using Navigator.Plugins.Hmrc.Vat.Models;
using Navigator.Plugins.Win.Hmrc.Models;
using Navigator.Plugins.Win.Hmrc.Repositories;
using Navigator.Plugins.Win.Hmrc.Views;
using DMS = DmsObjects;
using DevExpress.Mvvm.DataAnnotations;
using Navigator.Authentication.Oauth2;
using PrideRel;

namespace Navigator.Plugins.Win.Hmrc
{
    [POCOViewModel]
    public class ViewCurrentVatReturnViewModel
    {
        /// <summary>
        /// Both are set by GetCurrentVatReturnAsync and read by SubmitVatReturnAsync; until then
        /// they are null.
        /// </summary>
        private string _vrn;
        private VatReturnDisplayModel _vatReturnDisplayModel;
        private readonly IVatService _vatService;
        /// <summary>
        /// Raw return record, loaded into the "Report" record for reading and later handed to the
        /// close-period dialog.
        /// </summary>
        private readonly DynamicArray _currentVatReturn;
        private readonly IVatReturnSubmissionReceiptService _receiptService;
        private readonly ITokenRepository _tokenRepository;
        private readonly DMS.User _user;
        private readonly DorleVo.clsDmsData _dms;

        public readonly bool IsSandbox;
        public Obligation CurrentObligation { get; private set; }
        /// <summary>
        /// Virtual so DevExpress POCO view-model generation can supply the service; a plain
        /// instance returns null.
        /// </summary>
        public virtual IDialogService DialogService { get { return null; } }

        public ViewCurrentVatReturnViewModel()
        {
        }

        public ViewCurrentVatReturnViewModel(IVatService taxService, DynamicArray currentVatReturn, IVatReturnSubmissionReceiptService receiptService, ITokenRepository tokenRepository, DMS.User user)
        {
            _vatService = taxService;
            _currentVatReturn = currentVatReturn;
            _receiptService = receiptService;
            _tokenRepository = tokenRepository;
            _user = user;
            _dms = new DorleVo.clsDmsData();
            IsSandbox = _vatService.Config.IsSandbox;

            try
            {
                // The AutoMapper map is process-wide and SubmitVatReturnAsync depends on it; any
                // exception from this call is discarded, so construction does not fail here.
                Mapper.Initialize(cfg => cfg.CreateMap<VatReturnSubmissionResultModel, VatReturnSubmissionReceiptModel>());
            }
            catch (Exception)
            {
            }
        }

        public async Task<VatReturnDisplayModel> GetCurrentVatReturnAsync()
        {
            // Runs first so PeriodKey can be taken from the obligation; with no open obligation,
            // PeriodKey is null.
            await GetCurrentObligationAsync();

            var vatReturn = GetCurrentVatReturn();
            vatReturn.PeriodKey = CurrentObligation?.PeriodKey;
            vatReturn.Vrn = _vatService.Config.Vrn;

            _vrn = vatReturn.Vrn;
            _vatReturnDisplayModel = vatReturn;

            return vatReturn;
        }

        private VatReturnDisplayModel GetCurrentVatReturn()
        {
            // Reads period dates from field 19, values 1 and 2, and the nine amounts from field
            // 18, values 1 to 9, in the order of the properties. decimal.Parse uses the current
            // culture and throws FormatException on an empty or non-numeric value.
            _dms.CreateRecordOnly("Report");

            _dms.set_record("Report", _currentVatReturn);

            return new VatReturnDisplayModel
            {
                PeriodStart = _dms.get_dataDate("Report", 19, 1),
                PeriodEnd = _dms.get_dataDate("Report", 19, 2),
                VatDueSales = decimal.Parse(_dms.get_datamr2("Report", 18, 1)),
                VatDueAcquisitions = decimal.Parse(_dms.get_datamr2("Report", 18, 2)),
                TotalVatDue = decimal.Parse(_dms.get_datamr2("Report", 18, 3)),
                VatReclaimedCurrPeriod = decimal.Parse(_dms.get_datamr2("Report", 18, 4)),
                NetVatDue = decimal.Parse(_dms.get_datamr2("Report", 18, 5)),
                TotalValueSalesExVat = decimal.Parse(_dms.get_datamr2("Report", 18, 6)),
                TotalValuePurchasesExVat = decimal.Parse(_dms.get_datamr2("Report", 18, 7)),
                TotalValueGoodsSuppliedExVat = decimal.Parse(_dms.get_datamr2("Report", 18, 8)),
                TotalAcquisitionsExVat = decimal.Parse(_dms.get_datamr2("Report", 18, 9))
            };
        }

        /// <summary>
        /// Throws if GetCurrentVatReturnAsync has not run, since the cached model is null. The five
        /// VAT amounts go as decimals, while the four ex-VAT totals are converted with
        /// ToRoundedInteger.
        /// </summary>
        public async Task<VatReturnSubmissionReceiptModel> SubmitVatReturnAsync()
        {
            var submittedVatReturn = new VatReturnSubmissionModel
            {
                PeriodKey = _vatReturnDisplayModel.PeriodKey,
                NetVatDue = _vatReturnDisplayModel.NetVatDue,
                TotalVatDue = _vatReturnDisplayModel.TotalVatDue,
                VatDueSales = _vatReturnDisplayModel.VatDueSales,
                VatDueAcquisitions = _vatReturnDisplayModel.VatDueAcquisitions,
                VatReclaimedCurrPeriod = _vatReturnDisplayModel.VatReclaimedCurrPeriod,
                TotalValueGoodsSuppliedExVat = _vatReturnDisplayModel.TotalValueGoodsSuppliedExVat.ToRoundedInteger(),
                TotalValuePurchasesExVat = _vatReturnDisplayModel.TotalValuePurchasesExVat.ToRoundedInteger(),
                TotalValueSalesExVat = _vatReturnDisplayModel.TotalValueSalesExVat.ToRoundedInteger(),
                TotalAcquisitionsExVat = _vatReturnDisplayModel.TotalAcquisitionsExVat.ToRoundedInteger(),
                Finalised = true
            };

            // Relies on the map set up in the constructor to copy the service result into a
            // receipt.
            var vatSubmissionResult = Mapper.Map<VatReturnSubmissionReceiptModel>(await _vatService.SubmitVatReturnForPeriodAsync(_vatService.Config.Vrn, submittedVatReturn, null));

            // Built from the cached VRN and the period key, so VRN "V1" and period key "P1" give
            // "V1.P1".
            vatSubmissionResult.ReceiptId = _vrn + "." + submittedVatReturn.PeriodKey;
            vatSubmissionResult.SubmittedBy = _user.StaffName;

            return vatSubmissionResult;
        }

        public async Task GetCurrentObligationAsync()
        {
            try
            {
                var res = await _vatService.RetrieveOpenVatObligationsAsync(_vatService.Config.Vrn, null);
                var obligations = res.Obligations;

                // Takes the open obligation with the earliest due date. First throws when none has
                // status "O"; that case, a null list or a service failure is caught and leaves
                // CurrentObligation null.
                var openObligations = obligations.Where(obl => obl.Status == "O");
                var obligation = openObligations.OrderBy(obl => obl.Due);

                CurrentObligation = obligation.First();
            }
            catch (Exception )
            {
                
                CurrentObligation = null;
            }


        }

        public bool PrintVatReturn(VatReturnDisplayModel vatReturn)
        {
            // Success means the document call returned a non-empty file name; it uses the
            // "VATRETURN" document and the user's branch number.
            var referenceData = BuildPrintReference(vatReturn, CurrentObligation, _user.StaffName);

            var functions = new DMS.Functions
            {
                Printer = DMS.Functions.PrintType.MultiForm
            };

            var filename = functions.GetDocument("VATRETURN", referenceData, true, _user.BranchNo.ToString(), false);
            return !string.IsNullOrEmpty(filename);
        }

        /// <summary>
        /// Produces 16 values in a fixed order: VRN, the two return dates, obligation start, end
        /// and due, nine amounts, and staff name. The three obligation dates are blank when no
        /// obligation was found, so positions never shift.
        /// </summary>
        public static string BuildPrintReference(VatReturnDisplayModel vatReturn, Obligation obligation, string staffName)
        {
            var printParts = new List<string>
            {
                vatReturn.Vrn,
                vatReturn.PeriodStart,
                vatReturn.PeriodEnd,
                obligation == null ? string.Empty : obligation.Start.ToUkDateString(),
                obligation == null ? string.Empty : obligation.End.ToUkDateString(),
                obligation == null ? string.Empty : obligation.Due.ToUkDateString(),
                ToAmount(vatReturn.VatDueSales),
                ToAmount(vatReturn.VatDueAcquisitions),
                ToAmount(vatReturn.TotalVatDue),
                ToAmount(vatReturn.VatReclaimedCurrPeriod),
                ToAmount(vatReturn.NetVatDue),
                ToAmount(vatReturn.TotalValueSalesExVat),
                ToAmount(vatReturn.TotalValuePurchasesExVat),
                ToAmount(vatReturn.TotalValueGoodsSuppliedExVat),
                ToAmount(vatReturn.TotalAcquisitionsExVat),
                staffName
            };

            // Each value is cleaned first, so no part can add or split fields at the VM separator.
            return string.Join(DorleVo.clsDmsData.VM, printParts.Select(ToReferenceValue));
        }

        private static string ToAmount(decimal value)
        {
            // The invariant culture gives 1234.5m as "1234.50" with a full stop and no grouping,
            // whatever the machine culture.
            return value.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture);
        }

        private static string ToReferenceValue(string value)
        {
            if (string.IsNullOrEmpty(value))
            {
                return string.Empty;
            }

            // Replaces the AM, VM and SVM delimiters with spaces and trims, so a staff name
            // holding VM stays one field; null or empty becomes an empty string.
            return value
                .Replace(DorleVo.clsDmsData.AM, " ")
                .Replace(DorleVo.clsDmsData.VM, " ")
                .Replace(DorleVo.clsDmsData.SVM, " ")
                .Trim();
        }

        public async Task<bool> ResetTokenAsync()
        {
            // Removes the stored token keyed by the configured VRN and returns the repository's
            // result.
            return await _tokenRepository.DeleteTokenAsync(_vatService.Config.Vrn);
        }

        public void SaveVatReturnReceipt(VatReturnSubmissionReceiptModel receipt)
        {
            // The receipt is saved before the dialog opens; the using block disposes the dialog
            // after it closes.
            _receiptService.SaveVatReturnSubmissionReceipt(receipt);

            using (var dlg = new FrmCloseVatPeriodDialog(receipt, _currentVatReturn, _user))
            {
                dlg.ShowDialog();
            }
        }
    }
}
