/*
 * Holds process-wide application state and plain data types. Global keeps static references to the
 * current settings, user, connection settings, form handle and forms. InnerSettings, User and
 * FieldServiceAlerts are mutable property bags that do no validation. Extensions.Restore calls the
 * user32 ShowWindow function to restore a form's window and discards any exception. Callers assign
 * every value, and unset string and reference properties read as null.
 */
using System;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Navigator.Core.Common;

namespace Extensions
{
    public sealed class Extensions
    {
        /// <summary>
        /// Restore ignores the returned int; the uint passed as Msg is the show command, such as
        /// SW_RESTORE below.
        /// </summary>
        [DllImport("user32.dll")]
        private static extern int ShowWindow(IntPtr hWnd, uint Msg);

        /// <summary>
        /// Win32 show command that activates the window and, if it is minimized or maximized,
        /// returns it to its normal size and position.
        /// </summary>
        private const uint SW_RESTORE = 0x09;
        private const uint SW_SHOWMAXIMIZED = 3;

        /// <summary>
        /// Reading form.Handle creates the window handle if it does not exist yet, so the native
        /// call always receives a real handle for a live form.
        /// </summary>
        public static void Restore(System.Windows.Forms.Form form)
        {
            try
            {
                ShowWindow(form.Handle, SW_RESTORE);
            }
            catch (Exception ex)
            {
                // The exception is stored in the Visual Basic error state and cleared at once, so
                // a null form, for example, ends Restore without throwing.
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }
    }
    /// <summary>
    /// Record of one alert whose five strings start null and are kept exactly as assigned; the time
    /// and URL text are not parsed.
    /// </summary>
    public class FieldServiceAlerts
    {
        private string code;
        private string desc;
        private string time;
        private string recallStatus;
        private string url;

        public FieldServiceAlerts()
        {
        }

        public string Time1
        {
            get { return time; }
            set { time = value; }
        }
        public string Desc1
        {
            get { return desc; }
            set { desc = value; }
        }
        public string Code1
        {
            get { return code; }
            set { code = value; }
        }
        public string RecallStatus1
        {
            get { return recallStatus; }
            set { recallStatus = value; }
        }
        public string Url1
        {
            get { return url; }
            set { url = value; }
        }
    }


    /// <summary>
    /// Every member is static, so the whole process shares one set of values, and each reference
    /// stays null until some caller assigns it.
    /// </summary>
    public sealed class Global
    {
        private static IntPtr _FormHandle;
        private static System.Windows.Forms.Form _PreviousForm;
        private static string _ClientVersion;
        private static bool _IsOptimised;

        private static InnerSettings _Settings;

        private static User _DmsUser;

        private static ConnectionSettings _DmsConnectionSettings;

        /// <summary>
        /// Sets IsOptimised to false before any member of Global is first used.
        /// </summary>
        static Global()
        {
            IsOptimised = false;
        }

        public static IntPtr FormHandle { get => _FormHandle; set => _FormHandle = value; }
        public static Form PreviousForm { get => _PreviousForm; set => _PreviousForm = value; }
        public static string ClientVersion { get => _ClientVersion; set => _ClientVersion = value; }
        public static bool IsOptimised { get => _IsOptimised; set => _IsOptimised = value; }
        public static InnerSettings Settings { get => _Settings; set => _Settings = value; }
        public static User DmsUser { get => _DmsUser; set => _DmsUser = value; }
        public static ConnectionSettings DmsConnectionSettings { get => _DmsConnectionSettings; set => _DmsConnectionSettings = value; }
    }
    /// <summary>
    /// LastForm and PrevForm hold references to live forms rather than copies, and every property
    /// stays null until it is set.
    /// </summary>
    public class InnerSettings : IInnerSettings
    {

        private string _SystemParameters;
        private string _Skin;
        private Form _LastForm;
        private Form _PrevForm;

        private string _ServerVersion;

        private string _UpgradePath;

        #region Properties
        public string SystemParameters { get => _SystemParameters; set => _SystemParameters = value; }
        public string Skin { get => _Skin; set => _Skin = value; }
        public Form LastForm { get => _LastForm; set => _LastForm = value; }
        public string ServerVersion { get => _ServerVersion; set => _ServerVersion = value; }
        public string UpgradePath { get => _UpgradePath; set => _UpgradePath = value; }
        public Form PrevForm { get => _PrevForm; set => _PrevForm = value; }
        #endregion

        public InnerSettings()
        {

        }
    }
    /// <summary>
    /// LoggedIn starts false; the other fields, dates and shift times included, are plain strings
    /// stored without checks.
    /// </summary>
    public class User : IUser
    {
        private string _BranchNo;
        private string _CompanyNo;
        private string _StaffRecord;
        private string _PrivilegeRecord;
        private bool _LoggedIn = false;
        private string _ShiftStartTime;
        private string _ShiftEndTime;
        private string _StaffNo;
        private string _Licence;

        private string _GlobalSessionId;

        private string _LoginDate;

        private string _StaffName;

        private string _Email;

        private string _Token;



        #region Properties
        public string BranchNo { get => _BranchNo; set => _BranchNo = value; }

        public string CompanyNo { get => _CompanyNo; set => _CompanyNo = value; }

        public string StaffRecord { get => _StaffRecord; set => _StaffRecord = value; }

        public string PrivilegeRecord { get => _PrivilegeRecord; set => _PrivilegeRecord = value; }

        public bool LoggedIn { get => _LoggedIn; set => _LoggedIn = value; }

        public string ShiftStartTime { get => _ShiftStartTime; set => _ShiftStartTime = value; }

        public string ShiftEndTime { get => _ShiftEndTime; set => _ShiftEndTime = value; }

        public string StaffNo { get => _StaffNo; set => _StaffNo = value; }

        public string Licence { get => _Licence; set => _Licence = value; }
        public string GlobalSessionId { get => _GlobalSessionId; set => _GlobalSessionId = value; }
        public string LoginDate { get => _LoginDate; set => _LoginDate = value; }
        public string StaffName { get => _StaffName; set => _StaffName = value; }
        public string Email { get => _Email; set => _Email = value; }
        public string Token { get => _Token; set => _Token = value; }
        #endregion
    }
}
