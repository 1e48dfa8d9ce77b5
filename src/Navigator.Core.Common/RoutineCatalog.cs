/*
 * Supplies fixed routine names as strings, one method per routine. Most come in read and write
 * pairs that share a stem and end in GET or SET.
 */
namespace Navigator.Core.Common
{
    public static class RoutineCatalog
    {
        #region VW

        /// <summary>
        /// Pairs with SaveDealerSettings, which returns the same stem ending in SET.
        /// </summary>
        public static string GetDealerSettings()
        {
            return "WIN.VW.LMS.DEALERSETTINGS.GET";
        }

        public static string SaveDealerSettings()
        {
            return "WIN.VW.LMS.DEALERSETTINGS.SET";
        }

        public static string GetLeadTypeMappings()
        {
            return "WIN.VW.LMS.LEADTYPES.GET";
        }

        public static string SetLeadTypeMappings()
        {
            return "WIN.VW.LMS.LEADTYPES.SET";
        }

        /// <summary>
        /// Unlike the other names in this region, this one and GetLostSaleCodes lack the LMS
        /// segment.
        /// </summary>
        public static string GetEnquirySources()
        {
            return "WIN.ENQUIRY.SOURCES.GET";
        }

        public static string GetEnquiryOrigins()
        {
            return "WIN.VW.LMS.ENQUIRY.ORIGINS.GET";
        }

        public static string GetEntryChannels()
        {
            return "WIN.VW.LMS.ENTRYCHANNELS.GET";
        }

        public static string SetLeadOriginMappings()
        {
            return "WIN.VW.LMS.LEADORIGINS.SET";
        }

        public static string GetLeadOriginMappings()
        {
            return "WIN.VW.LMS.LEADORIGINS.GET";
        }

        public static string SetEntryChannels()
        {
            return "WIN.VW.LMS.ENTRYCHANNELS.SET";
        }

        public static string GetLeadTypeCodes()
        {
            return "WIN.VW.LMS.LEADTYPE.CODES.GET";
        }

        public static string GetLostSaleCodes()
        {
            return "WIN.LOSTSALECODES.GET";
        }

        public static string GetLostSaleTypeMappings()
        {
            return "WIN.VW.LMS.LOSTSALEREASONS.GET";
        }

        /// <summary>
        /// Writes the mappings that GetLostSaleTypeMappings reads, using the same stem.
        /// </summary>
        public static string SetLostSaleTypeMappings()
        {
            return "WIN.VW.LMS.LOSTSALEREASONS.SET";
        }

        /// <summary>
        /// The three log lookups share one stem and differ only in their final status word.
        /// </summary>
        public static string GetLmsFailedLogs()
        {
            return "WIN.VW.LMS.LOGS.GETFAILED";
        }

        public static string GetLmsQueuedLogs()
        {
            return "WIN.VW.LMS.LOGS.GETQUEUED";
        }

        public static string GetLmsClearedLogs()
        {
            return "WIN.VW.LMS.LOGS.GETCLEARED";
        }

        /// <summary>
        /// Has no GET or SET partner; the name ends in REPLAY.
        /// </summary>
        public static string LmsReplayLeads()
        {
            return "WIN.VW.LMS.LEADS.REPLAY";
        }



        #endregion VW
    }
}
