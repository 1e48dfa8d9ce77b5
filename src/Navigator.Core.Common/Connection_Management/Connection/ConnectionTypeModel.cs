/*
 * Carries one discovery-service record with lowercase property names and maps its transport text
 * to TransportSettings.
 */
using System;

namespace Navigator.Core.Common.Connection_Management.Connection
{
    public class ConnectionTypeModel
    {
        public string transportType { get; set; }
        public bool isLoadBalanced { get; set; }
        public string name { get; set; }
        public object[] diagnostics { get; set; }
        public string id { get; set; }
    }

    public static class ConnectionTypeModelExtensions
    {
        public static TransportSettings AsTransportSettings(this ConnectionTypeModel inputModel)
        {
            var newModel = new TransportSettings();

            // Matching is exact and case-sensitive, and any other text leaves Type at its default,
            // Socket, so "restv2" gives Socket rather than Rest.
            switch (inputModel.transportType)
            {
                case "WebService V1":
                    newModel.Type = TransportType.Http;
                    break;
                case "Sockets":
                    newModel.Type = TransportType.Socket;
                    break;

                case "RestV2":
                    newModel.Type = TransportType.Rest;
                    break;
            }

            // Set to true for every mapped record, unlike the file-based settings.
            newModel.UsesTransportFactory = true;
            return newModel;
        }
    }
}
