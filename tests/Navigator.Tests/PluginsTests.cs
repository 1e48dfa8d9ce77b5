/*
 * Exercises each vehicle-data and dealer plugin against a loopback HTTP server whose handler picks
 * a status and reply from each request's path or body. The tests then inspect the recorded
 * requests to confirm what was sent and in what order. Service addresses come from static
 * PluginSettings properties, so each test assigns the ones it needs before it builds its service.
 * The AutoTrader and Motorvise tests use an in-memory token repository, which lets a test seed a
 * token or read back the one stored after authentication. CAP replies are SOAP 1.2 envelopes,
 * while the Experian reply uses the SOAP 1.1 envelope namespace.
 */
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using System.Xml.Serialization;
using Navigator.Packages.Authentication.Jwt;
using Navigator.Packages.Authentication.Jwt.Models;
using Plugins.Master.AutoTrader.API;
using Plugins.Master.CAP_HPI.Common;
using Plugins.Master.CAP_HPI.Vehicle_Identification.Models;
using Plugins.Master.CAP_HPI.Vehicle_Identification.Services;
using Plugins.Master.CAP_HPI.Vehicle_Valuation.Services;
using Plugins.Master.Common;
using Plugins.Master.Experian.Cap;
using Plugins.Master.Motorvise.Models;
using Plugins.Master.Motorvise.Services;
using Xunit;

namespace Navigator.Tests
{
	public class PluginsTests
	{
		/// <summary>
		/// Keeps tokens in a public dictionary keyed by file id so tests can seed or inspect them.
		/// Retrieving an unknown id gives null, create and update overwrite any existing entry, and
		/// create returns the id it was given.
		/// </summary>
		private sealed class MemoryTokenRepository : IJwtTokenRepository
		{
			public readonly Dictionary<string, JwtToken> Tokens = new Dictionary<string, JwtToken>();
			public Task<string> CreateTokenAsync(string fileId, JwtToken token) { Tokens[fileId] = token; return Task.FromResult(fileId); }
			public Task<JwtToken> RetrieveTokenAsync(string fileId) => Task.FromResult(Tokens.TryGetValue(fileId, out var t) ? t : null);
			public Task<bool> DeleteTokenAsync(string fileId) => Task.FromResult(Tokens.Remove(fileId));
			public Task<bool> UpdateTokenAsync(string fileId, JwtToken token) { Tokens[fileId] = token; return Task.FromResult(true); }
		}

		/// <summary>
		/// Wraps a body fragment in a SOAP 1.2 envelope that has no header element.
		/// </summary>
		private static string Soap12(string body) => "<soap:Envelope xmlns:soap=\"http://www.w3.org/2003/05/soap-envelope\"><soap:Body>" + body + "</soap:Body></soap:Envelope>";

		/// <summary>
		/// Builds a CAP VRM valuation reply whose result element holds the given fragment, such as
		/// the success flag, the lookup and the valuation figures.
		/// </summary>
		private static string CapVrmReply(string result) => Soap12("<VRMValuationResponse xmlns=\"https://soap.cap.co.uk/vrm\"><VRMValuationResult>" + result + "</VRMValuationResult></VRMValuationResponse>");

		/// <summary>
		/// Points both the valuation address and the DMS address at the loopback server, so the CAP
		/// request and any following usage-log call are both recorded, in order.
		/// </summary>
		private static CapHpiVehicleValuationService CapValuation(LoopbackHttpServer server)
		{
			PluginSettings.CapHpiValuationAddress = server.Url + "vrm/capvrm.asmx";
			PluginSettings.DmsServiceAddress = server.Url + "svc/";
			return new CapHpiVehicleValuationService(new CapCredentials { SubscriberId = 7, Password = "pw" }, server.Url, "dealer");
		}

		[Fact]
		public async Task LooksUpAndValuesAVehicleByRegistration()
		{
			var reply = CapVrmReply("<Success>true</Success><VRMLookup><CAPID>42</CAPID></VRMLookup><Valuation><Retail>9000</Retail><Clean>8000</Clean><Average>7000</Average><Below>6000</Below></Valuation>");
			// Only paths under /vrm/ get the CAP reply; the usage-log call gets an empty 200
			// reply.
			using (var server = new LoopbackHttpServer((m, p, b) => (200, p.StartsWith("/vrm/") ? reply : "")))
			{
				var valuation = await CapValuation(server).GetVehicleValuationAsync("AB12CDE", 30000);

				Assert.Equal(new[] { 9000m, 8000m, 7000m, 6000m }, new[] { valuation.Retail, valuation.Clean, valuation.Average, valuation.Below });
				Assert.Equal(42, valuation.CapId);
				// The registration and mileage passed in appear as adjacent elements in the first
				// request's SOAP body.
				Assert.Contains("<VRM>AB12CDE</VRM><Mileage>30000</Mileage>", server.Requests[0].Body);
				// The lookup is charged through the usage log on the DMS web service.
				Assert.Equal("/svc/CallProg", server.Requests[1].Path);
				// The log body ends with the routine WIN.SERVICES.LOG, then the service name and
				// the description, separated by tildes with some fields left empty.
				Assert.EndsWith("~~WIN.SERVICES.LOG~CapHpiVehicleValuation~~CAP Valuation", server.Requests[1].Body);
			}
		}

		[Fact]
		public async Task AFailedCapLookupReturnsItsReasonAndIsNotCharged()
		{
			// Every request would get this same failure reply, so the single recorded request
			// shows that no usage-log call follows a failed lookup.
			using (var server = new LoopbackHttpServer((m, p, b) => (200, CapVrmReply("<Success>false</Success><FailReason>VRM not found</FailReason>"))))
			{
				var valuation = await CapValuation(server).GetVehicleValuationAsync("ZZ99ZZZ", 0);

				Assert.Equal("VRM not found", valuation.FailReason);
				Assert.Single(server.Requests);
			}
		}

		[Fact]
		public async Task ListsCapModelsFromTheDataSetReply()
		{
			var reply = Soap12("<GetCapModResponse xmlns=\"https://soap.cap.co.uk/vehicles\"><GetCapModResult><Success>true</Success><Returned_DataSet>"
				+ "<xs:schema id=\"NewDataSet\" xmlns:xs=\"http://www.w3.org/2001/XMLSchema\" /><diffgr:diffgram xmlns:diffgr=\"urn:schemas-microsoft-com:xml-diffgram-v1\">"
				+ "<NewDataSet xmlns=\"\"><Table><CMod_Code>12</CMod_Code><CMod_Name>Focus</CMod_Name></Table></NewDataSet></diffgr:diffgram></Returned_DataSet></GetCapModResult></GetCapModResponse>");
			using (var server = new LoopbackHttpServer((m, p, b) => (200, reply)))
			{
				PluginSettings.CapHpiIdentificationAddress = server.Url + "Vehicles/CapVehicles.asmx";

				// Of these arguments, the 5 is the one asserted below to travel as manRanCode in
				// the request body.
				var result = await new CapHpiVehicleIdentificationService(server.Url, "dealer").GetVehicleModelsAsync(7, "pw", "CAR", 5, true, true, "");

				// The result exposes the DataSet content as nodes. Concatenating them inside a
				// Returned_DataSet element rebuilds XML, schema and diffgram included, that
				// VehicleModelsTable can deserialize.
				var xml = "<Returned_DataSet>" + string.Concat(result.Returned_DataSet.Nodes) + "</Returned_DataSet>";
				var models = (VehicleModelsTable)new XmlSerializer(typeof(VehicleModelsTable)).Deserialize(new StringReader(xml));
				// The single table row, code 12 with name Focus, comes back as "12 Focus".
				Assert.Equal("12 Focus", string.Join(";", models.Diffgram.NewDataSet.Select(t => t.Code + " " + t.Name)));
				Assert.Contains("<manRanCode>5</manRanCode>", server.Requests[0].Body);
			}
		}

		[Fact]
		public async Task ListsEveryCapDerivativeOfALongDataSetReply()
		{
			// Generates 300 rows that carry diffgram id and row-order attributes. Row i has ID
			// 1000 + i, so the last row, i = 299, has ID 1299 and the name "Derivative 299".
			var rows = string.Concat(Enumerable.Range(0, 300).Select(i => "<Table diffgr:id=\"Table" + (i + 1) + "\" msdata:rowOrder=\"" + i + "\"><CDer_ID>" + (1000 + i) + "</CDer_ID><CDer_Name>Derivative " + i + "</CDer_Name></Table>"));
			var reply = Soap12("<GetCapDerResponse xmlns=\"https://soap.cap.co.uk/vehicles\"><GetCapDerResult><Success>true</Success><Returned_DataSet>"
				+ "<xs:schema id=\"NewDataSet\" xmlns:xs=\"http://www.w3.org/2001/XMLSchema\" /><diffgr:diffgram xmlns:diffgr=\"urn:schemas-microsoft-com:xml-diffgram-v1\" xmlns:msdata=\"urn:schemas-microsoft-com:xml-msdata\">"
				+ "<NewDataSet xmlns=\"\">" + rows + "</NewDataSet></diffgr:diffgram></Returned_DataSet></GetCapDerResult></GetCapDerResponse>");
			using (var server = new LoopbackHttpServer((m, p, b) => (200, reply)))
			{
				PluginSettings.CapHpiIdentificationAddress = server.Url + "Vehicles/CapVehicles.asmx";

				var result = await new CapHpiVehicleIdentificationService(server.Url, "dealer").GetVehicleDerivativesAsync(7, "pw", "CAR", 12, false);

				var xml = "<Returned_DataSet>" + string.Concat(result.Returned_DataSet.Nodes) + "</Returned_DataSet>";
				var derivatives = (VehicleDerivativesTable)new XmlSerializer(typeof(VehicleDerivativesTable)).Deserialize(new StringReader(xml));
				// All 300 rows survive deserialization, and the last one keeps its position and
				// values.
				Assert.Equal(300, derivatives.Diffgram.NewDataSet.Length);
				Assert.Equal("1299 Derivative 299", derivatives.Diffgram.NewDataSet[299].DerivativeId + " " + derivatives.Diffgram.NewDataSet[299].Name);
			}
		}

		[Fact]
		public async Task ValuesThroughExperianCapSendingAnUnreadableMileageAsZero()
		{
			var reply = "<soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\"><soap:Body><GetVehicleDataResponse xmlns=\"http://www.automotivemxin.com/\"><GetVehicleDataResult>"
				+ "<CapTradeValuationDetails><ValueClean>5200</ValueClean><ValueAvg>4800</ValueAvg><ValueBelowAvg>4100</ValueBelowAvg></CapTradeValuationDetails>"
				+ "</GetVehicleDataResult></GetVehicleDataResponse></soap:Body></soap:Envelope>";
			using (var server = new LoopbackHttpServer((m, p, b) => (200, reply)))
			{
				PluginSettings.ExperianAddress = server.Url + "soap/service.asmx";

				// "unknown" is not a number; the assertion below shows it sent as a CurrentMileage
				// of 0.
				var valuation = await new ExperianCapService("user", "pw").GetCapValuationAsync("AB12CDE", "unknown");

				// The trade valuation's clean, average and below-average figures map to Clean,
				// Average and Below.
				Assert.Equal(new[] { 5200m, 4800m, 4100m }, new[] { valuation.Clean, valuation.Average, valuation.Below });
				Assert.Contains("<CurrentMileage>0</CurrentMileage>", server.Requests[0].Body);
				Assert.Contains("<VRM>AB12CDE</VRM>", server.Requests[0].Body);
			}
		}

		[Fact]
		public async Task AnUnreachableDmsServiceGivesOneErrorRow()
		{
			// The test treats port 1 on the local machine as unreachable, so the call fails at
			// connection time.
			PluginSettings.DmsServiceAddress = "http://127.0.0.1:1/svc/";

			var rows = await new DmsService().CallServerRoutineAsync("dealer.services.example", "WIN.SERVICES.LOG", new List<string>());

			// The failure is not thrown; it comes back as one row holding one cell that names the
			// routine.
			Assert.Equal("Error calling routine:WIN.SERVICES.LOG", rows.Single().Single());
		}

		[Fact]
		public async Task PublishesAnAutoTraderAdvert()
		{
			// Auth paths get a token; every other path gets a 201 reply that echoes the vehicle
			// back.
			using (var server = new LoopbackHttpServer((m, p, b) => p.StartsWith("/auth/")
				? (200, "{\"access_token\":\"tok1\"}")
				: (201, "{\"vehicle\":{\"registration\":\"AB12CDE\"}}")))
			{
				// The repository starts empty, so the API has to authenticate before it posts.
				var tokens = new MemoryTokenRepository();
				var api = new StockManagementApi(tokens, server.Url, "ADV1", server.Url + "auth/");

				var result = await api.PostAdvertAsync(new VehicleAdvert { Vehicle = new Vehicle { Registration = "AB12CDE" } });

				Assert.True(result.IsSuccess);
				Assert.Equal("AB12CDE", result.Data.Vehicle.Registration);
				// Authentication goes first, to the auth base address plus "autotrader", and its
				// token is stored under the key "autotrader".
				Assert.Equal("/auth/autotrader", server.Requests[0].Path);
				Assert.Equal("tok1", tokens.Tokens["autotrader"].AccessToken);
				var post = server.Requests[1];
				// The advertiser id passed to the constructor is sent as a query parameter on the
				// stock endpoint.
				Assert.Equal("/service/stock-management/stock?advertiserId=ADV1", post.Path);
				Assert.Equal("Bearer tok1", post.Headers["Authorization"]);
				// The assertion matches the spaced form of the property, so it depends on the JSON
				// being written with indentation.
				Assert.Contains("\"registration\": \"AB12CDE\"", post.Body);
			}
		}

		[Fact]
		public async Task ARefusedAutoTraderTokenIsRenewedOnceAndAnErrorReplyGivesItsFirstMessage()
		{
			// Counts stock calls so that the first gets 403 and every later one gets 400, both
			// with the same error body.
			var stockCalls = 0;
			using (var server = new LoopbackHttpServer((m, p, b) => p.StartsWith("/auth/")
				? (200, "{\"access_token\":\"fresh\"}")
				: (++stockCalls == 1 ? 403 : 400, "{\"messages\":[{\"type\":\"ERROR\",\"message\":\"Price missing\"}]}")))
			{
				var tokens = new MemoryTokenRepository();
				// The seeded stale token is used for the first post, which the server then
				// refuses.
				tokens.Tokens["autotrader"] = new JwtToken { AccessToken = "stale" };
				var api = new StockManagementApi(tokens, server.Url, "ADV1", server.Url + "auth/");

				var result = await api.PostAdvertAsync(new VehicleAdvert());

				Assert.False(result.IsSuccess);
				// The message joins the first entry's type and text with " - ".
				Assert.Equal("ERROR - Price missing", result.Message);
				// Expected order: the post with the stale token, then the auth request with no
				// Authorization header, then one retry with the fresh token; the 400 on the retry
				// does not trigger another renewal.
				Assert.Equal(new[] { "Bearer stale", null, "Bearer fresh" }, server.Requests.Select(r => r.Headers["Authorization"]).ToArray());
				// The renewed token replaces the stale one in the repository.
				Assert.Equal("fresh", tokens.Tokens["autotrader"].AccessToken);
			}
		}

		/// <summary>
		/// Each call builds a fresh, empty repository, so every Motorvise service authenticates
		/// with the dealer credentials before its first API request.
		/// </summary>
		private static MotorviseService Motorvise(LoopbackHttpServer server) =>
			new MotorviseService(new MemoryTokenRepository(), server.Url + "api/", server.Url + "auth/", new MotoriviseTokenRequest { DealerName = "Dealer", DealerEmail = "d@example.test", DealerPassword = "pw" });

		[Fact]
		public async Task RegistersACustomerForAMotorviseWarranty()
		{
			using (var server = new LoopbackHttpServer((m, p, b) => p.StartsWith("/auth/")
				? (200, "{\"access_token\":\"mv\"}")
				: (200, "{\"response\":{\"status\":1,\"result\":\"123\",\"message\":\"Customer added\"}}")))
			{
				// Only the last name and the mileage are set; the assertions below check that they
				// are written under snake_case names, with the mileage as a bare number.
				var request = new AddCustomerRequest { FunctionName = "add_customer", Parameters = new AddCustomerParameters { CustomerLastName = "Smith", VehicleCurrentMileage = 12000 } };

				var result = await Motorvise(server).PostCustomerAsync(request);

				// Status, result and message are read from the "response" object of the reply.
				Assert.Equal(new object[] { 1, "123", "Customer added" }, new object[] { result.Status, result.Result, result.Message });
				Assert.Equal("/auth/motorvise", server.Requests[0].Path);
				// The dealer name is sent as "name" in the auth request body.
				Assert.Contains("\"name\": \"Dealer\"", server.Requests[0].Body);
				Assert.Equal("/api/", server.Requests[1].Path);
				Assert.Equal("Bearer mv", server.Requests[1].Headers["Authorization"]);
				Assert.Contains("\"customer_last_name\": \"Smith\"", server.Requests[1].Body);
				Assert.Contains("\"vehicle_current_mileage\": 12000", server.Requests[1].Body);
			}
		}

		/// <summary>
		/// Covers two failures: a 200 reply holding an "error" object yields that object's message,
		/// and a 500 reply yields a fixed message.
		/// </summary>
		[Theory]
		[InlineData(200, "{\"error\":{\"status\":0,\"message\":\"Duplicate customer\"}}", "Duplicate customer")]
		[InlineData(500, "", "Unable to get a successfull status code from Motorvise services.")]
		public async Task AMotorviseErrorOrFailedCallComesBackAsTheResultMessage(int status, string reply, string message)
		{
			using (var server = new LoopbackHttpServer((m, p, b) => p.StartsWith("/auth/") ? (200, "{\"access_token\":\"mv\"}") : (status, reply)))
			{
				var result = await Motorvise(server).GenerateAccountAsync(new CreateAccountRequest());

				Assert.Equal(message, result.Message);
			}
		}
	}
}
