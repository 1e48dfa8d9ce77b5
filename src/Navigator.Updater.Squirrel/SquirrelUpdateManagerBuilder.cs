/*
 * Creates SquirrelUpdateManager instances typed as NavigatorUpdateManager. One route takes a ready
 * NavigatorAppInfo; the other first asks an INavigatorAppService for the client and server
 * versions. Overloads without a logger pass null.
 */
using System;
using System.Threading.Tasks;
using Navigator.Updater.Contracts;
using NLog;
using Squirrel;

namespace Navigator.Updater.Squirrel
{
    public class SquirrelUpdateManagerBuilder
    {
        public NavigatorUpdateManager Build(NavigatorAppInfo navigatorAppInfo, IUpdateReporter updateReportService)
        {
            return new SquirrelUpdateManager(navigatorAppInfo, null, updateReportService);
        }

        public NavigatorUpdateManager Build(NavigatorAppInfo navigatorAppInfo, ILogger logger, IUpdateReporter updateReportService)
        {
            return new SquirrelUpdateManager(navigatorAppInfo, logger, updateReportService);
        }

        public async Task<NavigatorUpdateManager> Build(INavigatorAppService navigatorAppService, ILogger logger, string appName, string updatesPath, string rootDirectory = null)
        {
            // The client version is fetched first and the server version after it. Both are stored
            // as strings, which the manager parses later.
            var clientVersion = await navigatorAppService.GetClientVersionAsync();
            var serverVersion = await navigatorAppService.GetServerVersionAsync();
            var navigatorAppInfo = new NavigatorAppInfo
            {
                ApplicationName = appName,
                UpdatesPath = updatesPath,
                ClientVersion = clientVersion.ToString(),
                ServerVersion = serverVersion.ToString(),
                RootDirectory = rootDirectory
            };

            // The app service also acts as the update reporter. Wrapping the synchronous Build in
            // Task.FromResult and awaiting it simply returns the built manager.
            return await Task.FromResult(Build(navigatorAppInfo, logger, navigatorAppService));
        }

        public async Task<NavigatorUpdateManager> Build(INavigatorAppService navigatorAppService, string appName, string updatesPath, string rootDirectory = null)
        {
            return await Build(navigatorAppService, null, appName, updatesPath, rootDirectory);
        }
    }
}
