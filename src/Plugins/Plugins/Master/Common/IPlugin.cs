/*
 * The minimal plugin contract: each implementation exposes a read-only name.
 */
using CapHpiNewVehicleDataServiceReference;

namespace Plugins.Master.Common
{
    public interface IPlugin
    {
        string Name { get; }
    }
}
