/*
 * Checks that an envelope built for one document is posted to the envelopes endpoint with basic
 * authentication. It also checks that the reply's fingerprint and success flag are read back.
 */
using System;
using System.Text;
using System.Threading.Tasks;
using Newtonsoft.Json.Linq;
using Signable.Api;
using Signable.Api.Services;
using Xunit;

namespace Navigator.Tests
{
	public class SignableApiTests
	{
		[Fact]
		public async Task SendsADocumentForSignatureToTheCustomerWithACopyToTheSender()
		{
			using (var server = new LoopbackHttpServer((m, p, b) => (200, "{\"http\":202,\"message\":\"queued\",\"envelope_fingerprint\":\"f1\"}")))
			{
				var builder = new EnvelopeBuilder { EnvelopeTitle = "Job 7", DocumentTitle = "Job card", FileName = "job7.pdf", CustomerName = "Ann", CustomerEmail = "ann@example.com", SenderName = "Bob", SenderEmail = "bob@example.com" };
				// The three bytes 1, 2 and 3 are sent base64-encoded, which gives "AQID".
				builder.AddDocument(new byte[] { 1, 2, 3 });

				var reply = await new SignableApi(server.Url + "v1/", "key").PostEnvelopeAsync(builder.BuildEnvelope());

				Assert.True(reply.IsSuccessfull);
				Assert.Equal("f1", reply.EnvelopeFingerprint);
				var request = server.Requests[0];
				Assert.Equal("/v1/envelopes", request.Path);
				// The API key is the basic-auth user name with an empty password, so the encoded
				// text is "key:".
				Assert.Equal("Basic " + Convert.ToBase64String(Encoding.ASCII.GetBytes("key:")), request.Headers["Authorization"]);
				var sent = JObject.Parse(request.Body);
				Assert.Equal("AQID", (string)sent["envelope_documents"][0]["document_file_content"]);
				// The first party signs with the role signer1, and the second party only receives
				// a copy.
				Assert.Equal("signer1", (string)sent["envelope_parties"][0]["party_role"]);
				Assert.Equal("copy", (string)sent["envelope_parties"][1]["party_role"]);
			}
		}
	}
}
