using System;
using System.Threading.Tasks;
using NLog;

namespace Navigator.Updater.Contracts
{
    /// <summary>
    /// Brings the client up to the server's version: nothing happens unless the server is ahead
    /// of the client; the install only follows a successful download.
    /// </summary>
    public abstract class NavigatorUpdateManager : IDisposable
    {
        protected ILogger _logger;

        public abstract Task UpdateAsync();

        protected async Task UpdateAsync(SemanticVersion clientVersion, SemanticVersion serverVersion)
        {
            _logger?.Info($"Client version: {clientVersion}, server version: {serverVersion}");
            if (clientVersion.CompareTo(serverVersion) >= 0)
            {
                _logger?.Info("Client is up to date.");
                return;
            }

            if (await DownloadUpdateAsync(serverVersion))
            {
                await InstallUpdateAsync();
            }
        }

        protected abstract Task<bool> DownloadUpdateAsync(SemanticVersion version);

        protected abstract Task InstallUpdateAsync();

        public abstract void Restart();

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }

        protected virtual void Dispose(bool disposing)
        {
        }
    }
}
