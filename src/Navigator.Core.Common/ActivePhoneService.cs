/*
 * Holds a logger and a DLL name as settable properties.
 */
using Navigator.Core.Common.Logging;

namespace Navigator.Core.Common
{
    public class ActivePhoneService
    {
        public IApplicationLogger Logger { get; set; }

        public string DllName { get; set; }
    }
}
