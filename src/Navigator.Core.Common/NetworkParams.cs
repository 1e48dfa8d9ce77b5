/*
 * Reports the local machine's IPv4 addresses, as resolved by DNS for its host name, and the MAC
 * address of the first active Ethernet interface.
 */
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Net.NetworkInformation;
using System.Net.Sockets;

namespace Navigator.Core.Common
{
    public static class NetworkParams
    {
        public static List<string> GetLocalIpAddresses()
        {
            var getIpAddress = Dns.GetHostEntry(Dns.GetHostName())
                .AddressList.Where(ip => ip.AddressFamily == AddressFamily.InterNetwork)
                .Select(ip => ip.ToString()).ToList();

            return getIpAddress;
        }

        public static string GetMacAddress()
        {
            // Wireless interfaces and interfaces that are down are skipped. The address comes back
            // as uppercase hex digits without separators, and a fixed text replaces it when no
            // interface matches.
            var name = NetworkInterface.GetAllNetworkInterfaces()
                .FirstOrDefault(x => x.NetworkInterfaceType == NetworkInterfaceType.Ethernet && x.OperationalStatus == OperationalStatus.Up);

            if (name == null)
            {
                return "Mac Not Found";
            }

            return name.GetPhysicalAddress().ToString();
        }
    }
}
