using System;
using System.IO;

namespace Navigator.Core.Common
{
    /// <summary>
    /// Represents the Navigator environment.
    /// </summary>
    public static class NavigatorEnvironment
    {
        /// <summary>
        /// Defines a collection of special system folders.
        /// </summary>
        public static class SpecialFolder
        {
            /// <summary>
            /// Gets the DMS temp directory of the current user in the primary partition.
            /// Usually this is "c:\dms\username"
            /// </summary>
            public static string DmsTmpDirectory
            {
                // Uses the root of the system drive, e.g. "C:\" + "dms\" + user name.
                get
                {
                    return Path.GetPathRoot(Environment.GetFolderPath(Environment.SpecialFolder.System)) + "dms\\" + Environment.UserName;
                }
            }
        }

    }
}
