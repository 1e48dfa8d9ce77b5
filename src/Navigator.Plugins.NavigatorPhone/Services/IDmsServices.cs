using Navigator.Plugins.NavigatorPhone.Models;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace Navigator.Plugins.NavigatorPhone.Services
{
    public interface IDmsServiceCustomerService
    {
        Task<List<CustomerSummary>> GetCustomerDetailsAsync(string phoneNumber);

        void CreateCustomer(string phoneNumber);
    }

    public interface IDmsServiceAllActivitiesService
    {
        Task<List<CustomerSummary>> GetCustomerDetailsAsync(string phoneNumber);

        Task<Dictionary<string, List<Activity>>> getActivities(List<CustomerSummary> customers);
    }

    public interface IDmsServiceEnquiryService
    {
        Task<List<EnquirySummary>> GetEnquirySummariesAsync(string branchNumber, string customerId);
    }

    public interface IDmsServiceJobService
    {
        Task<List<JobSummary>> GetJobDetailsAsync(string branchNumber, string customerSurname);
    }

    public interface IDmsServicePhoneConfigService
    {
        IEnumerable<DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed> GetAlertFormDisplaySpeeds();

        Task<List<PhoneProviderOption>> GetAvailableProvidersAsync();
    }
}
