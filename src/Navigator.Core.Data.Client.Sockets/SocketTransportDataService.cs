/*
 * Implements ICoreDataService by forwarding each call to a remote SocketServer object reached
 * through .NET Remoting over TCP. The constructor makes sure a TCP client channel exists, then
 * builds a proxy for port 50010 on the configured server name. Every method runs the remote call
 * synchronously and returns an already-completed task.
 */
using Core.Services.DataService;
using DmsServer;
using Navigator.Core.Common;
using System;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Tcp;
using System.Threading.Tasks;

namespace Navigator.Core.Data.Client.Sockets
{
    /// <summary>
    /// Легаси сервис данных работающий через сокеты
    /// </summary>
    public class SocketTransportDataService : ICoreDataService
    {
        private SocketServer _socketServer;
        public SocketTransportDataService(ConnectionSettings settings)
        {
            _connectionsSettings = settings;
            // Registering a second channel named "tcp" throws, so the channel is only added when
            // none exists in the process.
            if (ChannelServices.GetChannel("tcp") == null)
                ChannelServices.RegisterChannel(new TcpClientChannel(), false);
            // GetObject only creates a proxy, so an unreachable server shows up on the first call.
            _socketServer = (SocketServer)Activator.GetObject(typeof(SocketServer),
                    string.Format("TCP://{0}:50010/SocketServer2", _connectionsSettings.DmsServerName));
        }

        /// <summary>
        /// Remote exceptions are thrown directly to the caller rather than through a faulted task.
        /// </summary>
        public Task<string> CallProgAsync(string progName, string progParams) => Task.FromResult<string>(_socketServer.CallProg(progName, progParams));

        public Task PostFileAsync(string serverFilePath, byte[] data)
        {
            _socketServer.WriteFile(serverFilePath, data);
            return Task.CompletedTask;
        }
        public Task<byte[]> GetFileAsync(string serverFilePath) => Task.FromResult<byte[]>(_socketServer.ReadFile(serverFilePath));

        public Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length) => Task.FromResult<byte[]>(_socketServer.ReadFile(serverFilePath, offset, length));

        public Task<long> GetFileSizeAsync(string serverFilePath) => Task.FromResult<long>((long)_socketServer.GetFileSize(serverFilePath));

        private ConnectionSettings _connectionsSettings;
    }
}
