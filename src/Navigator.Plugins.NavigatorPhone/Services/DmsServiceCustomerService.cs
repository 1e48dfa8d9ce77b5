/*
 * Looks up customers by phone number through the POPULATE.CUSTOMER.TABLE program on the inherited
 * _dms object. The search uses the number after HelperPhone.convertNumber, while each returned
 * summary keeps the number as the caller passed it.
 */
using Navigator.Plugins.NavigatorPhone.Models;
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services;

public class DmsServiceCustomerService : DmsServiceBase, IDmsServiceCustomerService
{
   

    public async Task<List<CustomerSummary>> GetCustomerDetailsAsync(string phoneNumber)
    {
        _dms.CreateRecordOnly("SEARCH_PARAMS");
        _dms.CreateRecordOnly("CUSTOMERS");

        _dms.set_data("SEARCH_PARAMS", 4, 0, 0, HelperPhone.convertNumber(phoneNumber));

        _dms.set_record("CUSTOMERS", await _dms.CallProgAsync("POPULATE.CUSTOMER.TABLE", _dms.get_record("SEARCH_PARAMS")));

        List<CustomerSummary> customers = new List<CustomerSummary>();
        var i = _dms.get_Dcount("CUSTOMERS", 0, 0);

       var j= _dms.get_record("CUSTOMERS");

        // Entries below 3 are skipped; for the others, FullName joins attributes 3 and 4 with a
        // space and CustomerId comes from attribute 1.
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

    public void CreateCustomer(string phoneNumber)
    {

    }
}
