/*
 * Checks that MotorviseJwtService posts the dealer's name to the given path under its base URL,
 * leaves email out of the body, and maps access_token and expires from the reply.
 */
using System.Threading.Tasks;
using Navigator.Packages.Authentication.Jwt;
using Navigator.Packages.Authentication.Jwt.Models;
using Newtonsoft.Json.Linq;
using Xunit;

namespace Navigator.Tests
{
	public class JwtAuthenticationTests
	{
		[Fact]
		public async Task ObtainsAJwtWithTheDealersCredentials()
		{
			using (var server = new LoopbackHttpServer((m, p, b) => (200, "{\"access_token\":\"jwt-1\",\"expires\":\"2030-01-01\"}")))
			{
				var token = await new MotorviseJwtService(server.Url).GetMotorviseTokenAsync("auth/login", new MotoriviseTokenRequest { DealerName = "Dealer", DealerPassword = "pw" });

				Assert.Equal("jwt-1", token.AccessToken);
				Assert.Equal("2030-01-01", token.Expires);
				var sent = JObject.Parse(server.Requests[0].Body);
				Assert.Equal("/auth/login", server.Requests[0].Path);
				Assert.Equal("Dealer", (string)sent["name"]);
				// sent["email"] is null only when the property is absent, not when it is present
				// with a JSON null value.
				Assert.Null(sent["email"]);
			}
		}
	}
}
