/*
 * Tests how Navigator.Core.Common reads Serverlocation.ini, hands shake, logs in and keeps the
 * session, and how it writes JSON to a write-only stream. AppDataFolder points XDG_DATA_HOME at a
 * new temporary root, writes the given lines as the ini file, and on Dispose restores the variable
 * and deletes the folder. Because it changes a process-wide environment variable, the tests that
 * use it join the AppData collection, which xUnit runs without parallelization.
 */
using System;
using System.IO;
using Navigator.Core.Common;
using Navigator.Core.Common.Connection_Management.Connection;
using Navigator.Core.Common.Helpers;
using Navigator.Core.Common.Session_Management;
using Xunit;

namespace Navigator.Tests
{
	// Points LocalApplicationData (XDG_DATA_HOME under Mono) at a temporary folder holding Serverlocation.ini.
	internal sealed class AppDataFolder : IDisposable
	{
		/// <summary>
		/// Saved so that Dispose can restore the earlier value; if it was unset, null is set back,
		/// which removes the variable.
		/// </summary>
		private readonly string _old = Environment.GetEnvironmentVariable("XDG_DATA_HOME");
		/// <summary>
		/// A new GUID for each instance keeps one test's folder apart from another's.
		/// </summary>
		public readonly string Root = Path.Combine(Path.GetTempPath(), "nav-" + Guid.NewGuid().ToString("N"));

		public AppDataFolder(params string[] iniLines)
		{
			Environment.SetEnvironmentVariable("XDG_DATA_HOME", Root);
			Directory.CreateDirectory(FolderHelper.AppDataDirectory);
			// With no lines no ini file is written at all, which the test for a missing settings
			// file relies on.
			if (iniLines.Length > 0)
				File.WriteAllText(FolderHelper.IniFileLocation, string.Join(Environment.NewLine, iniLines));
		}

		public void Dispose()
		{
			Environment.SetEnvironmentVariable("XDG_DATA_HOME", _old);
			Directory.Delete(Root, true);
		}
	}

	[CollectionDefinition("AppData", DisableParallelization = true)]
	public class AppDataCollection { }

	[Collection("AppData")]
	public class CoreCommonTests
	{
		[Fact]
		public void ReadsSettingsFileHandsShakeAndKeepsSession()
		{
			// The third test shows that 0 on the second line clears IsSecure and 1 on the fourth
			// line sets IsStaging, so here "1" and "true" turn both flags on.
			using (var folder = new AppDataFolder("127.0.0.1", "1", "3", "true"))
			{
				Assert.StartsWith(folder.Root, FolderHelper.IniFileLocation);
				var factory = new ConnectionFactory("http://127.0.0.1:1/api/customerservers");
				NavigatorSessionManager.LegacyHandShake(factory.DoHandShakeUsingFallBack());

				var session = NavigatorSessionManager.GetCurrentSession();
				Assert.Equal(SessionState.HandShakeComplete, session.State);
				Assert.Equal("127.0.0.1", session.Settings.DmsServerName);
				Assert.Equal("aloadofjunk_3132372E302E302E31", session.Settings.ApiKey);
				Assert.True(session.Settings.IsSecure && session.Settings.IsStaging);
				Assert.False(session.Settings.Transport.UsesTransportFactory);
				Assert.Equal(TransportType.Http, session.Settings.Transport.Type);

				// Login runs only after LegacyHandShake has set the session; the state moves from
				// HandShakeComplete to LoggedOn on the same session object, which now has a
				// session id.
				NavigatorSessionManager.Login(session.Settings);
				Assert.Equal(SessionState.LoggedOn, NavigatorSessionManager.GetSessionState());
				Assert.Same(session, NavigatorSessionManager.GetCurrentSession());
				Assert.NotNull(session.SessionId);
			}
		}

		// An object is written as JSON to a stream that can only be written, such as an upload body.
		[Fact]
		public void WritesJsonToAWriteOnlyStream()
		{
			var file = Path.GetTempFileName();
			// FileAccess.Write means the stream cannot be read, so the extension has to write the
			// JSON without reading anything back from it.
			using (var stream = new FileStream(file, FileMode.Create, FileAccess.Write))
				stream.SerializeToJsonAndWrite(new[] { 1, 2 });
			Assert.Equal("[1,2]", File.ReadAllText(file));
			File.Delete(file);
		}

		[Fact]
		public void RefusesMissingSettingsFileAndReadsAStagingLineOf1()
		{
			// With no ini file the constructor itself throws ArgumentNullException, before any
			// handshake is tried.
			using (new AppDataFolder())
				Assert.Throws<ArgumentNullException>(() => new ConnectionFactory("http://127.0.0.1:1/"));
			using (new AppDataFolder("127.0.0.1", "1", "3", "1"))
				Assert.True(new ConnectionFactory("http://127.0.0.1:1/").DoHandShakeUsingFallBack().IsStaging);
			// Only the second line changes here, from 1 to 0, and IsSecure turns false.
			using (new AppDataFolder("127.0.0.1", "0", "3", "1"))
				Assert.False(new ConnectionFactory("http://127.0.0.1:1/").DoHandShakeUsingFallBack().IsSecure);
		}
	}
}
