/*
 * Runs a named routine on a given server with string parameters, returning a list of string
 * arrays.
 */
using System.Collections.Generic;
using System.Threading.Tasks;
using System.Net.Http;
using System.Net.Http.Headers;

namespace Plugins.Master.Common
{
    public interface IDmsService
    {
        Task<List<string[]>> CallServerRoutineAsync(string serverAddress, string routine, List<string> routineParams);
    }
}
