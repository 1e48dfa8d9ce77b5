using System;
using System.IO;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Navigator.Authentication.Oauth2;
using DMS = DmsObjects;

namespace Navigator.Plugins.Win.Hmrc.Views
{
    /// <summary>
    /// The VAT return of the Accounts menu (044 VatReturn.Display): the full VAT report of the
    /// current period (report, journals, post- and back-dated entries, EC sales) and the Making Tax
    /// Digital portal to review and submit it to HMRC.
    /// </summary>
    public class frmVatReturn : XtraForm
    {
        private readonly MtdPortalFactory _portalFactory;
        private readonly ViewFullVatReportsView fullVatReportsView;
        private readonly SimpleButton btnMakingTaxDigital;

        public frmVatReturn()
        {
            // The factory reads the MTD setup and the current VAT return and answers the views'
            // view models, so it is made before the views.
            _portalFactory = new MtdPortalFactory(new DMS.User(), new JsonTokenRepository(TokenFolder()));

            Text = "VAT Return";
            ClientSize = new System.Drawing.Size(1000, 650);
            StartPosition = FormStartPosition.CenterScreen;

            var top = new Panel { Dock = DockStyle.Top, Height = 36 };
            btnMakingTaxDigital = new SimpleButton { Left = 8, Top = 5, Width = 180, Text = "Making Tax Digital (HMRC)" };
            btnMakingTaxDigital.Click += (s, e) => OpenMakingTaxDigital();
            top.Controls.Add(btnMakingTaxDigital);
            fullVatReportsView = new ViewFullVatReportsView { Dock = DockStyle.Fill };
            Controls.Add(fullVatReportsView);
            Controls.Add(top);
        }

        /// <summary>Opens the MTD portal on the current return; it stays the same window each time.</summary>
        public void OpenMakingTaxDigital()
        {
            _portalFactory.CreatePortal().ShowDialog(this);
        }

        /// <summary>
        /// Where the HMRC authorisation is kept between sessions, one file a VAT registration number.
        /// </summary>
        private static string TokenFolder()
        {
            var folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DmsNavigator", "Hmrc");
            Directory.CreateDirectory(folder);
            return folder + Path.DirectorySeparatorChar;
        }
    }
}
