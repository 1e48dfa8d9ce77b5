using System;
using System.Windows.Forms;
using DevExpress.Mvvm.POCO;
using DevExpress.XtraEditors;
using Navigator.Plugins.Win.Hmrc.ViewModels;

namespace Navigator.Plugins.Win.Hmrc.Controls
{
    /// <summary>
    /// Shown before the VAT return when the MTD licence is absent: the business signs up with HMRC
    /// for Making Tax Digital, then switches MTD on here.
    /// </summary>
    public class FrmMtdRegistrationCheck : XtraForm
    {
        private readonly MtdRegistrationCheckViewModel _viewModel;
        private readonly SimpleButton btnSignUp;
        private readonly SimpleButton btnEnable;
        private readonly SimpleButton btnClose;

        public FrmMtdRegistrationCheck()
        {
            _viewModel = ViewModelSource.Create<MtdRegistrationCheckViewModel>();

            Text = "Making Tax Digital";
            StartPosition = FormStartPosition.CenterParent;
            FormBorderStyle = FormBorderStyle.FixedDialog;
            ClientSize = new System.Drawing.Size(440, 150);

            Controls.Add(new LabelControl
            {
                Left = 12, Top = 12, AutoSize = true,
                Text = "VAT returns are submitted to HMRC through Making Tax Digital." + Environment.NewLine +
                       "Sign up with HMRC first, then enable Making Tax Digital."
            });
            btnSignUp = new SimpleButton { Left = 12, Top = 100, Width = 130, Text = "How to sign up" };
            btnSignUp.Click += (s, e) => _viewModel.RedirectToSignupLink();
            Controls.Add(btnSignUp);
            btnEnable = new SimpleButton { Left = 150, Top = 100, Width = 180, Text = "I have signed up: enable MTD" };
            btnEnable.Click += (s, e) =>
            {
                _viewModel.EnableMakingTaxDigital();
                DialogResult = DialogResult.OK;
                Close();
            };
            Controls.Add(btnEnable);
            btnClose = new SimpleButton { Left = 340, Top = 100, Width = 80, Text = "Close", DialogResult = DialogResult.Cancel };
            Controls.Add(btnClose);
            CancelButton = btnClose;
        }
    }
}
