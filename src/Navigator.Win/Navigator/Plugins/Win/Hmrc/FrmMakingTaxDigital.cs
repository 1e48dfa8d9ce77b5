/*
 * Hosts the Making Tax Digital screens and builds all of its controls in code. A top strip holds
 * From and To dates and an obligation status, which feed the retrieve methods, and tabs hold the
 * current return view and four grids. The Retrieve button picks a retrieval by the selected tab,
 * and the Previous Returns tab also has its own period key box and View button. Each retrieval
 * runs inside ShowAsync, which shows a progress panel, awaits one view model call, maps the
 * results to display models bound to a grid, and turns any exception into a message box.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraGrid;
using DevExpress.XtraTab;
using Navigator.Plugins.Win.Hmrc.Models;
using Navigator.Plugins.Win.Hmrc.ViewModels;

namespace Navigator.Plugins.Win.Hmrc
{
    /// <summary>
    /// The Making Tax Digital portal that MtdPortalFactory builds: the current VAT return to review
    /// and submit, and HMRC's obligations, liabilities, payments and previously submitted returns
    /// for the dates chosen at the top.
    /// </summary>
    public class FrmMakingTaxDigital : XtraForm
    {
        private readonly ObligationsViewModel _obligationsViewModel;
        private readonly VatLiabilitiesViewModel _liabilitiesViewModel;
        private readonly ViewVatPaymentsViewModel _paymentsViewModel;
        private readonly ViewPreviousVatReturnViewModel _previousReturnViewModel;

        private readonly DateEdit deFrom;
        private readonly DateEdit deTo;
        private readonly ComboBoxEdit cbStatus;
        private readonly XtraTabControl tabControl;
        private readonly XtraTabPage tabCurrentReturn;
        private readonly XtraTabPage tabObligations;
        private readonly XtraTabPage tabLiabilities;
        private readonly XtraTabPage tabPayments;
        private readonly XtraTabPage tabPreviousReturn;
        /// <summary>
        /// The current return tab holds this view, and the form retrieves nothing for it: the
        /// Retrieve button falls through to obligations when this tab is selected.
        /// </summary>
        private readonly ViewCurrentVatReturnView currentVatReturnView;
        private readonly GridControl gridObligations;
        private readonly GridControl gridLiabilities;
        private readonly GridControl gridPayments;
        private readonly GridControl gridPreviousReturn;
        private readonly TextEdit tbPeriodKey;
        private readonly LabelControl lblReceipt;

        public FrmMakingTaxDigital(ObligationsViewModel obligationsViewModel, VatLiabilitiesViewModel liabilitiesViewModel,
            ViewVatPaymentsViewModel paymentsViewModel, ViewPreviousVatReturnViewModel previousReturnViewModel)
        {
            _obligationsViewModel = obligationsViewModel;
            _liabilitiesViewModel = liabilitiesViewModel;
            _paymentsViewModel = paymentsViewModel;
            _previousReturnViewModel = previousReturnViewModel;

            Text = "Making Tax Digital - VAT";
            ClientSize = new System.Drawing.Size(900, 600);
            StartPosition = FormStartPosition.CenterScreen;

            var top = new Panel { Dock = DockStyle.Top, Height = 36 };
            top.Controls.Add(new LabelControl { Left = 8, Top = 10, Text = "From" });
            // From starts a year before today and To starts on today, so the first Retrieve covers
            // the last twelve months.
            deFrom = new DateEdit { Left = 50, Top = 6, Width = 110, DateTime = DateTime.Today.AddYears(-1) };
            top.Controls.Add(deFrom);
            top.Controls.Add(new LabelControl { Left = 170, Top = 10, Text = "To" });
            deTo = new DateEdit { Left = 195, Top = 6, Width = 110, DateTime = DateTime.Today };
            top.Controls.Add(deTo);
            top.Controls.Add(new LabelControl { Left = 320, Top = 10, Text = "Status" });
            cbStatus = new ComboBoxEdit { Left = 370, Top = 6, Width = 60 };
            // Empty lists every obligation; O open ones only, F fulfilled ones only.
            cbStatus.Properties.Items.AddRange(new object[] { "", "O", "F" });
            top.Controls.Add(cbStatus);
            var btnRetrieve = new SimpleButton { Left = 445, Top = 5, Width = 90, Text = "Retrieve" };
            // The async lambda is a void event handler, but failures inside the view model calls
            // are caught by ShowAsync and reach the user as a message box.
            btnRetrieve.Click += async (s, e) => await RetrieveSelectedAsync();
            top.Controls.Add(btnRetrieve);

            tabControl = new XtraTabControl { Dock = DockStyle.Fill };
            tabCurrentReturn = new XtraTabPage { Text = "Current VAT Return" };
            currentVatReturnView = new ViewCurrentVatReturnView { Dock = DockStyle.Fill };
            tabCurrentReturn.Controls.Add(currentVatReturnView);
            tabObligations = new XtraTabPage { Text = "Obligations" };
            gridObligations = new GridControl { Name = "gridObligations", Dock = DockStyle.Fill };
            tabObligations.Controls.Add(gridObligations);
            tabLiabilities = new XtraTabPage { Text = "Liabilities" };
            gridLiabilities = new GridControl { Name = "gridLiabilities", Dock = DockStyle.Fill };
            tabLiabilities.Controls.Add(gridLiabilities);
            tabPayments = new XtraTabPage { Text = "Payments" };
            gridPayments = new GridControl { Name = "gridPayments", Dock = DockStyle.Fill };
            tabPayments.Controls.Add(gridPayments);
            tabPreviousReturn = new XtraTabPage { Text = "Previous Returns" };
            var previousTop = new Panel { Dock = DockStyle.Top, Height = 60 };
            previousTop.Controls.Add(new LabelControl { Left = 8, Top = 10, Text = "Period Key" });
            tbPeriodKey = new TextEdit { Left = 80, Top = 6, Width = 80 };
            previousTop.Controls.Add(tbPeriodKey);
            var btnView = new SimpleButton { Left = 170, Top = 5, Width = 70, Text = "View" };
            // The key is trimmed here, and RetrievePreviousReturnAsync does nothing for an empty
            // key, so a blank box makes the button a no-op.
            btnView.Click += async (s, e) => await RetrievePreviousReturnAsync(tbPeriodKey.Text.Trim());
            previousTop.Controls.Add(btnView);
            lblReceipt = new LabelControl { Name = "lblReceipt", Left = 8, Top = 36, AutoSize = true };
            previousTop.Controls.Add(lblReceipt);
            gridPreviousReturn = new GridControl { Name = "gridPreviousReturn", Dock = DockStyle.Fill };
            // The Fill grid is added before the Top panel because WinForms docks the later-added
            // control first: the panel takes its strip and the grid fills the rest instead of
            // sitting under it. The form's own controls below follow the same order.
            tabPreviousReturn.Controls.Add(gridPreviousReturn);
            tabPreviousReturn.Controls.Add(previousTop);
            tabControl.TabPages.AddRange(new[] { tabCurrentReturn, tabObligations, tabLiabilities, tabPayments, tabPreviousReturn });

            Controls.Add(tabControl);
            Controls.Add(top);
        }

        /// <summary>The current return's view: review, print, reset the connection and submit.</summary>
        public ViewCurrentVatReturnView CurrentVatReturnView => currentVatReturnView;

        // HMRC takes dates as yyyy-MM-dd.
        private string DateFrom => deFrom.DateTime.ToString("yyyy-MM-dd");
        private string DateTo => deTo.DateTime.ToString("yyyy-MM-dd");

        private async Task RetrieveSelectedAsync()
        {
            // Liabilities, payments and previous returns are retrieved for their own tab, while
            // both the Obligations and the Current VAT Return tabs reach the else branch.
            if (tabControl.SelectedTabPage == tabLiabilities)
                await RetrieveLiabilitiesAsync();
            else if (tabControl.SelectedTabPage == tabPayments)
                await RetrievePaymentsAsync();
            else if (tabControl.SelectedTabPage == tabPreviousReturn)
                await RetrievePreviousReturnAsync(tbPeriodKey.Text.Trim());
            else
            {
                // Switching away from the current return tab makes the obligations grid visible
                // while it fills; on the Obligations tab this assignment changes nothing.
                tabControl.SelectedTabPage = tabObligations;
                await RetrieveObligationsAsync();
            }
        }

        public async Task RetrieveObligationsAsync()
        {
            await ShowAsync(async () =>
            {
                // cbStatus.Text is passed as it stands, so the empty first item asks for
                // obligations of every status.
                var obligations = await _obligationsViewModel.GetObligationsAsync(DateFrom, DateTo, cbStatus.Text);
                // A null answer becomes an empty list, so the grid is cleared rather than left
                // showing the last results. ToList hands the grid a materialised list instead of a
                // lazy query.
                gridObligations.DataSource = (obligations ?? new List<Navigator.Plugins.Hmrc.Vat.Models.Obligation>()).Select(o => new ObligationDisplayModel
                {
                    PeriodKey = o.PeriodKey,
                    StartDate = o.Start.ToUkDateString(),
                    EndDate = o.End.ToUkDateString(),
                    DueDate = o.Due.ToUkDateString(),
                    Status = o.Status,
                    Received = o.Received.ToUkDateString()
                }).ToList();
            });
        }

        public async Task RetrieveLiabilitiesAsync()
        {
            await ShowAsync(async () =>
            {
                var liabilities = await _liabilitiesViewModel.GetVatLiabilitesAsync(DateFrom, DateTo);
                // The null-conditional cuts the whole chain, so a liability with no TaxPeriod
                // shows empty start and end cells instead of throwing.
                gridLiabilities.DataSource = (liabilities ?? new List<Navigator.Plugins.Hmrc.Vat.Models.Liability>()).Select(l => new VatLiabilityDisplayModel
                {
                    TaxPeriodStart = l.TaxPeriod?.From.ToUkDateString(),
                    TaxPeriodEnd = l.TaxPeriod?.To.ToUkDateString(),
                    OutstandingAmount = l.OutstandingAmount,
                    OriginalAmount = l.OriginalAmount,
                    DateDue = l.Due.ToUkDateString()
                }).ToList();
            });
        }

        public async Task RetrievePaymentsAsync()
        {
            await ShowAsync(async () =>
            {
                var payments = await _paymentsViewModel.GetVatPaymentsAsync(DateFrom, DateTo);
                gridPayments.DataSource = (payments ?? new List<Navigator.Plugins.Hmrc.Vat.Models.Payment>()).Select(p => new PaymentDisplayModel
                {
                    PaymentRecievedDate = p.Received.ToUkDateString(),
                    PaymentAmount = p.Amount
                }).ToList();
            });
        }

        /// <summary>Shows a submitted return as HMRC holds it, with the receipt kept when it was filed.</summary>
        public async Task RetrievePreviousReturnAsync(string periodKey)
        {
            // An empty key returns before the progress panel appears, leaving the grid and the
            // receipt label as they were.
            if (string.IsNullOrEmpty(periodKey))
            {
                return;
            }
            // Writing the key back keeps the box in step when another caller passes the key, so a
            // later Retrieve on this tab asks for the same period.
            tbPeriodKey.Text = periodKey;
            await ShowAsync(async () =>
            {
                var vatReturn = await _previousReturnViewModel.GetPreviouslySubmittedVatReturnAsync(periodKey);
                // The single return is wrapped in a one-row list so that the grid has a list to
                // bind to.
                gridPreviousReturn.DataSource = new List<VatReturnDisplayModel> { vatReturn };
                // The receipt is read without awaiting. When there is none the label is blanked,
                // so a receipt from an earlier key never stays beside another period's return.
                var receipt = _previousReturnViewModel.GetPreviouslySubmittedVatReturnReceipt(periodKey);
                lblReceipt.Text = receipt == null ? "" : "Submitted by " + receipt.SubmittedBy + " on " + receipt.DateProcessed +
                    "   Form bundle " + receipt.FormBundleIndicator + "   Charge ref " + receipt.ChargeRefNumber;
            });
        }

        /// <summary>
        /// Every retrieval goes through here, so the progress panel and the error handling live in
        /// one place. The catch takes any exception, so the panel is removed after both success and
        /// failure, and the caller's task completes normally either way.
        /// </summary>
        private async Task ShowAsync(Func<Task> retrieve)
        {
            // The panel is centred on the form and brought above the tabs; CloseProgressPanel
            // removes and disposes of it rather than hiding it.
            this.ShowProgressPanel();
            try
            {
                await retrieve();
            }
            catch (Exception ex)
            {
                MessageBox.Show("Error retrieving from HMRC " + ex.Message);
            }
            this.CloseProgressPanel();
        }
    }
}
