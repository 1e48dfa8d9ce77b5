/*
 * Checks HmrcService's VAT calls against one listener. The first obligations call is refused with
 * 401, so the service must refresh the token at the token endpoint, store the new one and retry.
 * Submission, a past return, liabilities and payments then all succeed, and every call is checked
 * to carry the configured fraud-prevention header.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using Navigator.Authentication.Oauth2;
using Navigator.Authentication.Oauth2.Models;
using Navigator.Plugins.Hmrc;
using Navigator.Plugins.Hmrc.Configuration;
using Navigator.Plugins.Hmrc.Vat.Models;
using Xunit;

namespace Navigator.Tests
{
	public class HmrcVatTests : IDisposable
	{
		/// <summary>
		/// A unique temp folder for the token repository, deleted in Dispose.
		/// </summary>
		private readonly string _dir = Path.Combine(Path.GetTempPath(), "hmrc-" + Guid.NewGuid().ToString("N")) + Path.DirectorySeparatorChar;

		public HmrcVatTests() => Directory.CreateDirectory(_dir);

		public void Dispose() => Directory.Delete(_dir, true);

		/// <summary>
		/// obligationCalls is passed by ref so the count persists across requests: the first
		/// obligations call gets 401 and later ones get the open obligation.
		/// </summary>
		private static (int, string) Hmrc(string method, string path, string body, ref int obligationCalls)
		{
			if (path.StartsWith("/oauth/token")) return (200, "{\"access_token\":\"new\",\"refresh_token\":\"r2\",\"expires_in\":14400}");
			if (path.Contains("/obligations")) return ++obligationCalls == 1 ? (401, "{\"code\":\"INVALID_CREDENTIALS\"}")
				: (200, "{\"obligations\":[{\"start\":\"2024-01-01\",\"end\":\"2024-03-31\",\"due\":\"2024-05-07\",\"status\":\"O\",\"periodKey\":\"#001\"}]}");
			if (path.EndsWith("/returns")) return (201, "{\"processingDate\":\"2024-04-10T09:30:00Z\",\"paymentIndicator\":\"BANK\",\"formBundleNumber\":\"256660290587\"}");
			if (path.Contains("/returns/")) return (200, "{\"periodKey\":\"#001\",\"vatDueSales\":100.25,\"totalVatDue\":100.25,\"netVatDue\":100.25,\"finalised\":true}");
			if (path.Contains("/liabilities")) return (200, "{\"liabilities\":[{\"type\":\"VAT Return Debit Charge\",\"originalAmount\":100.25,\"outstandingAmount\":50,\"due\":\"2024-05-07\"}]}");
			return (200, "{\"payments\":[{\"amount\":50.25,\"received\":\"2024-04-20\"}]}");
		}

		[Fact]
		public async Task RefreshesARefusedTokenThenSubmitsAndReadsTheVatAccount()
		{
			// The lambda below captures this local, so the handler's count lives for the whole
			// test.
			int obligationCalls = 0;
			using (var server = new LoopbackHttpServer((m, p, b) => Hmrc(m, p, b, ref obligationCalls)))
			{
				var repository = new JsonTokenRepository(_dir);
				// Seeds the "old" token, the one HMRC refuses on the first call.
				await repository.CreateTokenAsync("123456789", new AccessToken { Token = "old", RefreshToken = "r1", Scope = "read:vat write:vat" });
				// TokenEndPoint sits under the listener's URL, so the refresh request reaches the
				// same server.
				var config = new HmrcConfig(new Dictionary<string, string> { ["Gov-Client-Connection-Method"] = "DESKTOP_APP_DIRECT" }, "123456789")
				{
					ApiBaseUrl = server.Url, TokenEndPoint = server.Url + "oauth/token", ClientID = "id", ClientSecret = "secret", RedirectUri = "http://localhost:8400/"
				};
				var vat = new HmrcService(repository, config).VatService;

				var obligations = await vat.RetrieveOpenVatObligationsAsync("123456789");
				var receipt = await vat.SubmitVatReturnForPeriodAsync("123456789", new VatReturnSubmissionModel { PeriodKey = "#001", VatDueSales = 100.25m, TotalVatDue = 100.25m, NetVatDue = 100.25m, Finalised = true });
				var sent = await vat.ViewVatReturnAsync("123456789", "#001");
				var liabilities = await vat.RetrieveVatLiabilitiesAsync("123456789", "2024-01-01", "2024-12-31");
				var payments = await vat.RetrieveVatPaymentsAsync("123456789", "2024-01-01", "2024-12-31");

				Assert.Equal("#001", obligations.Obligations.Single().PeriodKey);
				Assert.Equal("256660290587", receipt.FormBundleIndicator);
				Assert.Equal(100.25m, sent.NetVatDue);
				Assert.Equal(50m, liabilities.Liabilities.Single().OutstandingAmount);
				Assert.Equal(50.25m, payments.Payments.Single().Amount);
				// Shows that the refreshed token was written back to the repository.
				Assert.Equal("new", (await repository.RetrieveTokenAsync("123456789")).Token);
				var calls = server.Requests;
				// Exactly two obligations calls: the refused one with the old token, then the
				// retry with the new one.
				Assert.Equal(new[] { "Bearer old", "Bearer new" }, calls.Where(c => c.Path.Contains("/obligations")).Select(c => c.Headers["Authorization"]));
				Assert.Equal("/organisations/vat/123456789/obligations?status=O", calls[0].Path);
				// calls[1] is the refresh, sent between the refused call and the retry, with a
				// JSON refresh_token grant.
				Assert.Contains("\"grant_type\":\"refresh_token\"", calls[1].Body);
				Assert.Contains("\"periodKey\":\"#001\"", calls.Single(c => c.Method == "POST" && c.Path.EndsWith("/returns")).Body);
				Assert.Contains(calls, c => c.Path == "/organisations/vat/123456789/liabilities?from=2024-01-01&to=2024-12-31");
				// Only /organisations paths are checked, which leaves out the token endpoint.
				Assert.All(calls.Where(c => c.Path.StartsWith("/organisations")), c => Assert.Equal("DESKTOP_APP_DIRECT", c.Headers["Gov-Client-Connection-Method"]));
			}
		}
	}
}
