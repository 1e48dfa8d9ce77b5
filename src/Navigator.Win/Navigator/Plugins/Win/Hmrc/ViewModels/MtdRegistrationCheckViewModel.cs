/*
 * DevExpress POCO view model for Making Tax Digital setup. When the "MTD" licence check is false,
 * it calls WIN.ENABLE.MTD with a record that has no fields set, and otherwise does nothing. The
 * other method opens a fixed help page through Process.Start.
 */
using DevExpress.Mvvm.DataAnnotations;
using DorleVo;
using System.Diagnostics;

namespace Navigator.Plugins.Win.Hmrc.ViewModels
{
    [POCOViewModel]
    public class MtdRegistrationCheckViewModel
    {
        private readonly clsDmsData _dms;

        public MtdRegistrationCheckViewModel() => _dms = new clsDmsData();

        public void EnableMakingTaxDigital()
        {
            if (!(bool)_dms.hasLicence("MTD")) 
            {
                _dms.CreateRecordOnly("inputparams");
                _dms.CallProg("WIN.ENABLE.MTD", _dms.get_record("inputparams"));
            }
        }

        public void RedirectToSignupLink() => Process.Start("http://manual.example/index.html?making-tax-digital2.asp");
    }
}
