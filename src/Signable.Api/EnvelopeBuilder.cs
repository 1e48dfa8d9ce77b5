/*
 * Collects envelope settings in properties and document bytes through AddDocument, then builds the
 * Envelope model that SignableApi posts. BuildEnvelope calls BuildDocuments, BuildEnvelopeMeta and
 * BuildParties, and each of them reads the current property values. Set the properties and call
 * AddDocument before BuildEnvelope. The builder holds no other state, so each build call creates
 * new objects and lists from the same values.
 */
using Signable.Api.Models;
using System;
using System.Collections.Generic;

namespace Signable.Api
{
    public class EnvelopeBuilder
    {
        public string EnvelopeTitle { get; set; }
        public string DocumentType { get; set; }
        public string DocumentTitle { get; set; }
        public string FileName { get; set; }
        public string Id { get; set; }
        public string CustomerId { get; set; }
        public string CustomerName { get; set; }
        public string CustomerEmail { get; set; }
        public string DealerName { get; set; }
        public string EnvelopeMessage { get; set; }
        /// <summary>
        /// Set only through AddDocument. BuildDocuments base64-encodes it, and
        /// Convert.ToBase64String throws if it is still null.
        /// </summary>
        public byte[] DocumentBytes { get; private set; }
        public string RedirectUrl { get; set; }
        public string SenderName { get; set; }
        public string SenderEmail { get; set; }

        public Envelope BuildEnvelope()
        {
            return new Envelope()
            {
                EnvelopeTitle = EnvelopeTitle,
                EnvelopeRedirectUrl = RedirectUrl,
                EnvelopeDocuments= BuildDocuments(),
                EnvelopeMeta = BuildEnvelopeMeta(),
                EnvelopeParties = BuildParties()
            };
        }




        public EnvelopeMeta BuildEnvelopeMeta()
        {
            return new EnvelopeMeta()
            {
                SiteName = DealerName,
                CustomerId = CustomerId,
                DocumentType = DocumentType,
                Id = Id
            };
        }

        public List<Party> BuildParties()
        {
            // The customer is always the first party, with role signer1, and is the only party
            // that gets EnvelopeMessage.
            var returnList = new List<Party>(){
                new Party()
                {
                    PartyName = CustomerName,
                    PartyEmail = CustomerEmail,
                    PartyRole = "signer1",
                    PartyMessage = EnvelopeMessage
                }
            };
            // The sender copy party is added only when SenderEmail is non-empty; SenderName alone
            // does not add it. The list therefore has one or two parties.
            if (!string.IsNullOrEmpty(SenderEmail))
            {
                returnList.Add(new Party()
                {
                    PartyName = SenderName,
                    PartyEmail = SenderEmail,
                    PartyRole = "copy"
                });
            }
            return returnList;
        }

        public List<Document> BuildDocuments()
        {
            // Always exactly one document, with the file sent inline as base64 text.
            return new List<Document>()
            {
                new Document()
                {
                    DocumentTitle =  DocumentTitle,
                    DocumentFileContent =   Convert.ToBase64String(DocumentBytes),
                    DocumentFileName   = FileName
                }
            };

        }

        public void AddDocument(byte[] documentBytes)
        {
            // Replaces any earlier bytes, so after a second call only the latest document is sent.
            DocumentBytes = documentBytes;
        }
    }
}
