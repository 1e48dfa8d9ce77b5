/*
 * Wraps a Squirrel UpdateManager so that the NavigatorUpdateManager flow only downloads and
 * applies releases up to the server's version. DownloadUpdateAsync checks the update source and
 * keeps its result in _updateInfo. InstallUpdateAsync applies what remains there and records the
 * new executable path, which Restart then launches, so the three must run in that order. The
 * logger and the reporter may be null, and every call to them is null-conditional.
 */
using System;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using Navigator.Updater.Contracts;
using NLog;
using NuGet;
using Squirrel;
using SemanticVersion = Navigator.Updater.Contracts.SemanticVersion;

namespace Navigator.Updater.Squirrel
{
    public class SquirrelUpdateManager : NavigatorUpdateManager
    {
        private readonly NavigatorAppInfo _appInfo;
        private readonly IUpdateReporter _updateReportService;
        private readonly UpdateManager _updateManager;
        /// <summary>
        /// Holds the result of the latest update check. It is null until DownloadUpdateAsync runs,
        /// and there it is cut down to the releases that were actually downloaded.
        /// </summary>
        private UpdateInfo _updateInfo;
        /// <summary>
        /// Set by InstallUpdateAsync to the new version's executable; while it is still empty,
        /// Restart does nothing.
        /// </summary>
        protected string InstalledVersionExePath;

        internal SquirrelUpdateManager(NavigatorAppInfo appInfo, ILogger logger, IUpdateReporter updateReportService)
        {
            _appInfo = appInfo;
            _updateReportService = updateReportService;
            _updateManager = new UpdateManager(urlOrPath: _appInfo.UpdatesPath, 
                applicationName: _appInfo.ApplicationName, 
                rootDirectory: _appInfo.RootDirectory,
                urlDownloader: null);

            _logger = logger;
        }

        public override async Task UpdateAsync()
        {
            // Both versions come in the app info as strings and are parsed here before they are
            // passed to the base update flow.
            var clientVersion = new SemanticVersion(_appInfo.ClientVersion);
            var serverVersion = new SemanticVersion(_appInfo.ServerVersion);

            await UpdateAsync(clientVersion, serverVersion);
        }

        protected override async Task<bool> DownloadUpdateAsync(SemanticVersion version)
        {
            // The server version is converted to NuGet's SemanticVersion so it can be compared
            // with the Squirrel release versions.
            var squirrelVerion = new NuGet.SemanticVersion(version.ToString());
            _logger?.Info("Checking for updates ...");
            _updateInfo = await _updateManager.CheckForUpdate();

            if (_updateInfo.ReleasesToApply.Any())
            {
                _logger?.Info("Releases to apply found ...");

                // Keeps releases at or below the server version. With server 2.1.0 and pending
                // releases 2.0.0, 2.1.0 and 2.2.0, only 2.0.0 and 2.1.0 remain.
                var releasesAsAppServerVersion = _updateInfo.ReleasesToApply
                    .Where(release => release.Version.CompareTo(squirrelVerion) <= 0)
                    .ToList();

                if (releasesAsAppServerVersion.Any())
                {
                    _logger?.Info("Releases to apply as server version found ...");
                    // Releases newer than the server version are never downloaded, so they are
                    // dropped from _updateInfo, which InstallUpdateAsync passes to ApplyReleases.
                    _updateInfo.ReleasesToApply.RemoveAll(release => !releasesAsAppServerVersion.Contains(release));
                    await _updateManager.DownloadReleases(releasesAsAppServerVersion);
                    _updateReportService?.OnUpdateDownloaded();
                    // Returns true only when at least one release was downloaded; every other path
                    // ends at false.
                    return true;
                }
                else
                {
                    _logger?.Info("Releases to apply as server version not found");
                }
            }
            else
            {
                _logger?.Info("Releases to apply not found.");
            }

            return false;
        }

        protected override async Task InstallUpdateAsync()
        {
            // Installing depends on the trimmed release list stored by DownloadUpdateAsync, so
            // calling this first is an error.
            if (_updateInfo == null)
            {
                throw new InvalidOperationException("Need to Download Updates first.");
            }

            if (_updateInfo.ReleasesToApply.Any())
            {
                _logger?.Info("Applying releases ...");
                var newlyInstalledVerionPath = await _updateManager.ApplyReleases(_updateInfo);
                _logger?.Info("Releases applied, new version path: " + newlyInstalledVerionPath);
                // Joins the returned version directory with the application name plus .exe; for
                // ApplicationName Navigator the file is Navigator.exe in that directory.
                InstalledVersionExePath = Path.Combine(newlyInstalledVerionPath, $"{_updateManager.ApplicationName}.exe");
                _updateReportService?.OnUpdateInstalled();
            }
            else
            {
                _logger?.Info("No releases to apply");
            }
        }

        protected override void Dispose(bool disposing)
        {
            base.Dispose(disposing);
            // The base class is disposed first, then the Squirrel manager that this instance
            // created in its constructor.
            _updateManager.Dispose();
        }

        public override void Restart()
        {
            _logger?.Info("Restarting app ...");
            // Without a completed install there is nothing new to launch, so only a log entry is
            // written.
            if (string.IsNullOrEmpty(InstalledVersionExePath))
            {
                _logger?.Info("New Installed version exe path empty!");
                return;
            }

            _logger?.Info("New Installed version, path to start: " + InstalledVersionExePath);
            UpdateManager.RestartApp(InstalledVersionExePath);
        }
    }
}
