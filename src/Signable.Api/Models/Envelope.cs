/*
 * Defines the JSON request body for an envelope. The Newtonsoft attributes map each property to
 * the snake_case field name sent in the request. Envelope holds one EnvelopeMeta plus lists of
 * Document and Party. EnvelopeBuilder fills most of these fields, and SignableApi serializes the
 * whole object tree.
 */
using Newtonsoft.Json;
using System.Collections.Generic;

namespace Signable.Api.Models
{
    public class Envelope
    {
        [JsonProperty("envelope_title")]
        public string EnvelopeTitle { get; set; }

        /// <summary>
        /// EnvelopeBuilder never sets this field or the password, expiry and reminder fields below.
        /// With default serializer settings they are sent as 0 or false.
        /// </summary>
        [JsonProperty("user_id")]
        public int UserId { get; set; }

        [JsonProperty("envelope_password_protect")]
        public bool EnvelopePasswordProtect { get; set; }

        [JsonProperty("envelope_redirect_url")]
        public string EnvelopeRedirectUrl { get; set; }

        [JsonProperty("envelope_auto_expire_hours")]
        public int EnvelopeAutoExpireHours { get; set; }

        [JsonProperty("envelope_auto_remind_hours")]
        public int EnvelopeAutoRemindHours { get; set; }

        [JsonProperty("envelope_meta")]
        public EnvelopeMeta EnvelopeMeta { get; set; }

        [JsonProperty("envelope_documents")]
        public List<Document> EnvelopeDocuments { get; set; }

        [JsonProperty("envelope_parties")]
        public List<Party> EnvelopeParties { get; set; }

    }

    public class Document
    {
        [JsonProperty("document_title")]
        public string DocumentTitle { get; set; }

        /// <summary>
        /// EnvelopeBuilder never sets this, because it sends the file inline through
        /// DocumentFileContent. With default settings this field goes out as null.
        /// </summary>
        [JsonProperty("document_url")]
        public string DocumentUrl { get; set; }


        [JsonProperty("document_file_content")]
        public string DocumentFileContent { get; set; }


        [JsonProperty("document_file_name")]
        public string DocumentFileName { get; set; }

    }

    public class Party
    {
        [JsonProperty("party_name")]
        public string PartyName { get; set; }

        [JsonProperty("party_email")]
        public string PartyEmail { get; set; }

        /// <summary>
        /// EnvelopeBuilder puts signer1 or copy here.
        /// </summary>
        [JsonProperty("party_role")]
        public string PartyRole { get; set; }

        [JsonProperty("party_message")]
        public string PartyMessage { get; set; }

    }

    public class EnvelopeMeta
    {
        [JsonProperty("site_name")]
        public string SiteName { get; set; }

        [JsonProperty("customer_id")]
        public string CustomerId { get; set; }

        [JsonProperty("document_type")]
        public string DocumentType { get; set; }

        [JsonProperty("id")]
        public string Id { get; set; }
    }
}
