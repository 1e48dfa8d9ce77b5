/*
 * Answers lookups of server connection settings from a list of ConnectionSettings bound through
 * the options system. GetConnectionSettings matches a site address against each entry's
 * DmsServerName and hands back only its Transport part. GetServers returns the whole list.
 */
using System.Collections.Generic;
using System.Linq;
using Microsoft.Extensions.Options;
using Navigator.Core.Common;

namespace Core.Services.ConnectionService
{
    public class ConnectionService : IConnectionService
    {
        private readonly List<ConnectionSettings> _serverSettings;

        /// <summary>
        /// IOptionsSnapshot yields the value for the current scope, so the list is read once here
        /// and kept for the service's lifetime.
        /// </summary>
        public ConnectionService(IOptionsSnapshot<List<ConnectionSettings>> serverSettingsAccesspr)
        {
            _serverSettings = serverSettingsAccesspr.Value;
        }

        /// <summary>
        /// Null or empty addresses and addresses with no matching DmsServerName both give null;
        /// matching is exact string equality, and the first match wins when names repeat.
        /// </summary>
        public TransportSettings GetConnectionSettings(string siteAddress)
        {
            if (!string.IsNullOrEmpty(siteAddress))
            {
                var settings = _serverSettings.FirstOrDefault(x => x.DmsServerName == siteAddress);
                return settings?.Transport;
            }

            return null;
        }

        /// <summary>
        /// Returns the same list instance the lookup reads, not a copy.
        /// </summary>
        public List<ConnectionSettings> GetServers()
        {
            return _serverSettings;
        }
    }
}
