/*
 * Contract for finding transport settings by site address and listing all configured servers.
 */
using System.Collections.Generic;
using Navigator.Core.Common;

namespace Core.Services.ConnectionService
{
    public interface IConnectionService
    {
        TransportSettings GetConnectionSettings(string siteAddress);
        List<ConnectionSettings> GetServers();
    }
}
