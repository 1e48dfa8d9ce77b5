/*
 * Runs the Squirrel-based update manager against a local folder feed and an install root, both
 * inside a temp directory that is unique to each test. A fake app service supplies the client and
 * server versions. Each test publishes full releases into the feed and runs one update. It then
 * checks which app-version folder was written and how often the download and install callbacks
 * fired. The outcomes show that the server's version is the target: a release newer than the
 * server is ignored, and of two new releases the one matching the server is installed.
 */
using System;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Security.Cryptography;
using System.Threading.Tasks;
using Navigator.Updater.Contracts;
using Navigator.Updater.Squirrel;
using Xunit;

namespace Navigator.Tests
{
    public class SquirrelUpdaterTests : IDisposable
    {
        /// <summary>
        /// A fresh GUID for each test-class instance keeps each test's folders apart; Dispose
        /// removes the whole tree.
        /// </summary>
        private readonly string _dir = Path.Combine(Path.GetTempPath(), "upd-" + Guid.NewGuid().ToString("N"));
        private string Feed => Path.Combine(_dir, "feed");
        private string Root => Path.Combine(_dir, "root");

        /// <summary>
        /// Returns the configured client and server versions and counts the downloaded and
        /// installed callbacks.
        /// </summary>
        private class AppService : INavigatorAppService
        {
            public string Client, Server;
            public int Downloaded, Installed;
            public Task<SemanticVersion> GetClientVersionAsync() => Task.FromResult(new SemanticVersion(Client));
            public Task<SemanticVersion> GetServerVersionAsync() => Task.FromResult(new SemanticVersion(Server));
            public void OnUpdateDownloaded() => Downloaded++;
            public void OnUpdateInstalled() => Installed++;
        }

        public SquirrelUpdaterTests()
        {
            Directory.CreateDirectory(Feed);
            // The app-1.0.0 folder stands for the installed client version that each update starts
            // from.
            Directory.CreateDirectory(Path.Combine(Root, "app-1.0.0"));
        }

        public void Dispose() => Directory.Delete(_dir, true);

        // Publishes one full release into the feed folder and lists it in RELEASES.
        private void Publish(string version)
        {
            var name = $"Navigator-{version}-full.nupkg";
            var file = Path.Combine(Feed, name);
            // The package is a zip with one entry, lib/net45/Navigator.exe, whose text names the
            // version, so the installed file can be traced back to its release.
            using (var zip = ZipFile.Open(file, ZipArchiveMode.Create))
            using (var w = new StreamWriter(zip.CreateEntry("lib/net45/Navigator.exe").Open()))
                w.Write("build " + version);
            // The using block closes the zip before hashing, so the SHA-1 and the length cover the
            // finished file.
            string sha;
            using (var s = SHA1.Create()) sha = string.Concat(s.ComputeHash(File.ReadAllBytes(file)).Select(b => b.ToString("X2")));
            // Each RELEASES line holds the uppercase hex SHA-1, the file name and the size in
            // bytes; appending lets a test publish several releases.
            File.AppendAllText(Path.Combine(Feed, "RELEASES"), $"{sha} {name} {new FileInfo(file).Length}\n");
        }

        private async Task<AppService> Update(string client, string server)
        {
            var app = new AppService { Client = client, Server = server };
            // Builds the manager for the app id Navigator over the feed and the root, runs a
            // single update, and disposes the manager before the counters are read.
            using (var manager = await new SquirrelUpdateManagerBuilder().Build(app, "Navigator", Feed, Root))
                await manager.UpdateAsync();
            return app;
        }

        [Fact]
        public async Task ChecksForAndAppliesTheUpdateOfTheServersVersion()
        {
            Publish("2.0.0");
            var app = await Update("1.0.0", "2.0.0");
            // The exe lands directly in the version folder, without the lib/net45 prefix it has
            // inside the package.
            Assert.Equal("build 2.0.0", File.ReadAllText(Path.Combine(Root, "app-2.0.0", "Navigator.exe")));
            Assert.Equal(1, app.Downloaded);
            Assert.Equal(1, app.Installed);
        }

        [Fact]
        public async Task ReleaseNewerThanTheServerIsNotTaken()
        {
            Publish("3.0.0");
            var app = await Update("1.0.0", "2.0.0");
            // With client 1.0.0, server 2.0.0 and only 3.0.0 published, nothing is downloaded and
            // no 3.0.0 folder appears.
            Assert.False(Directory.Exists(Path.Combine(Root, "app-3.0.0")));
            Assert.Equal(0, app.Downloaded);
        }

        [Fact]
        public async Task OfTwoNewReleasesTheServersVersionIsInstalled()
        {
            Publish("1.5.0");
            Publish("2.0.0");
            // With server 1.5.0 and both 1.5.0 and 2.0.0 published, 1.5.0 is installed even though
            // 2.0.0 is newer.
            var app = await Update("1.0.0", "1.5.0");
            Assert.Equal("build 1.5.0", File.ReadAllText(Path.Combine(Root, "app-1.5.0", "Navigator.exe")));
            Assert.Equal(1, app.Installed);
        }
    }
}
