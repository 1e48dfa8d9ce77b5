/*
 * Fetches VAT liabilities for the VRN in the injected service's config over a date range and
 * returns only the liability list. An overload sends sandbox test-scenario values as request
 * headers, and IsSandbox mirrors the config so a view can choose between the overloads. The
 * parameterless constructor leaves the service null, so fetches fail on that instance.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Mvvm;
using DevExpress.Mvvm.DataAnnotations;
using Navigator.Plugins.Hmrc.Vat.Models;
using DMS = DmsObjects;
using Navigator.Plugins.Hmrc;

namespace Navigator.Plugins.Win.Hmrc
{
    [POCOViewModel]
    public class VatLiabilitiesViewModel
    {
        private readonly IVatService _vatService;
        public readonly bool IsSandbox;

        public VatLiabilitiesViewModel()
        {
        }

        public VatLiabilitiesViewModel(IVatService vatService)
        {
            _vatService = vatService;
            IsSandbox = _vatService.Config.IsSandbox;
        }

        public async System.Threading.Tasks.Task<List<Liability>> GetVatLiabilitesAsync(string dateFrom, string dateTo)
        {
            var res = await _vatService.RetrieveVatLiabilitiesAsync(_vatService.Config.Vrn, dateFrom, dateTo, null);
            return res.Liabilities;
        }

        public async System.Threading.Tasks.Task<List<Liability>> GetVatLiabilitesAsync(string dateFrom, string dateTo, List<string> sandBoxHeaders)
        {

            // Each value becomes a "Gov-Test-Scenario" entry, so more than one value throws on the
            // duplicate key.
            var headers = sandBoxHeaders.ToDictionary(x => "Gov-Test-Scenario", x => x);
            var res = await _vatService.RetrieveVatLiabilitiesAsync(_vatService.Config.Vrn, dateFrom, dateTo, headers);
            return res.Liabilities;
        }

    }
}
