/*
 * Checks the OAuth code exchange and the token refresh against a loopback server. Its handler
 * answers 401 "revoked" to a refresh that uses the token "stale". Any other request gets a token
 * JSON whose access token is "a1" when the body names the authorization_code grant and "a2"
 * otherwise. The recorded request bodies are then parsed as JSON to confirm which fields each call
 * sent.
 */
using System.Net;
using System.Threading;
using System.Threading.Tasks;
using Navigator.Authentication.Oauth2;
using Newtonsoft.Json.Linq;
using Xunit;

namespace Navigator.Tests
{
	public class Oauth2Tests
	{
		[Fact]
		public async Task ObtainsATokenForTheCodeAndRefreshesIt()
		{
			using (var server = new LoopbackHttpServer((m, p, b) =>
				b.Contains("\"refresh_token\":\"stale\"") ? (401, "revoked")
				: (200, "{\"access_token\":\"" + (b.Contains("authorization_code") ? "a1" : "a2") + "\",\"token_type\":\"bearer\",\"expires_in\":3600,\"refresh_token\":\"r1\",\"scope\":\"read:vat\"}")))
			{
				var service = new OauthService(new OauthConfig { ClientID = "id", ClientSecret = "secret", RedirectUri = "http://localhost:8400/", TokenEndPoint = server.Url + "oauth/token" });

				var token = await service.GetBearerTokenAsync("code-1", CancellationToken.None);
				// The refresh reuses the "r1" refresh token from the first reply, so it is the
				// second recorded request.
				var refreshed = await service.RefreshAccessTokenAsync(token.RefreshToken);

				Assert.Equal(("a1", 3600, "r1", "read:vat"), (token.Token, token.ExpiresIn, token.RefreshToken, token.Scope));
				Assert.Equal("a2", refreshed.Token);
				var exchange = JObject.Parse(server.Requests[0].Body);
				Assert.Equal(("code-1", "id", "secret"), ((string)exchange["code"], (string)exchange["client_id"], (string)exchange["client_secret"]));
				Assert.Equal("refresh_token", (string)JObject.Parse(server.Requests[1].Body)["grant_type"]);

				// A refused refresh surfaces as an ApiException that carries the HTTP status and
				// the raw reply body.
				var refused = await Assert.ThrowsAsync<ApiException>(() => service.RefreshAccessTokenAsync("stale"));
				Assert.Equal((HttpStatusCode.Unauthorized, "revoked"), (refused.StatusCode, refused.Content));
			}
		}
	}
}
