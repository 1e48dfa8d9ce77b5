/*
 * Declares lead-management calls: a paged lead summary, one lead, its messages, posting a message
 * and setting its status.
 */
using System.Collections;
using System.Collections.Generic;
using System.Net.Http;
using System.Net.Http.Headers;
using System.Threading.Tasks;
using Newtonsoft.Json;
using Polly;
using Polly.Retry;
using Polly.Timeout;

namespace Plugins.Master.AutoTrader.API
{
    public interface ILeadManagementApi
    {
        /// <summary>
        /// fromDate defaults to null, unlike the other string filters, which default to empty; page
        /// and pageSize default to zero.
        /// </summary>
        Task<LeadsSummary> GetSummaryAsync(ArrayList optionalParameters, string retailerId = "", string status = "", string fromDate = null, string toDate = "", int page = 0,
            int pageSize = 0);

        Task<Lead> GetLeadAsync(string leadId);

        Task<MessageRawResponse> PostLeadMessageAsync(string leadId, MessageRaw messageToPost);

        Task<List<Message>> GetLeadMessagesAsync(string leadId);

        Task<ErrorWrapper> PutLeadStatusAsync(string leadId, string status);
    }
}
