/*
 * Builds the data service that matches the transport type in the given connection settings: socket
 * and HTTP services are constructed directly, while REST goes through its static Create method.
 */
using Core.Services.DataService;
using ClientApi.Transport.Http;
using ClientApi.Transport.Rest;
using Navigator.Core.Common;
using Navigator.Core.Data.Client.Sockets;

namespace Navigator.Core.Data.ClientApi.Core
{
	public static class DataTransportServiceFactory
	{
		public static ICoreDataService CreateTransportService(ConnectionSettings connectionSettings)
		{
			switch (connectionSettings.Transport.Type)
			{
				case TransportType.Socket:
					return new SocketTransportDataService(connectionSettings);
				case TransportType.Http:
					return new HttpTransportDataService(connectionSettings);
				case TransportType.Rest:
					return RestTransportDataService.Create(connectionSettings);
			}

			// Any other transport type gets null, so callers must check the result.
			return null;
		}
	}
}
