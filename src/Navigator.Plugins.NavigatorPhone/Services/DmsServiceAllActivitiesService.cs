/*
 * Finds customers by phone number and gathers their activities by calling named DMS programs
 * through the inherited _dms object. GetCustomerDetailsAsync returns CustomerSummary objects,
 * which getActivities can take to fetch every customer's activities in one request. Each method
 * recreates its records first, so neither depends on the other's leftovers.
 */
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services;

public class DmsServiceAllActivitiesService : DmsServiceBase, IDmsServiceAllActivitiesService
{
    public async Task<List<CustomerSummary>> GetCustomerDetailsAsync(string phoneNumber)
    {
        _dms.CreateRecordOnly("SEARCH_PARAMS");
        _dms.CreateRecordOnly("CUSTOMERS");

        // The number goes into position 4 as given; the customer service first passes it through
        // HelperPhone.convertNumber.
        _dms.set_data("SEARCH_PARAMS", 4, 0, 0, phoneNumber);

        _dms.set_record("CUSTOMERS", await _dms.CallProgAsync("POPULATE.CUSTOMER.TABLE", _dms.get_record("SEARCH_PARAMS")));

        List<CustomerSummary> customers = new List<CustomerSummary>();
        var i = _dms.get_Dcount("CUSTOMERS", 0, 0);

        var j = _dms.get_record("CUSTOMERS");


        // Result entries start at 3, so a count of 5 yields three customers and any count below 3
        // yields an empty list.
        for (int count = 3; count <= i; count++)
        {
            customers.Add(new CustomerSummary
            {
                CustomerId = _dms.get_data("CUSTOMERS", count, 1, 0),
                FullName = $"{_dms.get_data("CUSTOMERS", count, 3, 0)} {_dms.get_data("CUSTOMERS", count, 4, 0)}",
                PhoneNumber = phoneNumber
            });

        }
        return customers;

    }//func



    public async Task<Dictionary<string, List<Activity>>> getActivities(List<CustomerSummary> customers)
    {
        Dictionary<string, List<Activity>> dic = new Dictionary<string, List<Activity>>();

        _dms.CreateRecordOnly("SEARCH_PARAMS");
        _dms.CreateRecordOnly("ACTIVITIES");

        // Ids fill positions 1 upward, and each customer gets an empty list, so every input id is
        // a key even with no activities; a duplicate CustomerId makes Dictionary.Add throw.
        for (int i = 0; i < customers.Count; i++)
        {
            _dms.set_data("SEARCH_PARAMS", i + 1, 0, 0, customers[i].CustomerId);
            var list = new List<Activity>();
            dic.Add(customers[i].CustomerId, list);
        }


        _dms.set_record("ACTIVITIES", await _dms.CallProgAsync("WIN.GET.CUSTOMER.WORKSHOPJOBS", _dms.get_record("SEARCH_PARAMS")));
        int p = _dms.get_Dcount("ACTIVITIES", 0, 0);

        // An empty first entry means no rows, so the lists come back empty.
        if (_dms.get_data("ACTIVITIES", 1, 0, 0) == "")
            return dic;


        for (int i = 1; i <= p; i++)
        {
            Activity activityReport;
            // Attribute 1 chooses the type: 0 builds a SalesEnquirey and any other number a
            // WorkshopJob, each with its own attribute layout; a non-numeric value makes int.Parse
            // throw.
            if (int.Parse(_dms.get_data("ACTIVITIES", i, 1, 0)) == 0)
            {
                activityReport = new SalesEnquirey(
                 _dms.get_data("ACTIVITIES", i, 2, 0),
                 _dms.get_dataDate("ACTIVITIES", i, 3, 0),
                  _dms.get_data("ACTIVITIES", i, 4, 0),
                   _dms.get_data("ACTIVITIES", i, 5, 0));
            }
            else
            {
                activityReport = new WorkshopJob(_dms.get_data("ACTIVITIES", i, 2, 0),
                  _dms.get_data("ACTIVITIES", i, 3, 0),
                  _dms.get_dataDate("ACTIVITIES", i, 4, 0),
                  _dms.get_dataDate("ACTIVITIES", i, 5, 0),
                   _dms.get_data("ACTIVITIES", i, 6, 0),
                    _dms.get_data("ACTIVITIES", i, 7, 0)
                  );
            }
            // Rows whose id was not requested are dropped.
            if (dic.ContainsKey(activityReport.CustId))
            {
                dic[activityReport.CustId].Add(activityReport);

            }

        }
        return dic;

    }//func

}
