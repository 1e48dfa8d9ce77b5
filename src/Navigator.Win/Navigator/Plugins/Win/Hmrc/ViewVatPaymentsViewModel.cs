/*
 * Fetches VAT payments for the VRN in the injected service's config over a date range and returns
 * only the payment list. An overload sends sandbox test-scenario values as request headers, and
 * IsSandbox mirrors the config for the view. The parameterless constructor leaves the service
 * null, so fetches fail on that instance.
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
    public class ViewVatPaymentsViewModel
    {
        private readonly IVatService _vatService;
        public readonly bool IsSandbox;

        public ViewVatPaymentsViewModel()
        {
        }

        public ViewVatPaymentsViewModel(IVatService vatService)
        {
            _vatService = vatService;
            IsSandbox = _vatService.Config.IsSandbox;
        }

        public async System.Threading.Tasks.Task<List<Payment>> GetVatPaymentsAsync(string dateFrom, string dateTo)
        {
            var res = await _vatService.RetrieveVatPaymentsAsync(_vatService.Config.Vrn, dateFrom, dateTo, null);
            return res.Payments;
        }

        public async System.Threading.Tasks.Task<List<Payment>> GetVatPaymentsAsync(string dateFrom, string dateTo, List<string> sandBoxHeaders)
        {

            // All values share the "Gov-Test-Scenario" key, so a second value throws
            // ArgumentException; an empty list sends no header.
            var headers = sandBoxHeaders.ToDictionary(x => "Gov-Test-Scenario", x => x);
            var res = await _vatService.RetrieveVatPaymentsAsync(_vatService.Config.Vrn, dateFrom, dateTo, headers);
            return res.Payments;
        }
    }
}
