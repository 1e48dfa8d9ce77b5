/*
 * Returns the full operating-system version string, with the platform name and version numbers.
 */
using System;

namespace Navigator.Core.Common
{
    public static class MachineParams
    {
        public static string GetOsFamily()
        {
            return Environment.OSVersion.VersionString;
        }
    }
}
