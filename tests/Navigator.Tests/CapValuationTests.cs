/*
 * Checks the CAP vehicle valuation client against a local HTTP server that answers with a fixed
 * SOAP reply. One test feeds a successful VRMValuation result and checks that the four valuation
 * amounts and the CAP id are read from it, and that the request carried the registration and
 * mileage. The other feeds a result with Success false and checks that the service raises a
 * VehicleValuationException whose message is the reply's FailReason.
 */
using System.Threading.Tasks;
using Navigator.Packages.VehicleValuation.Cap.Models;
using Navigator.Packages.VehicleValuation.Cap.Services;
using Navigator.Packages.VehicleValuation.Core;
using Navigator.Packages.VehicleValuation.Core.Services;
using Xunit;

namespace Navigator.Tests
{
	public class CapValuationTests
	{
		[Fact]
		public async Task GetsTheUsedValuationOfAVehicleByRegistration()
		{
			const string reply = "<soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\"><soap:Body><VRMValuationResponse xmlns=\"https://soap.cap.co.uk/vrm\"><VRMValuationResult>"
				+ "<Success>true</Success><VRMLookup><CAPID>42</CAPID></VRMLookup><Valuation><Retail>9000</Retail><Clean>8000</Clean><Average>7000</Average><Below>6000</Below></Valuation>"
				+ "</VRMValuationResult></VRMValuationResponse></soap:Body></soap:Envelope>";
			// The handler ignores method, path and body, so every request gets the same reply,
			// whatever the client sends.
			using (var server = new LoopbackHttpServer((m, p, b) => (200, reply)))
			{
				// The service address is built from the loopback server's URL, so the client's
				// SOAP call goes to that server.
				IValuationService service = new CapService(new CapCredentials { SubscriberId = 5, Password = "pw", ServiceAddress = server.Url + "vrm/capvrm.asmx" });

				var valuation = (CapValuationResult)await service.GetVehicleValuationAsync("AB12CDE", 30000);

				Assert.Equal(new[] { 9000m, 8000m, 7000m, 6000m }, new[] { valuation.Retail, valuation.Clean, valuation.Average, valuation.Below });
				Assert.Equal(42, valuation.CapId);
				// Requests[0] is the first request the server received; the check shows the
				// registration and mileage are sent as adjacent VRM and Mileage elements, in that
				// order.
				Assert.Contains("<VRM>AB12CDE</VRM><Mileage>30000</Mileage>", server.Requests[0].Body);
			}
		}

		[Fact]
		public async Task ARegistrationTheServiceCannotMatchRaisesItsFailReason()
		{
			const string reply = "<soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\"><soap:Body><VRMValuationResponse xmlns=\"https://soap.cap.co.uk/vrm\"><VRMValuationResult>"
				+ "<Success>false</Success><FailReason>VRM not found</FailReason></VRMValuationResult></VRMValuationResponse></soap:Body></soap:Envelope>";
			using (var server = new LoopbackHttpServer((m, p, b) => (200, reply)))
			{
				IValuationService service = new CapService(new CapCredentials { SubscriberId = 5, Password = "pw", ServiceAddress = server.Url + "vrm/capvrm.asmx" });

				// Only the exception type and its message are checked; the reply's FailReason text
				// must come through unchanged.
				var failure = await Assert.ThrowsAsync<VehicleValuationException>(() => service.GetVehicleValuationAsync("ZZ99ZZZ", 30000));

				Assert.Equal("VRM not found", failure.Message);
			}
		}
	}
}
