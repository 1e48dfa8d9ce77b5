// Stand-in for Squirrel.UpdateManager: a plain updater of a folder install. The install lives in
// rootDirectory (default %LocalAppData%\<app>) as app-<version> folders; updates are read from a
// RELEASES file in a folder or at a URL, packages (.nupkg zips) are downloaded into
// rootDirectory\packages, checked by size and SHA1, and the newest is unpacked into a new app-<version>.
using System;
using System.Diagnostics;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Net;
using System.Security.Cryptography;
using System.Collections.Generic;
using System.Threading.Tasks;
using Microsoft.Win32;
using NuGet;

namespace Squirrel
{
    public interface IFileDownloader
    {
        Task DownloadFile(string url, string targetFile);
    }

    [Flags]
    public enum ShortcutLocation
    {
        StartMenu = 1 << 0,
        Desktop = 1 << 1,
    }

    public class UpdateManager : IDisposable
    {
        readonly string _urlOrPath;
        readonly string _rootDirectory;
        readonly IFileDownloader _urlDownloader;

        public UpdateManager(string urlOrPath, string applicationName, string rootDirectory, IFileDownloader urlDownloader)
        {
            _urlOrPath = urlOrPath;
            ApplicationName = applicationName;
            _rootDirectory = rootDirectory ?? Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), applicationName);
            _urlDownloader = urlDownloader;
        }

        public string ApplicationName { get; }

        string PackagesDirectory => Path.Combine(_rootDirectory, "packages");

        bool IsUrl => _urlOrPath.StartsWith("http://", StringComparison.OrdinalIgnoreCase) || _urlOrPath.StartsWith("https://", StringComparison.OrdinalIgnoreCase);

        string Source(string fileName) => IsUrl ? _urlOrPath.TrimEnd('/') + "/" + Uri.EscapeDataString(fileName) : Path.Combine(_urlOrPath, fileName);

        SemanticVersion CurrentlyInstalledVersion()
        {
            if (!Directory.Exists(_rootDirectory)) return null;
            return Directory.GetDirectories(_rootDirectory, "app-*")
                .Select(d => { try { return new SemanticVersion(Path.GetFileName(d).Substring(4)); } catch (ArgumentException) { return null; } })
                .Where(v => v != null)
                .OrderByDescending(v => v, Comparer<SemanticVersion>.Create((a, b) => a.CompareTo(b)))
                .FirstOrDefault();
        }

        public async Task<UpdateInfo> CheckForUpdate()
        {
            string text;
            if (IsUrl)
            {
                // The RELEASES file is fetched with a new WebClient even when a downloader was
                // passed in, while Squirrel's own IFileDownloader also has a DownloadUrl method
                // that it uses for this file.
                using (var client = new WebClient())
                    text = await client.DownloadStringTaskAsync(Source("RELEASES"));
            }
            else
            {
                text = File.ReadAllText(Source("RELEASES"));
            }

            var info = new UpdateInfo { CurrentlyInstalledVersion = CurrentlyInstalledVersion() };
            // Delta packages are dropped here, so only full packages are downloaded and applied,
            // whereas Squirrel can apply a chain of deltas instead.
            var full = ReleaseEntry.ParseReleaseFile(text).Where(r => !r.IsDelta).OrderBy(r => r.Version, Comparer<SemanticVersion>.Create((a, b) => a.CompareTo(b))).ToList();
            if (info.CurrentlyInstalledVersion == null)
                info.ReleasesToApply.AddRange(full.Skip(Math.Max(full.Count - 1, 0)));
            else
                info.ReleasesToApply.AddRange(full.Where(r => r.Version.CompareTo(info.CurrentlyInstalledVersion) > 0));
            return info;
        }

        public async Task DownloadReleases(IEnumerable<ReleaseEntry> releasesToDownload)
        {
            Directory.CreateDirectory(PackagesDirectory);
            foreach (var release in releasesToDownload)
            {
                var target = Path.Combine(PackagesDirectory, release.Filename);
                if (IsUrl)
                {
                    if (_urlDownloader != null)
                        await _urlDownloader.DownloadFile(Source(release.Filename), target);
                    else
                        using (var client = new WebClient())
                            await client.DownloadFileTaskAsync(Source(release.Filename), target);
                }
                else
                {
                    File.Copy(Source(release.Filename), target, true);
                }
                CheckPackage(release, target);
            }
        }

        static void CheckPackage(ReleaseEntry release, string file)
        {
            var length = new FileInfo(file).Length;
            string hash;
            using (var sha = SHA1.Create())
            using (var stream = File.OpenRead(file))
                hash = string.Concat(sha.ComputeHash(stream).Select(b => b.ToString("X2")));
            if (length != release.Filesize || !hash.Equals(release.SHA1, StringComparison.OrdinalIgnoreCase))
            {
                File.Delete(file);
                throw new InvalidDataException("Corrupt package: " + release.Filename);
            }
        }

        /// <summary>Unpacks the newest release to apply into app-&lt;version&gt; and returns that folder.</summary>
        public Task<string> ApplyReleases(UpdateInfo updateInfo)
        {
            // Only the last entry is unpacked. Unlike Squirrel, this stub runs no
            // --squirrel-updated hooks, updates no shortcuts and leaves older app- folders in
            // place.
            var release = updateInfo.ReleasesToApply.Last();
            var package = Path.Combine(PackagesDirectory, release.Filename);
            if (!File.Exists(package))
                throw new FileNotFoundException("Release not downloaded: " + release.Filename, package);
            CheckPackage(release, package);

            var target = Path.Combine(_rootDirectory, "app-" + release.Version);
            Directory.CreateDirectory(target);
            using (var zip = ZipFile.OpenRead(package))
            {
                foreach (var entry in zip.Entries)
                {
                    var parts = entry.FullName.Split('/');
                    // Program files sit under lib/<framework>/ in the package.
                    if (parts.Length < 3 || parts[0] != "lib" || entry.Name.Length == 0) continue;
                    var file = Path.Combine(target, Path.Combine(parts.Skip(2).ToArray()));
                    Directory.CreateDirectory(Path.GetDirectoryName(file));
                    entry.ExtractToFile(file, true);
                }
            }
            return Task.FromResult(target);
        }

        public static void RestartApp(string exeToStart)
        {
            // Squirrel restarts the app through Update.exe and can pass arguments. This stub
            // starts exeToStart itself, with no arguments, and then ends the process.
            Process.Start(exeToStart);
            Environment.Exit(0);
        }

        string ShortcutFile(string exeName, ShortcutLocation location)
        {
            var folder = location == ShortcutLocation.Desktop
                ? Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                : Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu), "Programs", ApplicationName);
            return Path.Combine(folder, Path.GetFileNameWithoutExtension(exeName) + ".url");
        }

        /// <summary>
        /// This stub writes .url Internet shortcuts that point at the exe in the current
        /// app-&lt;version&gt; folder, and it ignores programArguments. Squirrel writes .lnk files
        /// that start the app through Update.exe.
        /// </summary>
        public void CreateShortcutsForExecutable(string exeName, ShortcutLocation locations, bool updateOnly, string programArguments, string icon)
        {
            var version = CurrentlyInstalledVersion();
            var exe = Path.Combine(version == null ? _rootDirectory : Path.Combine(_rootDirectory, "app-" + version), exeName);
            foreach (ShortcutLocation location in Enum.GetValues(typeof(ShortcutLocation)))
            {
                if (!locations.HasFlag(location)) continue;
                var file = ShortcutFile(exeName, location);
                if (updateOnly && !File.Exists(file)) continue;
                Directory.CreateDirectory(Path.GetDirectoryName(file));
                File.WriteAllText(file, "[InternetShortcut]\r\nURL=" + new Uri(exe).AbsoluteUri + "\r\n" + (icon != null ? "IconFile=" + icon + "\r\nIconIndex=0\r\n" : ""));
            }
        }

        public void RemoveShortcutsForExecutable(string exeName, ShortcutLocation locations)
        {
            foreach (ShortcutLocation location in Enum.GetValues(typeof(ShortcutLocation)))
                if (locations.HasFlag(location))
                    File.Delete(ShortcutFile(exeName, location));
        }

        const string UninstallKey = @"Software\Microsoft\Windows\CurrentVersion\Uninstall\";

        public Task<RegistryKey> CreateUninstallerRegistryEntry()
        {
            var key = Registry.CurrentUser.CreateSubKey(UninstallKey + ApplicationName);
            key.SetValue("DisplayName", ApplicationName);
            key.SetValue("DisplayVersion", CurrentlyInstalledVersion()?.ToString() ?? "");
            key.SetValue("InstallLocation", _rootDirectory);
            key.SetValue("UninstallString", "\"" + Path.Combine(_rootDirectory, "Update.exe") + "\" --uninstall");
            return Task.FromResult(key);
        }

        public void RemoveUninstallerRegistryEntry()
        {
            Registry.CurrentUser.DeleteSubKeyTree(UninstallKey + ApplicationName, false);
        }

        public void Dispose()
        {
        }
    }

    public static class EasyModeMixin
    {
        static string ThisExe => Path.GetFileName(Process.GetCurrentProcess().MainModule.FileName);

        public static void CreateShortcutForThisExe(this UpdateManager updateManager)
        {
            updateManager.CreateShortcutsForExecutable(ThisExe, ShortcutLocation.Desktop | ShortcutLocation.StartMenu, false, null, null);
        }

        public static void RemoveShortcutForThisExe(this UpdateManager updateManager)
        {
            updateManager.RemoveShortcutsForExecutable(ThisExe, ShortcutLocation.Desktop | ShortcutLocation.StartMenu);
        }
    }

    /// <summary>Runs the install/update/uninstall hooks that the installer asks for on the command line.</summary>
    public static class SquirrelAwareApp
    {
        public static void HandleEvents(Action<SemanticVersion> onInitialInstall = null, Action<SemanticVersion> onAppUpdate = null,
            Action<SemanticVersion> onAppUninstall = null, Action onFirstRun = null)
        {
            var args = Environment.GetCommandLineArgs().Skip(1).ToArray();
            if (args.Length == 0) return;
            if (args[0] == "--squirrel-firstrun")
            {
                onFirstRun?.Invoke();
                return;
            }
            if (args.Length < 2) return;
            Action<SemanticVersion> hook =
                args[0] == "--squirrel-install" ? onInitialInstall :
                args[0] == "--squirrel-updated" ? onAppUpdate :
                args[0] == "--squirrel-uninstall" ? onAppUninstall : null;
            // Squirrel also recognises --squirrel-obsolete. In this stub that flag, like any
            // other, returns without a hook and without exiting.
            if (args[0] != "--squirrel-install" && args[0] != "--squirrel-updated" && args[0] != "--squirrel-uninstall") return;
            hook?.Invoke(new SemanticVersion(args[1]));
            // The installer waits for the hook to finish; the app does not go on.
            Environment.Exit(0);
        }
    }
}
