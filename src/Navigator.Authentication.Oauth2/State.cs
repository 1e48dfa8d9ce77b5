/*
 * Supplies random values for the authorization flow. It makes an unguessable state string from a
 * cryptographic generator, encoded as base64url without padding. It also finds a free loopback TCP
 * port by briefly binding to port zero.
 */
using System;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Net;

namespace Navigator.Authentication.Oauth2
{
    public class State
    {
        /// <Summary>
        /// Generates a new state
        /// </Summary>
        /// <Param name="length"></Param>
        /// <returns></returns>
        public static string NewState(uint length)
        {
            var rngCryptoServiceProvider = new RNGCryptoServiceProvider();
            byte[] buffer = new byte[length];
            rngCryptoServiceProvider.GetBytes(buffer);
            return base64urlencodeNoPadding(buffer);
        }

        private static string base64urlencodeNoPadding(byte[] buffer)
        {
            // Replaces the two base64 characters that are unsafe in URLs and drops the '='
            // padding; 32 bytes give 44 characters, then 43.
            return Convert.ToBase64String(buffer)
                .Replace("+", "-")
                .Replace("/", "_")
                .Replace("=", "");
        }

        public static int GetRandomUnusedPort()
        {
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();

            var port = ((IPEndPoint)listener.LocalEndpoint).Port;
            listener.Stop();

            return port;
        }
    }
}
