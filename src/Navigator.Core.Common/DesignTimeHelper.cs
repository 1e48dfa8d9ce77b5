/*
 * Reports whether code is running under a component designer, using LicenseManager's usage mode.
 */
using System.ComponentModel;

namespace Navigator.Core.Common
{
    public static class DesignTimeHelper
    {
        public static bool IsInDesignMode
            => LicenseManager.UsageMode == LicenseUsageMode.Designtime;
    }
}
