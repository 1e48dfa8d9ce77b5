using System.Collections.Generic;

namespace Navigator.Core.Common
{
    /// <summary>
    /// The row/column form of DmsData the look-up services read server replies with: row is the
    /// 1-based attribute (the first when not given), column the 1-based value (0: the whole row).
    /// </summary>
    public static class DynamicArrayRowExtention
    {
        public static string DmsData(this List<string[]> data, int row = 1, int column = 0)
        {
            return data.DmsData(am: row, vm: column);
        }
    }
}
