/*
 * Tests the phone plug-in against a DMS listener that answers from _replies by program name, with
 * a logged-in user. A SynchronizationContext queues posted work until Pump or RunPosted runs it on
 * the test thread. One test rings StandInPhoneProvider and checks the pop-up built from the
 * customer and job replies, one clicks a row of MultipleRecords, and one runs the Utilities menu
 * entry and fills the configuration form from a timer. Dispose disconnects the provider, deletes
 * the saved settings, disposes open forms and restores the shared state.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using DorleVo;
using Navigator.Core.Common;
using Navigator.Core.Common.Session_Management;
using Navigator.NavigatorPhone.Core;
using Navigator.Plugins.NavigatorPhone;
using Navigator.Plugins.NavigatorPhone.Models;
using Navigator.Plugins.NavigatorPhone.Models.Config;
using Navigator.Plugins.NavigatorPhone.Views;
using PhoneProvider;
using Xunit;

namespace Navigator.Tests
{
	/// <summary>
	/// The phone plug-in (038): the DMS server is a listener on 127.0.0.1 (the client's
	/// setting DmsServerAddress), the session is as a granted login leaves it, and the phone system
	/// is the stand-in provider DLL the plug-in loads by name.
	/// </summary>
	[Collection("AppData")]
	public class NavigatorPhoneTests : IDisposable
	{
		/// <summary>
		/// Captured before the constructor replaces Global.DmsUser, so Dispose can restore it.
		/// </summary>
		private readonly Extensions.User _user = Extensions.Global.DmsUser;
		/// <summary>
		/// The field initializer runs before the constructor installs PumpedContext, so this holds
		/// the previous context.
		/// </summary>
		private readonly SynchronizationContext _context = SynchronizationContext.Current;
		/// <summary>
		/// Static and shared: PumpedContext enqueues here and RunPosted drains the queue.
		/// </summary>
		private static readonly ConcurrentQueue<Action> Posted = new ConcurrentQueue<Action>();
		private readonly LoopbackHttpServer _dms;
		private readonly Dictionary<string, string> _replies = new Dictionary<string, string>
		{
			["WIN.PHONE.SETTINGS.GET"] = "STANDIN\nOTHER\rPhoneProvider.dll\nOther.dll",
			// Attributes 1-2 are headings; one customer row: id, title, first name, surname.
			["POPULATE.CUSTOMER.TABLE"] = "\r\rC100\nMR\nJOHN\nSMITH",
			// Type 1 is a workshop job (id, status, date in, date out, receptionist, customer), 0 a sales enquiry.
			["WIN.GET.CUSTOMER.WORKSHOPJOBS"] = "1\nJ500\nIN PROGRESS\n20000\n20001\nBOB\nC100\r0\nE77\n20000\nSUE\nC100",
		};

		public NavigatorPhoneTests()
		{
			// The program name is field 2 of the '~'-split body, up to ':'. Short bodies and
			// unknown programs get an empty 200.
			_dms = new LoopbackHttpServer((m, p, body) =>
			{
				var f = body.Split(new[] { '~' }, 4);
				return (200, f.Length == 4 && _replies.TryGetValue(f[2].Split(':')[0], out var reply) ? reply : "");
			});
			var settings = (System.Configuration.ApplicationSettingsBase)Type.GetType("DorleVo.My.MySettings, DorleVo").GetProperty("Default").GetValue(null);
			settings["DmsServerAddress"] = _dms.Url;
			NavigatorSessionManager.LegacyHandShake(new ConnectionSettings { DmsServerName = "127.0.0.1", IsSecure = true, WebserverQty = 3, SelectedWebServer = 1 });
			NavigatorSessionManager.Login(NavigatorSessionManager.GetCurrentSession().Settings);
			Extensions.Global.DmsUser = new Extensions.User { StaffNo = "7", BranchNo = "1", CompanyNo = "01", GlobalSessionId = "session-7", LoggedIn = true };
			// AutoInstall is turned off before the context is set, so forms created later do not
			// replace PumpedContext.
			WindowsFormsSynchronizationContext.AutoInstall = false;
			SynchronizationContext.SetSynchronizationContext(new PumpedContext());
		}

		public void Dispose()
		{
			// The null-conditional is needed because Provider is unset in tests that never
			// connect.
			PhoneCallService.Provider?.Disconnect();
			// Deletes the saved settings so a configuration written by one test does not carry
			// into another.
			File.Delete(PhoneEnvironment.SpecialFolder.CtiDirectory + @"\PhoneSettings.json");
			// ToList copies the collection first, because disposing a form removes it from
			// OpenForms.
			foreach (var form in Application.OpenForms.Cast<Form>().ToList())
				form.Dispose();
			Extensions.Global.DmsUser = _user;
			SynchronizationContext.SetSynchronizationContext(_context);
			WindowsFormsSynchronizationContext.AutoInstall = true;
			_dms.Dispose();
		}

		/// <summary>The UI thread's context: what the plug-in posts back runs on this thread when the test pumps.</summary>
		private sealed class PumpedContext : SynchronizationContext
		{
			public override void Post(SendOrPostCallback d, object state) => Posted.Enqueue(() => d(state));
		}

		/// <summary>
		/// Runs queued callbacks inline on the calling thread, including any that earlier callbacks
		/// queue.
		/// </summary>
		private static void RunPosted()
		{
			while (Posted.TryDequeue(out var posted)) posted();
		}

		/// <summary>
		/// Pumps for up to 30 seconds until found returns non-null, then fails the test if it never
		/// did.
		/// </summary>
		private static T Pump<T>(Func<T> found) where T : class
		{
			var until = DateTime.Now.AddSeconds(30);
			T result;
			while ((result = found()) == null && DateTime.Now < until)
			{
				RunPosted();
				Application.DoEvents();
				Thread.Sleep(10);
			}
			Assert.NotNull(result);
			return result;
		}

		/// <summary>
		/// Reads a private instance field by reflection and throws if no field has that name.
		/// </summary>
		private static T Field<T>(object owner, string name) => (T)owner.GetType().GetField(name, BindingFlags.NonPublic | BindingFlags.Instance).GetValue(owner);

		/// <summary>
		/// Last returns the latest request for prog and throws if none was sent.
		/// </summary>
		private string DmsCall(string prog) => _dms.Requests.Select(r => r.Body.Split(new[] { '~' }, 4)).Where(f => f.Length == 4 && f[2].Split(':')[0] == prog).Select(f => f[3]).Last();

		[Fact]
		public void PopsUpTheCallersCustomerEnquiryAndWorkshopRecordsOnAnIncomingCall()
		{
			PhoneCallService.Connect(new PhoneConfig { AssemblyFullName = "PhoneProvider.dll", TapiLine = "201" });
			((StandInPhoneProvider)PhoneCallService.Provider).Ring("+44 1234 567890");

			var popup = Pump(() => Application.OpenForms.OfType<SingleRecord>().SingleOrDefault());
			// The caller's "+44 1234 567890" must reach the customer search as "01234567890", the
			// fourth '\r' argument.
			Assert.Equal("01234567890", DmsCall("POPULATE.CUSTOMER.TABLE").Split('\r')[3]);
			Assert.Equal("C100", DmsCall("WIN.GET.CUSTOMER.WORKSHOPJOBS"));
			// The caller's name is built from the first name and surname of the customer row.
			Assert.Equal("IncomingCall: JOHN SMITH", Field<Label>(popup, "callerNameLB").Text);
			var jobs = Field<DmsTable>(popup, "wsReport");
			var enquiries = Field<DmsTable>(popup, "seReport");
			// Columns follow the reply after the type field. In "J500\nIN
			// PROGRESS\n20000\n20001\nBOB", column 1 is J500, column 2 is IN PROGRESS and column 5
			// is BOB, and in the enquiry row column 3 is SUE.
			Assert.Equal(("J500", "IN PROGRESS", "BOB"), (jobs.get_data(1, 1), jobs.get_data(1, 2), jobs.get_data(1, 5)));
			Assert.Equal(("E77", "SUE"), (enquiries.get_data(1, 1), enquiries.get_data(1, 3)));
		}

		// Several customers share the caller's number: clicking a row opens that row's customer.
		[Fact]
		public void OpensTheClickedCustomerWhenSeveralShareTheCallersNumber()
		{
			var customers = new List<CustomerSummary> { new CustomerSummary { CustomerId = "C100", FullName = "JOHN SMITH" }, new CustomerSummary { CustomerId = "C200", FullName = "JANE SMITH" } };
			var callers = new MultipleRecords(customers, customers.ToDictionary(c => c.CustomerId, c => new List<Activity>()), AlertType.IncomingCall);
			callers.Show();
			var rows = Field<DmsTable>(callers, "multitable").Controls.OfType<ListView>().Single();
			// Selects the row tagged 2, which the final assert ties to customer C200.
			rows.Items.Cast<ListViewItem>().Single(i => (int)i.Tag == 2).Selected = true;
			using (var dialogs = new System.Windows.Forms.Timer { Interval = 50 })
			{
				// Closes the SingleRecord that the click opens, so the click returns.
				dialogs.Tick += (s, e) => Application.OpenForms.OfType<SingleRecord>().SingleOrDefault()?.Close();
				dialogs.Start();
				// OnClick is protected, so reflection raises the ListView's Click.
				typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(rows, new object[] { EventArgs.Empty });
			}

			Assert.Equal("C200", callers.SelectedCustomer.CustomerId);
		}

		[Fact]
		public void ConnectsTheWorkstationToThePhoneSystemFromTheUtilitiesMenu()
		{
			var item = new DmsObjects.MainMenuBuilder(new DmsObjects.User()).Build().Elements.First(g => g.Text == "Utilities").Elements.First(i => i.Text == "Phone Configuration");
			Assert.True(item.Enabled);
			// The menu item's Tag holds the menu row as a tuple, and its class and method fields
			// name the plug-in entry point.
			var row = ((string Group, string Caption, string DllFile, string ClassName, string Method, string Privilege, string Licence))item.Tag;
			Assert.Equal("Navigator.Plugins.NavigatorPhone.dll", row.DllFile);

			using (var dialogs = new System.Windows.Forms.Timer { Interval = 50 })
			{
				dialogs.Tick += (s, e) =>
				{
					// Posted work is run first because the provider list may be filled by a queued
					// continuation. The tick then returns until the list has items.
					RunPosted();
					var form = Application.OpenForms.OfType<PhoneConfigurationForm>().SingleOrDefault();
					var providers = (ComboBox)form?.Controls.Find("cboProvider", true).Single();
					if (providers == null || providers.Items.Count == 0) return;
					providers.SelectedIndex = 0;
					form.Controls.Find("txtTapiLine", true).Single().Text = "201";
					((Button)form.Controls.Find("btnSave", true).Single()).PerformClick();
				};
				dialogs.Start();
				var entry = typeof(PhoneCallService).Assembly.GetType(row.ClassName, true);
				// The timer must tick while this call is still running, because it is disposed
				// once the using block ends.
				entry.GetMethod(row.Method).Invoke(Activator.CreateInstance(entry), null);
			}

			// The settings program is called with empty arguments.
			Assert.Equal("", DmsCall("WIN.PHONE.SETTINGS.GET"));
			// Reads back the configuration that the form's Save wrote.
			Assert.Equal(("STANDIN", "PhoneProvider.dll", "201"), (PhoneServiceFactory.ReadPhoneConfig().TransportType, PhoneServiceFactory.ReadPhoneConfig().AssemblyFullName, PhoneServiceFactory.ReadPhoneConfig().TapiLine));
			var provider = Assert.IsType<StandInPhoneProvider>(PhoneCallService.Provider);
			Assert.True(provider.Connected);
			Assert.Equal("201", provider.TapiLine);
		}
	}
}
