/*
 * Fetches enquiry numbers and statuses for one customer by running WIN.CHECK.ENQUIRY.OPEN with a
 * two-position search record. The customer id fills position 1 and a fixed "1" fills position 2.
 */
using Navigator.Plugins.NavigatorPhone.Models;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services;

public class DmsServiceEnquiryService : DmsServiceBase, IDmsServiceEnquiryService
{
    public async Task<List<EnquirySummary>> GetEnquirySummariesAsync(string branchNumber, string customerId)
    {
        _dms.CreateRecordOnly("SEARCH_PARAMS");
        _dms.CreateRecordOnly("ENQUIRIES");

        _dms.set_data("SEARCH_PARAMS", 1, 0, 0, customerId);
        _dms.set_data("SEARCH_PARAMS", 2, 0, 0, "1");

        _dms.set_record("ENQUIRIES", await _dms.CallProgAsync("WIN.CHECK.ENQUIRY.OPEN", _dms.get_record("SEARCH_PARAMS")));
        int enquiries = _dms.get_Dcount("ENQUIRIES", 0, 0);

        List<EnquirySummary> summary = new List<EnquirySummary>();

        // Entries start at 3, so fewer than three returns an empty list; attribute 1 is the
        // enquiry number and attribute 2 the status.
        for (int count = 3; count <= enquiries; count++)
        {
            summary.Add(new EnquirySummary
            {
                EnquiryNo = _dms.get_data("ENQUIRIES", count, 1, 0),
                Status = _dms.get_data("ENQUIRIES", count, 2, 0),
            });
        }
        return summary;



    }//func
}//class
