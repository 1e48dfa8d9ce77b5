/*
 * Calls a named routine on the DMS service by posting one text payload to its CallProg endpoint,
 * then splits the text reply into rows of string arrays. The payload starts with serverAddress
 * passed through ToApiKey, then the routine name, then each parameter in list order, appended
 * through the StringBuilder helpers.
 */
using Navigator.Core.Common;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net.Http;
using System.Text;
using System.Threading.Tasks;

namespace Plugins.Master.Common
{
    public class DmsService: IDmsService
    {
        /// <summary>
        /// Call a server routine
        /// </summary>
        /// <param name="serverAddress"></param>
        /// <param name="routine"></param>
        /// <param name="routineParams"></param>
        /// <returns></returns>
        public async Task<List<string[]>> CallServerRoutineAsync(string serverAddress, string routine, List<string> routineParams)
        {
            using (HttpClient client = new HttpClient())
            {
                // Every call goes to the address in PluginSettings; serverAddress reaches the
                // server only inside the payload.
                client.BaseAddress = new Uri(PluginSettings.DmsServiceAddress);

                StringBuilder builder = new StringBuilder();
                builder.Append(serverAddress.ToApiKey()).AppendWithDoubleTilde(routine);
                foreach (string arg in routineParams)
                {
                    builder.AppendWithTilde(arg);
                }

                var httpContentString = new StringContent(builder.ToString());
                try
                {
                    // PostAsync does not throw on an error status, so such a reply body is parsed
                    // like data.
                    HttpResponseMessage response = await client.PostAsync("CallProg", httpContentString);
                    string data = await response.Content.ReadAsStringAsync();

                    return data.SplitAttributes().ToList().BuildValues();
                }
                catch (Exception)
                {
                    // Any exception, from the network or from parsing, becomes one row with one
                    // cell, such as "Error calling routine:WIN.SOLVATIX.RETRIEVE".
                    List<string[]> dataList = new List<string[]>();
                    dataList.Add(new string[] {"Error calling routine:" + routine });
                    return dataList;
                }
            }
        }
    }
}
