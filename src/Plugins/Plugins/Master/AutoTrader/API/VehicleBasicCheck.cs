/*
 * Holds basic history flags as plain bool and int, which default to false and 0 when unset, plus a
 * list of KeeperChange dates kept as strings.
 */
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class VehicleBasicCheck
    {
        public string InsuranceWriteoffCategory { get; set; }

        public bool Scrapped { get; set; }

        public bool Stolen { get; set; }

        public bool Imported { get; set; }

        public bool Exported { get; set; }

        public int PreviousOwners { get; set; }

        public List<KeeperChange> KeeperChanges { get; set; }
    }

    public class KeeperChange
    {
        public string DateOfLastKeeper { get; set; }
    }
}
