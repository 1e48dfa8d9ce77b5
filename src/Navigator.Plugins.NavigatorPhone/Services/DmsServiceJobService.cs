/*
 * Lists jobs for a branch and customer surname by running WIN.WORKS.RECEPTION.SCREEN and reading
 * job numbers and statuses from the result. The search record uses positions 1, 2, 5 and 7; the
 * others stay as created.
 */
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services;

public class DmsServiceJobService : DmsServiceBase, IDmsServiceJobService
{
    public async Task<List<Navigator.Plugins.NavigatorPhone.Models.JobSummary>> GetJobDetailsAsync(string branchNumber, string customerSurname)
    {
        _dms.CreateRecordOnly("SEARCH_PARAMS");
        _dms.CreateRecordOnly("JOBS");

        _dms.set_data("SEARCH_PARAMS", 1, 0, 0, branchNumber);
        _dms.set_data("SEARCH_PARAMS", 2, 0, 0, "1");
        _dms.set_data("SEARCH_PARAMS", 5, 0, 0, customerSurname);
        _dms.set_data("SEARCH_PARAMS", 7, 0, 0, "0");

        _dms.set_record("JOBS", await _dms.CallProgAsync("WIN.WORKS.RECEPTION.SCREEN", _dms.get_record("SEARCH_PARAMS")));
        int jobs = _dms.get_Dcount("JOBS", 0, 0);

        List<Navigator.Plugins.NavigatorPhone.Models.JobSummary> summary = new List<Navigator.Plugins.NavigatorPhone.Models.JobSummary>();

        // As in the other services, rows begin at entry 3; a count of 4 gives two jobs, read from
        // attribute 2 for JobNo and attribute 10 for Status.
        for (int count = 3; count <= jobs; count++)
        {
            summary.Add(new Navigator.Plugins.NavigatorPhone.Models.JobSummary
            {
                JobNo = _dms.get_data("JOBS", count, 2, 0),
                Status = _dms.get_data("JOBS", count, 10, 0),
            });
        }
        return summary;


    }//func
}//class
