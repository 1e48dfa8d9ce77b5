/*
 * Drives the MTD VAT portal form end to end against two LoopbackHttpServer instances. One answers
 * DMS program calls from a table keyed by program name, and the other answers HMRC VAT paths with
 * fixed JSON. The constructor stores a granted token for the VRN, points the client's
 * DmsServerAddress at the DMS listener and logs in. OpenPortal then installs a context that only
 * queues posted work, so the test must call Pump or Run for the portal's continuations to run on
 * the test thread. Assertions read both what the portal shows and the request bodies each listener
 * recorded, and Dispose restores the context and user and deletes the token folder.
 */
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;
using System.Windows.Forms;
using Navigator.Authentication.Oauth2;
using Navigator.Authentication.Oauth2.Models;
using Navigator.Core.Common;
using Navigator.Core.Common.Session_Management;
using Navigator.Plugins.Win.Hmrc;
using Navigator.Plugins.Win.Hmrc.Models;
using Navigator.Plugins.Win.Hmrc.Views;
using Xunit;

namespace Navigator.Tests
{
	/// <summary>
	/// The MTD portal (009) as its factory builds it: the DMS server and HMRC are listeners on
	/// 127.0.0.1, the DMS address is the client's setting, HMRC's the MTD setup's, and the session is
	/// as a granted login leaves it, with the business already authorised at HMRC.
	/// </summary>
	[Collection("AppData")]
	public class HmrcPortalTests : IDisposable
	{
		/// <summary>
		/// This VRN keys the stored token, is returned as the branch's VAT number, and appears in
		/// every HMRC path and receipt key.
		/// </summary>
		private const string Vrn = "123456789";
		/// <summary>
		/// Gives each test instance its own token folder, which ends in a separator.
		/// JsonTokenRepository reads and writes tokens there, and Dispose deletes it.
		/// </summary>
		private readonly string _tokens = Path.Combine(Path.GetTempPath(), "mtd-" + Guid.NewGuid().ToString("N")) + Path.DirectorySeparatorChar;
		private readonly LoopbackHttpServer _hmrc = new LoopbackHttpServer(Hmrc);
		private readonly LoopbackHttpServer _dms;
		/// <summary>
		/// Holds the context that was current before OpenPortal replaced it, so Dispose can put it
		/// back.
		/// </summary>
		private SynchronizationContext _context;
		/// <summary>
		/// Static and shared, so continuations queued by PumpedContext wait here until Pump runs
		/// them.
		/// </summary>
		private static readonly ConcurrentQueue<Action> Posted = new ConcurrentQueue<Action>();
		/// <summary>
		/// Captured before the constructor replaces Global.DmsUser, so Dispose can restore the
		/// previous user.
		/// </summary>
		private readonly Extensions.User _user = Extensions.Global.DmsUser;
		private readonly AppDataFolder _appData = new AppDataFolder();

		/// <summary>
		/// The day helper counts days since 1967-12-31, so day(1968, 1, 1) gives "1".
		/// </summary>
		public HmrcPortalTests()
		{
			// Current report: boxes 1-9 in pence (attribute 18), period dates as DMS day numbers (19), report id (20).
			var day = new Func<int, int, int, string>((y, m, d) => (new DateTime(y, m, d) - new DateTime(1967, 12, 31)).Days.ToString());
			// The report array is joined with '\r', so index i becomes attribute i + 1. The value
			// 9876 at index 22 is the one the close-period call is expected to carry at position
			// 8.
			var report = new string[23];
			// The box values are in pence: 100000 is sent to HMRC as vatDueSales 1000.00, box 5's
			// 62000 as netVatDue 620.00, and box 6's 500000 as totalValueSalesExVAT 5000.
			report[17] = "100000\n2000\n102000\n40000\n62000\n500000\n200000\n0\n0";
			report[18] = day(2024, 1, 1) + "\n" + day(2024, 3, 31);
			report[19] = "42";
			report[22] = "9876";
			var replies = new Dictionary<string, string>
			{
				["DMS.TEXT/MTD.SETUP"] = "\n" + _hmrc.Url + "\r8400\r\nclient\r\nsecret\r0",
				["PARAMETERS/BRANCHES.ALL"] = "Main\r\n\n" + Vrn,
				["WIN.VAT.CURRENT.REPORT"] = string.Join("\r", report),
				["WIN.SAVE.HMRC.VATRETURN.SUBMISSION.RECEIPT"] = "1",
				["WIN.GET.HMRC.VATRETURN.SUBMISSION.RECEIPT"] = "Jane Clerk\rXM002610011594\r256660290587\rBANK\r" + day(2024, 4, 10),
			};
			// The request body is split on '~' into at most four fields: field 2 up to ':' is the
			// program name and field 3 holds its arguments. For WIN.READ.ITEM the key is the first
			// two '\r'-separated arguments joined by '/', so "DMS.TEXT\rMTD.SETUP\r..." looks up
			// "DMS.TEXT/MTD.SETUP". Short bodies and unknown keys get an empty 200.
			_dms = new LoopbackHttpServer((m, p, body) =>
			{
				var f = body.Split(new[] { '~' }, 4);
				if (f.Length < 4) return (200, "");
				var prog = f[2].Split(':')[0];
				var key = prog == "WIN.READ.ITEM" ? string.Join("/", f[3].Split('\r').Take(2)) : prog;
				return (200, replies.TryGetValue(key, out var reply) ? reply : "");
			});
			Directory.CreateDirectory(_tokens);
			// Seeds a token with read and write scope, so the portal calls HMRC without an OAuth
			// login. Wait is used because a constructor cannot await.
			new JsonTokenRepository(_tokens).CreateTokenAsync(Vrn, new AccessToken { Token = "granted", RefreshToken = "r1", Scope = "read:vat write:vat" }).Wait();

			// The settings object is reached by reflection through its type name in the DorleVo
			// assembly.
			var settings = (System.Configuration.ApplicationSettingsBase)Type.GetType("DorleVo.My.MySettings, DorleVo").GetProperty("Default").GetValue(null);
			settings["DmsServerAddress"] = _dms.Url;
			NavigatorSessionManager.LegacyHandShake(new ConnectionSettings { DmsServerName = "127.0.0.1", IsSecure = true, WebserverQty = 3, SelectedWebServer = 1 });
			// Login takes the settings that the handshake left on the current session, so the
			// handshake must run first.
			NavigatorSessionManager.Login(NavigatorSessionManager.GetCurrentSession().Settings);
			// StaffName "Jane Clerk" is what the saved and read-back receipts carry.
			Extensions.Global.DmsUser = new Extensions.User { StaffNo = "7", StaffName = "Jane Clerk", BranchNo = "1", CompanyNo = "01", GlobalSessionId = "session-7", LoggedIn = true };
		}

		public void Dispose()
		{
			// Puts back the earlier context and turns AutoInstall on again, undoing what
			// OpenPortal changed.
			SynchronizationContext.SetSynchronizationContext(_context);
			WindowsFormsSynchronizationContext.AutoInstall = true;
			Extensions.Global.DmsUser = _user;
			_hmrc.Dispose();
			_dms.Dispose();
			Directory.Delete(_tokens, true);
			_appData.Dispose();
		}

		/// <summary>
		/// Order matters here: "/obligations?status=O" must be tested before the plain
		/// "/obligations" check, which would also match it. Only a POST ending in /returns gets the
		/// 201 receipt, while GET /returns/{key} gets the past return. Any other path gets the
		/// payments reply.
		/// </summary>
		private static (int, string) Hmrc(string method, string path, string body)
		{
			if (path.Contains("/obligations?status=O")) return (200, "{\"obligations\":[{\"start\":\"2024-01-01\",\"end\":\"2024-03-31\",\"due\":\"2024-05-07\",\"status\":\"O\",\"periodKey\":\"24A1\"}]}");
			if (path.Contains("/obligations")) return (200, "{\"obligations\":[{\"start\":\"2023-10-01\",\"end\":\"2023-12-31\",\"due\":\"2024-02-07\",\"status\":\"F\",\"periodKey\":\"23A4\",\"received\":\"2024-01-20\"}]}");
			if (method == "POST" && path.EndsWith("/returns")) return (201, "{\"processingDate\":\"2024-04-10T09:30:00Z\",\"paymentIndicator\":\"BANK\",\"formBundleNumber\":\"256660290587\",\"chargeRefNumber\":\"XM002610011594\"}");
			if (path.Contains("/returns/")) return (200, "{\"periodKey\":\"23A4\",\"vatDueSales\":900.5,\"totalVatDue\":900.5,\"vatReclaimedCurrPeriod\":300,\"netVatDue\":600.5,\"totalValueSalesExVAT\":4502,\"finalised\":true}");
			if (path.Contains("/liabilities")) return (200, "{\"liabilities\":[{\"taxPeriod\":{\"from\":\"2023-10-01\",\"to\":\"2023-12-31\"},\"type\":\"VAT Return Debit Charge\",\"originalAmount\":600.5,\"outstandingAmount\":100.5,\"due\":\"2024-02-07\"}]}");
			return (200, "{\"payments\":[{\"amount\":500,\"received\":\"2024-02-01\"}]}");
		}

		/// <summary>The UI thread's context: what the portal posts back runs on this thread when the test pumps.</summary>
		private sealed class PumpedContext : SynchronizationContext
		{
			/// <summary>
			/// Post only queues the callback; it runs later when Pump drains Posted.
			/// </summary>
			public override void Post(SendOrPostCallback d, object state) => Posted.Enqueue(() => d(state));
		}

		private FrmMakingTaxDigital OpenPortal()
		{
			_context = SynchronizationContext.Current;
			// AutoInstall must be off before the form is built, or creating its controls could
			// install a WindowsFormsSynchronizationContext over PumpedContext.
			WindowsFormsSynchronizationContext.AutoInstall = false;
			SynchronizationContext.SetSynchronizationContext(new PumpedContext());
			var portal = (FrmMakingTaxDigital)new MtdPortalFactory(new DmsObjects.User(), new JsonTokenRepository(_tokens)).CreatePortal();
			portal.Show();
			return portal;
		}

		/// <summary>
		/// Loops for up to 30 seconds, draining posted callbacks and calling DoEvents so timers and
		/// window messages run. The final assert makes a timeout fail the test instead of passing
		/// silently.
		/// </summary>
		private static void Pump(Func<bool> done)
		{
			var until = DateTime.Now.AddSeconds(30);
			while (!done() && DateTime.Now < until)
			{
				while (Posted.TryDequeue(out var posted)) posted();
				Application.DoEvents();
				Thread.Sleep(10);
			}
			Assert.True(done());
		}

		/// <summary>
		/// Pumps until the task finishes, then GetResult rethrows any exception the task ended
		/// with.
		/// </summary>
		private static void Run(Task task)
		{
			Pump(() => task.IsCompleted);
			task.GetAwaiter().GetResult();
		}

		/// <summary>
		/// Returns the arguments of the one DMS request for prog. It gives null if that request was
		/// never sent and throws if it was sent more than once.
		/// </summary>
		private string DmsCall(string prog) => _dms.Requests.Select(r => r.Body.Split(new[] { '~' }, 4)).Where(f => f.Length == 4 && f[2].Split(':')[0] == prog).Select(f => f[3]).SingleOrDefault();

		[Fact]
		public void ReviewsAndSubmitsTheCurrentVatReturnThenClosesThePeriod()
		{
			var portal = OpenPortal();
			var view = portal.CurrentVatReturnView;
			var submit = view.Controls.Find("BtnSubmitVatReturn", true).Single();
			var due = view.Controls.Find("tbHmrcDueDate", true).Single();
			// The HMRC due date is filled only once the open obligation has loaded, so this waits
			// for that load.
			Pump(() => due.Text != "");
			// The due date 2024-05-07 from HMRC is shown as "07/05/24".
			Assert.Equal(("31/03/24", "07/05/24", true), (view.Controls.Find("tbNavPeriodEnd", true).Single().Text, due.Text, submit.Visible && submit.Enabled));

			// The declaration is answered Yes; the close-period dialog gets the next period end.
			using (var dialogs = new System.Windows.Forms.Timer { Interval = 50 })
			{
				// A Forms timer still ticks inside the modal loops that PerformClick opens. Each
				// tick answers the Declaration dialog with Yes and fills and closes the
				// close-period dialog, which lets the click's flow finish.
				dialogs.Tick += (s, e) =>
				{
					foreach (var form in Application.OpenForms.Cast<Form>().ToList())
					{
						if (form.Text == "Declaration") form.DialogResult = DialogResult.Yes;
						if (form is FrmCloseVatPeriodDialog)
						{
							form.Controls.Find("tbNextPeriodEnd", true).Single().Text = "30/06/24";
							((Button)form.Controls.Find("btnClose", true).Single()).PerformClick();
						}
					}
				};
				dialogs.Start();
				((Button)submit).PerformClick();
				Pump(() => !portal.Visible);
			}

			// Single also checks that exactly one return was posted.
			var sent = _hmrc.Requests.Single(r => r.Method == "POST").Body;
			Assert.Contains("\"periodKey\":\"24A1\"", sent);
			Assert.Contains("\"vatDueSales\":1000.00", sent);
			Assert.Contains("\"netVatDue\":620.00", sent);
			Assert.Contains("\"totalValueSalesExVAT\":5000", sent);
			Assert.Contains("\"finalised\":true", sent);
			// The receipt is keyed as VRN.periodKey, followed by staff name, charge reference,
			// form bundle number and payment indicator.
			Assert.StartsWith(Vrn + ".24A1\rJane Clerk\rXM002610011594\r256660290587\rBANK\r", DmsCall("WIN.SAVE.HMRC.VATRETURN.SUBMISSION.RECEIPT"));
			var close = DmsCall("WIN.VAT.CLOSE.PERIOD").Split('\r');
			// 62000, 40000 and 102000 are the report's boxes 5, 4 and 3, sent in pence as read.
			Assert.Equal(new[] { "1", "7", "62000", "XM002610011594", "40000", "102000" }, close.Take(6));
			Assert.Equal("9876", close[8]);
			Assert.Equal("1", close[9]);
			portal.Dispose();
		}

		// The declaration is closed without choosing Yes: nothing is sent to HMRC and the portal stays open.
		[Fact]
		public void DoesNotSubmitWhenTheDeclarationIsClosed()
		{
			var portal = OpenPortal();
			var view = portal.CurrentVatReturnView;
			var submit = view.Controls.Find("BtnSubmitVatReturn", true).Single();
			Pump(() => view.Controls.Find("tbHmrcDueDate", true).Single().Text != "");
			using (var dialogs = new System.Windows.Forms.Timer { Interval = 50 })
			{
				// Each tick closes the dialogs without setting Yes.
				dialogs.Tick += (s, e) => Application.OpenForms.Cast<Form>().Where(f => f.Text == "Declaration" || f is FrmCloseVatPeriodDialog).ToList().ForEach(f => f.Close());
				dialogs.Start();
				((Button)submit).PerformClick();
				// Pumps for one second, giving any submission time to reach the HMRC listener
				// before the asserts.
				Run(Task.Delay(1000));
			}

			Assert.DoesNotContain(_hmrc.Requests, r => r.Method == "POST");
			Assert.True(portal.Visible);
			portal.Dispose();
		}

		[Fact]
		public void ShowsObligationsLiabilitiesPaymentsAndAPastReturnWithItsReceipt()
		{
			var portal = OpenPortal();
			// Each retrieval runs to completion in turn before the next starts.
			Run(portal.RetrieveObligationsAsync());
			Run(portal.RetrieveLiabilitiesAsync());
			Run(portal.RetrievePaymentsAsync());
			Run(portal.RetrievePreviousReturnAsync("23A4"));

			// Reads the DataSource bound to the named grid, found anywhere in the portal.
			var grid = new Func<string, object>(name => ((DevExpress.XtraGrid.GridControl)portal.Controls.Find(name, true).Single()).DataSource);
			var obligation = ((List<ObligationDisplayModel>)grid("gridObligations")).Single();
			// HMRC's ISO dates are shown as dd/MM/yy, for example 2023-10-01 becomes "01/10/23".
			Assert.Equal(new[] { "23A4", "01/10/23", "31/12/23", "07/02/24", "F", "20/01/24" }, new[] { obligation.PeriodKey, obligation.StartDate, obligation.EndDate, obligation.DueDate, obligation.Status, obligation.Received });
			var liability = ((List<VatLiabilityDisplayModel>)grid("gridLiabilities")).Single();
			Assert.Equal(("01/10/23", 100.5m, 600.5m), (liability.TaxPeriodStart, liability.OutstandingAmount, liability.OriginalAmount));
			var payment = ((List<PaymentDisplayModel>)grid("gridPayments")).Single();
			Assert.Equal(("01/02/24", 500m), (payment.PaymentRecievedDate, payment.PaymentAmount));
			var vatReturn = ((List<VatReturnDisplayModel>)grid("gridPreviousReturn")).Single();
			Assert.Equal((600.5m, 4502m), (vatReturn.NetVatDue, vatReturn.TotalValueSalesExVat));
			Assert.Equal(Vrn + ".23A4", DmsCall("WIN.GET.HMRC.VATRETURN.SUBMISSION.RECEIPT"));
			// "10/04/24" is day(2024, 4, 10) from the receipt reply, shown in the same date
			// format.
			Assert.Contains("Submitted by Jane Clerk on 10/04/24", portal.Controls.Find("lblReceipt", true).Single().Text);
			// The obligations history is requested from one year before today.
			Assert.Contains(_hmrc.Requests, r => r.Path.StartsWith("/organisations/vat/" + Vrn + "/obligations?from=" + DateTime.Today.AddYears(-1).ToString("yyyy-MM-dd")));
			portal.Dispose();
		}

		// The client's settings file is there but no installed program file to read a version from: HMRC still gets the other fraud-prevention headers.
		[Fact]
		public void SendsTheFraudPreventionHeadersWithoutTheProgramFile()
		{
			// Writes ServerLocation.ini into the app-data folder so the client's settings file
			// exists.
			File.WriteAllText(Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory, "ServerLocation.ini"), "127.0.0.1");
			var portal = OpenPortal();
			Run(portal.RetrieveObligationsAsync());
			// Reads the header from the most recent HMRC request, which is the obligations call.
			Assert.Equal("DESKTOP_APP_DIRECT", _hmrc.Requests.Last().Headers["Gov-Client-Connection-Method"]);
			portal.Dispose();
		}
	}
}
