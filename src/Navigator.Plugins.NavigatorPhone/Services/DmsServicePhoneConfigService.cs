/*
 * Supplies option lists for phone settings: every AlertFormDisplaySpeed value, and the available
 * providers read from the program that Programs.GetPhoneSettings names. The provider call goes
 * through the inherited _dms object.
 */
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using Navigator.Plugins.NavigatorPhone.UserControls;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services;

public class DmsServicePhoneConfigService : DmsServiceBase, IDmsServicePhoneConfigService
{
    public IEnumerable<DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed> GetAlertFormDisplaySpeeds()
    {
        // Enum.GetValues returns the values in order of their underlying numbers.
        return System.Enum.GetValues(typeof(DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed)).Cast<DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed>();
    }

    public async Task<List<PhoneProviderOption>> GetAvailableProvidersAsync()
    {
        _dms.CreateRecordOnly("INPUTPARAMS");
        _dms.CreateRecordOnly("PROVIDERS");

        _dms.set_data("INPUTPARAMS", 1, 0, 0, "");
        _dms.set_record("PROVIDERS", await _dms.CallProgAsync(Programs.GetPhoneSettings(), _dms.get_record("INPUTPARAMS")));



        var providers = new List<PhoneProviderOption>();

        // Providers sit side by side in entries 1 and 2 rather than one per entry: the value count
        // of entry 1 sets the loop, and position i + 1 in entry 1 gives the transport type and in
        // entry 2 the assembly name, so with three values, positions 1 to 3 form three options.
        int providerCount = _dms.get_Dcount("PROVIDERS", 1, 0);
        for (int i = 0; i < providerCount; i++)
        {
            providers.Add(new PhoneProviderOption
            {
                TransportType = _dms.get_data("PROVIDERS", 1, i + 1, 0),
                AssemblyFullName = _dms.get_data("PROVIDERS", 2, i + 1, 0)
            });

        }
        
        return providers;

    }//fucn
}//class
