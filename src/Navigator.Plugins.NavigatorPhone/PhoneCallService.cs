using Microsoft.Extensions.Logging.Abstractions;
using Navigator.Core.Common.Logging;
using Navigator.NavigatorPhone.Core;
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using Navigator.Plugins.NavigatorPhone.Services;
using Navigator.Plugins.NavigatorPhone.UserControls;
using Navigator.Plugins.NavigatorPhone.Views;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading;

namespace Navigator.Plugins.NavigatorPhone
{
    /// <summary>
    /// Keeps the workstation connected to its phone system: loads the provider DLL named in the
    /// phone settings, connects it to the workstation's line and, on every incoming call, looks the
    /// caller up and pops up the caller's records (one customer: SingleRecord; several:
    /// MultipleRecords; none: SingleRecord for the number alone, to create the customer).
    /// </summary>
    public static class PhoneCallService
    {
        private static SynchronizationContext _context;

        public static IPhoneServiceProvider Provider { get; private set; }

        public static PhoneConfig Config { get; private set; }

        /// <summary>
        /// Connects with the saved settings; false when the workstation has none.
        /// </summary>
        public static bool Start()
        {
            var config = PhoneServiceFactory.ReadPhoneConfig();
            if (config == null)
                return false;
            Connect(config);
            return true;
        }

        /// <summary>
        /// Replaces any earlier connection. Calls are handled on the thread that connects (the UI
        /// thread), whichever thread the provider raises them on.
        /// </summary>
        public static void Connect(PhoneConfig config)
        {
            if (Provider != null)
            {
                Provider.IncomingCall -= Provider_IncomingCall;
                Provider.Disconnect();
                Provider = null;
            }
            _context = SynchronizationContext.Current;
            var logger = new ApplicationLogger(ApplicationLogging.LoggerFactory?.CreateLogger("NavigatorPhone") ?? NullLogger.Instance);
            var provider = PhoneServiceFactory.Create(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, config.AssemblyFullName), logger, config.TapiLine);
            provider.IncomingCall += Provider_IncomingCall;
            provider.Connect();
            Config = config;
            Provider = provider;
        }

        private static void Provider_IncomingCall(object sender, CallEventArgs e)
        {
            if (_context != null)
                _context.Post(_ => ShowCaller(e.PhoneNumber), null);
            else
                ShowCaller(e.PhoneNumber);
        }

        private static async void ShowCaller(string phoneNumber)
        {
            var customers = await new DmsServiceCustomerService().GetCustomerDetailsAsync(phoneNumber);
            var activities = customers.Count == 0
                ? new Dictionary<string, List<Activity>>()
                : await new DmsServiceAllActivitiesService().getActivities(customers);

            var alert = new CallPopupAlertControl
            {
                AlertType = AlertType.IncomingCall,
                PhoneNumber = phoneNumber,
                CustomerType = customers.Count == 0 ? CustomerType.Unknown : customers.Count == 1 ? CustomerType.Single : CustomerType.Multiple,
                Data = customers,
                FormDisplaySpeed = Config.AlertFormDisplaySpeed
            };
            alert.Show(null, "Incoming Call", phoneNumber + Environment.NewLine + string.Join(Environment.NewLine, customers.Select(c => c.FullName)));

            if (customers.Count > 1)
                new MultipleRecords(customers, activities, AlertType.IncomingCall).Show();
            else
                new SingleRecord(customers.Count == 1 ? customers[0] : new CustomerSummary { PhoneNumber = phoneNumber }, activities, AlertType.IncomingCall).Show();
        }
    }
}
