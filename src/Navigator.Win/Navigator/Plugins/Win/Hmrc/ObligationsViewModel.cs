/*
 * Fetches VAT obligations for the VRN held in the injected VAT service's config, filtered by a
 * date range and status, and returns only the obligation list from the response. IsSandbox is
 * copied from that config at construction so a view can decide whether to offer test scenarios.
 * The parameterless constructor leaves the service null, so fetches fail on such an instance.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using DevExpress.Mvvm.DataAnnotations;
using Navigator.Plugins.Hmrc.Vat.Models;
using Navigator.Plugins.Hmrc;

namespace Navigator.Plugins.Win.Hmrc
{
    [POCOViewModel]
    public class ObligationsViewModel
    {
        private readonly IVatService _vatService;
        public readonly bool IsSandbox;

        public ObligationsViewModel()
        {
        }

        public ObligationsViewModel(IVatService vatService)
        {
            _vatService = vatService;
            IsSandbox = _vatService.Config.IsSandbox;
        }

        public async System.Threading.Tasks.Task<List<Obligation>> GetObligationsAsync(string dateFrom, string dateTo, string status)
        {
            // Guards against an instance built with the parameterless constructor.
            if (_vatService == null)
            {
                throw new ArgumentNullException("_vatService");
            }

            var res = await _vatService.RetrieveVatObligationsAsync(_vatService.Config.Vrn, dateFrom, dateTo, status, null);
            return res.Obligations;
        }

        public async System.Threading.Tasks.Task<List<Obligation>> GetObligationsAsync(string dateFrom, string dateTo, string status, List<string> sandBoxHeaders)
        {

            // Every entry is keyed "Gov-Test-Scenario", so the list may hold at most one value:
            // two values throw ArgumentException for the duplicate key, and an empty list sends no
            // header.
            var headers = sandBoxHeaders.ToDictionary(x => "Gov-Test-Scenario", x => x);
            var res = await _vatService.RetrieveVatObligationsAsync(_vatService.Config.Vrn, dateFrom, dateTo, status, headers);
            return res.Obligations;
        }
    }
}
