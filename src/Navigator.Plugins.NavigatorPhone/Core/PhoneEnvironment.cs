using System;
using System.IO;

namespace Navigator.NavigatorPhone.Core
{
    /// <summary>
    /// Represents the phone plug-in's environment on the workstation.
    /// </summary>
    public static class PhoneEnvironment
    {
        public static class SpecialFolder
        {
            /// <summary>
            /// The folder of the workstation's phone settings (PhoneSettings.json), kept per user:
            /// "dms\username\cti" under the temp folder.
            /// </summary>
            public static string CtiDirectory
            {
                get
                {
                    return Path.Combine(Path.GetTempPath(), "dms", Environment.UserName, "cti");
                }
            }
        }
    }
}
