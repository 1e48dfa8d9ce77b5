/*
 * Base for services that record usage. It keeps the customer name and a TrackableApi client.
 * LogUsageAsync sends the service's Name to a routine whose address is built from the customer
 * name.
 */
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Plugins.Master.Common.Tracking
{
    public abstract class TrackableBase : PluginBase , ITrackable
    {
        private readonly TrackableApi _api;
        private readonly string _customerName;

        public TrackableBase(string baseAddress, string customerName)
        {
            _customerName = customerName;
            _api = new TrackableApi(baseAddress);
        }

        public virtual async Task LogUsageAsync()
        {
            var dmsService = new DmsService();

            var parameters = new List<string>() { Name, "", "CAP Valuation" };

            // For example, customer name "north" gives "north.services.example".
            await dmsService.CallServerRoutineAsync($"{_customerName}.services.example", "WIN.SERVICES.LOG", parameters);
        }

    }
}
