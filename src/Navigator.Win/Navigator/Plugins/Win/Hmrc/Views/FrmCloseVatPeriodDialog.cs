/*
 * Lets the user close the VAT quarter on the DMS once HMRC has accepted a return. The constructor
 * loads the current return into a DMS record named Report and builds the receipt label from the
 * HMRC receipt and that record. Close Period needs a next period end: it stores that date in a
 * second record, NextEndDate, reads raw values from both records into CloseVatPeriodData, passes
 * them to CloseCurrentPeriod and closes with OK. Cancel or Escape only closes the dialog.
 */
using System;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DorleVo;
using Navigator.Plugins.Win.Hmrc.Models;
using Navigator.Plugins.Win.Hmrc.ViewModels;
using PrideRel;
using DMS = DmsObjects;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    /// <summary>
    /// Shown once HMRC has accepted a return: shows the filing receipt and closes the VAT quarter
    /// on the DMS (WIN.VAT.CLOSE.PERIOD) with the payment, the period end and the next period end.
    /// </summary>
    public class FrmCloseVatPeriodDialog : XtraForm
    {
        /// <summary>
        /// Holds the Report and NextEndDate records for the dialog's life; both the label and the
        /// close read Report from here.
        /// </summary>
        private readonly clsDmsData _dms = new clsDmsData();
        private readonly DMS.User _user;
        private readonly LabelControl lblReceipt;
        private readonly TextEdit tbPaymentReference;
        private readonly TextEdit tbNextPeriodEnd;
        private readonly SimpleButton btnClose;
        private readonly SimpleButton btnCancel;

        public FrmCloseVatPeriodDialog(VatReturnSubmissionReceiptModel receipt, DynamicArray currentVatReturn, DMS.User user)
        {
            _user = user;
            _dms.CreateRecordOnly("Report");
            // The record is created before it is filled, and it must be filled before the label
            // below reads from it.
            _dms.set_record("Report", currentVatReturn);

            Text = "Close Period";
            StartPosition = FormStartPosition.CenterParent;
            FormBorderStyle = FormBorderStyle.FixedDialog;
            ClientSize = new System.Drawing.Size(420, 230);

            lblReceipt = new LabelControl
            {
                Left = 12, Top = 12, AutoSize = true,
                Text = "Receipt " + receipt.ReceiptId + Environment.NewLine +
                       "Form bundle " + receipt.FormBundleIndicator + "   Processed " + receipt.ProcessingDate.ToString("dd/MM/yy HH:mm") + Environment.NewLine +
                       "Period " + _dms.get_dataDate("Report", 19, 1) + " - " + _dms.get_dataDate("Report", 19, 2) + "   Payment " + _dms.get_datamr2("Report", 18, 5)
            };
            Controls.Add(lblReceipt);
            Controls.Add(new LabelControl { Left = 12, Top = 95, Text = "Payment Reference" });
            // The HMRC charge reference prefills the payment reference, with null becoming empty,
            // and the user may change it before closing.
            tbPaymentReference = new TextEdit { Left = 150, Top = 92, Width = 250, Text = receipt.ChargeRefNumber ?? "" };
            Controls.Add(tbPaymentReference);
            Controls.Add(new LabelControl { Left = 12, Top = 130, Text = "Next Period End" });
            tbNextPeriodEnd = new TextEdit { Name = "tbNextPeriodEnd", Left = 150, Top = 127, Width = 120 };
            Controls.Add(tbNextPeriodEnd);
            btnClose = new SimpleButton { Name = "btnClose", Left = 220, Top = 185, Width = 90, Text = "Close Period" };
            btnClose.Click += BtnClose_Click;
            Controls.Add(btnClose);
            // On a modal dialog this DialogResult closes the form, and CancelButton makes Escape
            // do the same.
            btnCancel = new SimpleButton { Left = 320, Top = 185, Width = 80, Text = "Cancel", DialogResult = DialogResult.Cancel };
            Controls.Add(btnCancel);
            CancelButton = btnCancel;
        }

        /// <summary>
        /// If CloseCurrentPeriod throws, the exception leaves this handler before DialogResult is
        /// set, so the dialog stays open.
        /// </summary>
        private void BtnClose_Click(object sender, EventArgs e)
        {
            // Without a next period end date the click does nothing.
            if (tbNextPeriodEnd.Text.Trim() == "")
            {
                return;
            }
            // The typed date is stored the way the DMS keeps dates, like the period end it follows.
            _dms.CreateRecordOnly("NextEndDate");
            _dms.set_dataDate("NextEndDate", 1, 0, 0, tbNextPeriodEnd.Text.Trim());

            new CloseVatPeriodService().CloseCurrentPeriod(new CloseVatPeriodData
            {
                BranchNo = _user.BranchNo.ToString(),
                StaffNo = _user.StaffNo,
                PaymentAmount = _dms.get_data("Report", 18, 5, 0),
                PaymentReference = tbPaymentReference.Text,
                InputVat = _dms.get_data("Report", 18, 4, 0),
                OutputVat = _dms.get_data("Report", 18, 3, 0),
                VatQuarterEndDate = _dms.get_data("Report", 19, 2, 0),
                NextVatQuarterEndDate = _dms.get_data("NextEndDate", 1, 0, 0),
                HighestTransactionNumber = _dms.get_data("Report", 23, 0, 0)
            });
            // OK tells the caller of ShowDialog that the period was closed.
            DialogResult = DialogResult.OK;
            Close();
        }
    }
}
