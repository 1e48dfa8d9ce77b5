' Drives the application's self-update through the Squirrel library. At startup SquirrelAware
' handles Squirrel's install, update, uninstall and first-run events. Later, CheckUpdatesAsync
' asks a version service for the server's version and builds a release URL from it. It then either
' hands off to a Squirrel update manager or, when no Update.exe exists, downloads and launches a
' Setup executable and ends the running processes. The updater ini file is shared state:
' Initialize resets and seeds it, and GetUpdatesUrl reads its URL template. NavigatorAppService is
' the callback object the Squirrel builder uses for versions and update notifications.
Imports DevExpress.Utils.CommonDialogs
Imports TalvoTia
Imports TalvoTia.Dictionaries
Imports SolrifenObjects
Imports Navigator.Core.Common.Helpers
Imports Navigator.Updater
Imports Navigator.Updater.Squirrel
Imports Navigator.Updater.Utils
Imports Newtonsoft.Json
Imports NLog
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Text
Imports Squirrel
Imports System.Net.Http
Imports Navigator.Core.Common
Imports Extensions


Public Class UpdaterHelper
    ''' <summary>
    ''' Named logger shared by every method here and by the nested service; calls written with ?.
    ''' simply skip logging when it is Nothing.
    ''' </summary>
    Private Shared ReadOnly logger As Logger = LogManager.GetLogger("updaterFileLogger")

    ''' <summary>
    ''' Public entry point that returns the task from CheckUpdates unchanged, so callers may await
    ''' it or let it run; exceptions inside are logged there, not surfaced.
    ''' </summary>
    Public Shared Function CheckUpdatesAsync(mainForm As frmDmsBaseWithMenu, serverName As String) As Task
        Return CheckUpdates(mainForm, serverName)
    End Function

    ''' <summary>
    ''' Meant to run early at startup. HandleEvents dispatches Squirrel's install, update and
    ''' uninstall hooks, after which the process usually exits, and flags a first run through the
    ''' closure over firstRun. Returns True when a first run completed its preparations.
    ''' </summary>
    Public Shared Function SquirrelAware() As Boolean
        Dim firstRun = False
        Try
            logger?.Info("Enabling Squirrel Aware ...")
            ' Note, in most of these scenarios, the app exits after this method
            ' completes!

            Using updateManager = New UpdateManager(GetUpdatesUrl(), "Navigator", Nothing, Nothing)
                ' The manager is built from GetUpdatesUrl() with no server version, so
                ' [SPRINT_VERSION] is filled from the running assembly's Major.Minor; the same
                ' manager is handed to each hook and disposed when the Using block ends.
                SquirrelAwareApp.HandleEvents(
                    onInitialInstall:=Sub(v) UpdaterHelper.CreateShortcuts(updateManager),
                    onAppUpdate:=Sub(v) UpdaterHelper.OnAppUpdate(updateManager),
                    onAppUninstall:=Sub(v) UpdaterHelper.RemoveShortcuts(updateManager),
                    onFirstRun:=Sub() firstRun = True)

                ' firstRun is set by the onFirstRun lambda synchronously inside HandleEvents, so
                ' its value is known here. On a first run, shortcuts are created, the ini file is
                ' reset and seeded, and a previous MSI install is removed when its files are
                ' found.
                If firstRun Then
                    logger?.Info("First run prepartions ...")
                    CreateShortcuts(updateManager)
                    UpdaterHelper.Initialize()
                    UpdaterHelper.TryUninstallOldMsi()
                End If
            End Using
            Return firstRun
        Catch ex As Exception
            logger?.Error(ex, "Error while preparing for squirrel aware")
        End Try
    End Function

    ''' <summary>
    ''' Fallback for installs without Update.exe. It fetches Setup-&lt;version&gt;.exe into the app
    ''' data folder unless the file is already there, starts it, then kills the other same-named
    ''' processes and finally itself. The version defaults to the running assembly's; for example,
    ''' server 5.3.1 gives Setup-5.3.1.exe fetched from a URL whose sprint segment is 5.3. Returns
    ''' False when an exception is caught.
    ''' </summary>
    Private Shared Function UpgradeToSquirrel(Optional serverVersion As SemanticVersion = Nothing) As Boolean
        Try
            logger?.Info("Upgrading to new squirrel installer version ...")
            Dim version = If(serverVersion IsNot Nothing, serverVersion, New SemanticVersion(Reflection.Assembly.GetExecutingAssembly().GetName().Version))
            Dim setupFileName As String = $"Setup-{version.ToString()}.exe"

            Dim setupFilePath As String = FolderHelper.CombinedPath(FolderHelper.AppDataDirectory, setupFileName)
            logger?.Info($"Current navigator version: {(version)}")
            logger?.Info($"Setup file name: {setupFileName}")
            logger?.Info($"Setup file path: {(setupFilePath)}")
            ' GetUpdatesUrl opens the ini file itself here; the trailing slash is ensured so the
            ' setup file name can be appended directly.
            Dim updatesUrl As String = CType(GetUpdatesUrl(version), String)
            If Not updatesUrl.EndsWith("/") Then
                updatesUrl &= "/"
            End If

            If Not File.Exists(setupFilePath) Then
                ' The blocking WebClient download runs on a worker task while
                ' BusyIndicatorHelper.Run shows the "Downloading updates ..." caption.
                BusyIndicatorHelper.Run(Task.Factory.StartNew(Sub()
                                                                  logger?.Info($"Downloading {setupFileName} from {updatesUrl}{setupFileName} to {setupFilePath}")
                                                                  Using webClient = New WebClient()
                                                                      webClient.DownloadFile($"{updatesUrl}{setupFileName}", setupFilePath)
                                                                  End Using
                                                              End Sub), Nothing, "Downloading updates ...", 500)

            End If
            ' Checked again, rather than in an Else, so both a freshly downloaded file and one
            ' left from an earlier attempt get launched.
            If File.Exists(setupFilePath) Then
                logger?.Info($"{setupFileName} downloaded or alredy exists.")
                logger?.Info($"Staring the new setup process, {setupFilePath}")
                ' The setup process is started before any process is killed, so it keeps running
                ' after this application ends.
                Dim processStartInfo As New ProcessStartInfo With {.FileName = setupFilePath, .UseShellExecute = True}
                Process.Start(processStartInfo)

                logger?.Info($"Finding and killing all running Navigator processes ...")
                ' Every other process with this executable's process name is killed first, with
                ' failures only logged. The current process is killed last, because killing itself
                ' ends this method.
                Dim currentProcess = Process.GetCurrentProcess()
                Dim runningProcesses = Process.GetProcessesByName(currentProcess.ProcessName)
                For Each p In runningProcesses
                    If p.Id = currentProcess.Id Then Continue For
                    Try
                        p.Kill()
                    Catch killEx As Exception
                        logger?.Warn(killEx, $"Not able to kill process {p.Id}")
                    End Try
                Next
                currentProcess.Kill()
            End If
            Return True
        Catch ex As Exception
            logger?.Error(ex, $"Error while upgrading to new installer")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Callback object passed to the Squirrel update manager builder: it supplies client and server
    ''' versions and receives download and install notifications. The shared settings field is
    ''' assigned only by the parameterless constructor and is not read in this class.
    ''' </summary>
    Private Class NavigatorAppService
        Implements INavigatorAppService
        Private Shared _sessionSettings As InnerSettings
        Private _restartCallBack As Action
        Private _MainForm As frmDmsBaseWithMenu
        Private _ServerVersionAPIAddress As String
        Private _ServerName As String

        ''' <summary>
        ''' JSON request body; Newtonsoft serializes the public field, so the server name is sent
        ''' under the key ck.
        ''' </summary>
        Private Class ServerName
            Public ck As String
        End Class

        ''' <summary>
        ''' Response shape; inheriting ServerName lets the reply's echoed ck be read alongside
        ''' ServerVersion, both matched by field name on deserialization.
        ''' </summary>
        Private Class ServerVersionResponse
            Inherits ServerName
            Public ServerVersion As String
        End Class

        ''' <summary>
        ''' Constructor used by CheckUpdates; _restartCallBack stays Nothing until SetUpdateCallBack
        ''' is called.
        ''' </summary>
        Public Sub New(mainForm As frmDmsBaseWithMenu, serverName As String, serverVersionAPIAddress As String)
            _MainForm = mainForm
            _ServerVersionAPIAddress = serverVersionAPIAddress
            _ServerName = serverName
        End Sub

        Public Sub New()
            _sessionSettings = New InnerSettings()
        End Sub

        Public Sub OnUpdateDownloaded() Implements INavigatorAppService.OnUpdateDownloaded
            logger?.Info($"update downloaded")
        End Sub

        ''' <summary>
        ''' Restart is offered only when CheckUpdates has already wired the callback; the callback
        ''' is handed to the main form's AskForNewVersionRestart, which decides when to run it.
        ''' </summary>
        Public Sub OnUpdateInstalled() Implements INavigatorAppService.OnUpdateInstalled
            logger?.Info($"Update installed")
            If _restartCallBack IsNot Nothing Then
                logger?.Info($"Restart call back found, invoking ...")
                Me._MainForm.AskForNewVersionRestart(_restartCallBack)
            End If
        End Sub

        ''' <summary>
        ''' The client version is the executing assembly's version, wrapped in a task to satisfy the
        ''' async interface.
        ''' </summary>
        Public Function GetClientVersionAsync() As Task(Of SemanticVersion) Implements INavigatorAppService.GetClientVersionAsync
            Return Task.Run(Function() New SemanticVersion(Reflection.Assembly.GetExecutingAssembly().GetName().Version))
        End Function

        ''' <summary>
        ''' Posts the server name as JSON to the version API and returns the reply's ServerVersion.
        ''' Falls back to 0.0.0 when either setting is empty or the reply has no version. For
        ''' example, a reply {"ck":"X","ServerVersion":"5.3.1"} yields 5.3.1. Exceptions from the
        ''' request or from parsing are not caught here and reach CheckUpdates' handler.
        ''' </summary>
        Public Async Function GetServerVersionAsync() As Task(Of SemanticVersion) Implements INavigatorAppService.GetServerVersionAsync
            logger?.Info($"Getting server version ...")
            Dim serverVersion As String = "0.0.0"
            If String.IsNullOrEmpty(_ServerVersionAPIAddress) Or String.IsNullOrEmpty(_ServerName) Then
                logger?.Warn($"Not able to find server version, the server-version-api-url or the server-name are empty.")
                logger?.Warn($"server-version-api-url:{_ServerVersionAPIAddress}, the server-name:{_ServerName}")
                Return New SemanticVersion(serverVersion)
            End If
            Dim serverName As New ServerName With {.ck = _ServerName}
            logger?.Info($"server-name: {_ServerName}")
            logger?.Info($"server-version-api-url: {_ServerVersionAPIAddress}")
            Dim content As New StringContent(JsonConvert.SerializeObject(serverName), Encoding.UTF8, "application/json")
            Using client As HttpClient = New HttpClient()
                client.DefaultRequestHeaders.Authorization = New System.Net.Http.Headers.AuthenticationHeaderValue("Bearer", "YOUR_API_KEY")

                logger?.Info("Calling api to reteive the server version ...")
                Using httpResponseMessage = Await client.PostAsync(_ServerVersionAPIAddress, content)
                    Using responseContent As HttpContent = httpResponseMessage.Content
                        Dim apiResponseContent = Await responseContent.ReadAsStringAsync()
                        logger?.Info($"Deserializing api response content: {apiResponseContent}")
                        Dim serverVersionResponse As ServerVersionResponse = JsonConvert.DeserializeObject(Of ServerVersionResponse)(apiResponseContent)
                        logger?.Info($"Founded response server version: {serverVersionResponse?.ServerVersion}")
                        logger?.Info($"Founded response server name: {serverVersionResponse?.ck}")
                        If serverVersionResponse IsNot Nothing AndAlso Not String.IsNullOrEmpty(serverVersionResponse.ServerVersion) Then
                            serverVersion = serverVersionResponse.ServerVersion
                        End If
                    End Using
                End Using
            End Using
            Return New SemanticVersion(serverVersion)
        End Function

        ''' <summary>
        ''' Called by CheckUpdates once the update manager exists, so that a later OnUpdateInstalled
        ''' has a restart to offer.
        ''' </summary>
        Friend Sub SetUpdateCallBack(restartCallBack As Action)
            Me._restartCallBack = restartCallBack
        End Sub
    End Class

    ''' <summary>
    ''' The update flow first refreshes the ini file and reads the version API address, with a
    ''' built-in default. It then gets the server version and derives the releases URL from it.
    ''' Without Update.exe it tries UpgradeToSquirrel twice and stops; otherwise it builds a
    ''' Squirrel manager with the service as callback and runs UpdateAsync. Any exception is logged
    ''' and swallowed.
    ''' </summary>
    Private Shared Async Function CheckUpdates(mainForm As frmDmsBaseWithMenu, serverName As String) As Task
        Try
            logger?.Info($"Checking for updates ...")
            ' Initialize runs before the ini file is opened here because it may delete and rewrite
            ' that file.
            UpdaterHelper.Initialize()
            Dim iniFile As New IniFile(FolderHelper.UpdaterIniFileLocation)
            Dim versionApiAddress = iniFile.GetValue("SERVER", "VersionAPI", "https://updates.example/api/customerservers/serverversion")

            Dim appService As New NavigatorAppService(mainForm, serverName, versionApiAddress)
            Dim serverVersion = Await appService.GetServerVersionAsync()
            ' The same IniFile instance is reused, and the server version fills [SPRINT_VERSION],
            ' so the 0.0.0 fallback produces a 0.0 segment.
            Dim updatesUrl As String = CType(UpdaterHelper.GetUpdatesUrl(serverVersion, iniFile), String)
            logger.Info($"updater version api: {versionApiAddress}")
            logger.Info($"updater releases url: {updatesUrl}")

            If String.IsNullOrEmpty(versionApiAddress) Or String.IsNullOrEmpty(updatesUrl) Then
                logger?.Warn($"Updater missing important configuration entries: actual serverVersionAPI is: '{versionApiAddress}', and actual releaseURL is: {updatesUrl}")
                Return
            End If

            ' Update.exe in the app's folder under LocalApplicationData marks a Squirrel install;
            ' when it is absent, the code takes the non-Squirrel path named in the log.
            Dim updateManagerFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Navigator", "Update.exe")
            logger?.Info($"Updater.exe file location: {updateManagerFile}")
            If Not File.Exists(updateManagerFile) Then
                logger?.Warn($"No way to do Squirrel updates, in non squirrel version.")
                logger?.Info($"Checking possibility to migrate to squirrel for version:{serverVersion} ...")
                ' A False result only means an exception was caught, so one retry is made; a
                ' successful upgrade normally ends the process inside the call.
                If Not UpdaterHelper.UpgradeToSquirrel(serverVersion) Then
                    ' Try once again to UpgradeToSquirrel
                    If Not UpdaterHelper.UpgradeToSquirrel(serverVersion) Then
                        logger?.Info($"Not able to Upgrade or the update.exe file not exists.")
                    End If
                End If
                Return
            End If
            If File.Exists(updateManagerFile) Then

                Dim squirrelUpdateManagerBuilder As New SquirrelUpdateManagerBuilder()
                Using updateManager = Await squirrelUpdateManagerBuilder.Build(appService, logger, "Navigator", updatesUrl, Nothing)
                    ' The callback closes over this manager and is set before UpdateAsync, so a
                    ' later OnUpdateInstalled can restart through it.
                    appService.SetUpdateCallBack(Sub() updateManager.Restart())
                    Await updateManager.UpdateAsync()
                End Using
            End If
        Catch ex As Exception
            logger?.Error(ex, $"Error while checking updates: ")
        End Try
    End Function

    ''' <summary>
    ''' Brings the updater ini file to the current config version. A file whose
    ''' UpdaterConfigFileVersion differs from UPDATER_CONFIG.CURRENT_UPDATER_CONFIG_VERSION, or that
    ''' lacks the entry, is deleted. The stamp is then written from
    ''' ENTRIES_DEFAULTS.CONFIG_INFO_VERSION, and VersionAPI and RELEASES Url defaults are set
    ''' wherever HasEntry reports them missing.
    ''' </summary>
    Private Shared Sub Initialize()
        logger?.Info($"Initializing the updater.ini file ...")
        Dim updaterIniFile = New IniFile(FolderHelper.UpdaterIniFileLocation)
        If updaterIniFile.HasEntry("CONFI_INFO", "UpdaterConfigFileVersion") Then
            Dim configInfoVersion As Integer = updaterIniFile.GetValue("CONFI_INFO", "UpdaterConfigFileVersion")
            If configInfoVersion <> UPDATER_CONFIG.CURRENT_UPDATER_CONFIG_VERSION Then
                File.Delete(FolderHelper.UpdaterIniFileLocation)
            End If
        Else
            If File.Exists(FolderHelper.UpdaterIniFileLocation) Then
                File.Delete(FolderHelper.UpdaterIniFileLocation)
            End If
        End If

        updaterIniFile.SetValue("CONFI_INFO", "UpdaterConfigFileVersion", UPDATER_CONFIG.ENTRIES_DEFAULTS.CONFIG_INFO_VERSION)

        If Not updaterIniFile.HasEntry("SERVER", "VersionAPI") Then
            updaterIniFile.SetValue("SERVER", "VersionAPI", "https://updates.example/api/customerservers/serverversion")
        End If

        If Not updaterIniFile.HasEntry("RELEASES", "Url") Then
            updaterIniFile.SetValue("RELEASES", "Url", "https://navigator-releases.s3.eu-west-2.amazonaws.com/public/[CONFIGURATION]/[SPRINT_VERSION]/")
        End If
        logger?.Info($"Initialization of the updater.ini completed")
    End Sub

    ''' <summary>
    ''' Update hook: refreshes the shortcuts for this exe and for NavigatorSetup.exe on the Start
    ''' Menu and Desktop, passing True as Squirrel's updateOnly flag (the install hook passes
    ''' False). It then replaces the uninstall registry entry by removing and re-creating it.
    ''' </summary>
    Private Shared Sub OnAppUpdate(updateManager As UpdateManager)
        logger?.Info($"Creating shortcuts ...")
        EasyModeMixin.CreateShortcutForThisExe(updateManager)
        updateManager.CreateShortcutsForExecutable("NavigatorSetup.exe", ShortcutLocation.StartMenu Or ShortcutLocation.Desktop, True, Nothing, Nothing)
        logger?.Info($"Updating Uninstall registry entry ...")
        updateManager.RemoveUninstallerRegistryEntry()
        updateManager.CreateUninstallerRegistryEntry()
    End Sub

    ''' <summary>
    ''' Install-time hook, also called on first run; False for updateOnly lets the shortcuts be
    ''' created rather than only refreshed.
    ''' </summary>
    Private Shared Sub CreateShortcuts(updateManager As UpdateManager)
        logger?.Info($"Creating shortcuts ...")
        EasyModeMixin.CreateShortcutForThisExe(updateManager)
        updateManager.CreateShortcutsForExecutable("NavigatorSetup.exe", ShortcutLocation.StartMenu Or ShortcutLocation.Desktop, False, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Uninstall hook; removes the same pair of shortcuts that the install and update hooks create.
    ''' </summary>
    Private Shared Sub RemoveShortcuts(updateManager As UpdateManager)
        logger?.Info($"Removing shortcuts ...")
        EasyModeMixin.RemoveShortcutForThisExe(updateManager)
        updateManager.RemoveShortcutsForExecutable("NavigatorSetup.exe", ShortcutLocation.StartMenu Or ShortcutLocation.Desktop)
    End Sub

    ''' <summary>
    ''' Silently removes a previous MSI install with msiexec /x /q, requesting elevation through the
    ''' runas verb. This happens only when both Update.exe and solrifen.msi exist; the process is
    ''' started and not waited on.
    ''' </summary>
    Private Shared Sub TryUninstallOldMsi()
        logger?.Info($"Uninstalling old msi installation ...")
        Dim msiFilePath As String = System.IO.Path.Combine(FolderHelper.AppDataDirectory, "solrifen.msi")
        Dim updateManagerFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Navigator", "Update.exe")

        logger?.Info($"solrifen.msi file path: {msiFilePath}")
        logger?.Info($"update.exe file path: {updateManagerFile}")

        If File.Exists(updateManagerFile) And File.Exists(msiFilePath) Then
            logger?.Info($"solrifen.msi and update.exe files are exists, running uninstall command ....")
            Process.Start(New ProcessStartInfo() With {.Verb = "runas", .CreateNoWindow = True, .FileName = "msiexec.exe", .Arguments = $"/x ""{msiFilePath}"" /q"})
        End If
    End Sub

    ''' <summary>
    ''' Builds the release feed URL from the ini template, or from the built-in default when the
    ''' entry is absent. [CONFIGURATION] becomes release, and [SPRINT_VERSION] becomes Major.Minor
    ''' of the given server version, else of the running assembly. For example,
    ''' .../public/[CONFIGURATION]/[SPRINT_VERSION]/ with 5.3.1 yields .../public/release/5.3/. The
    ''' declared type is Object but the value is a String, hence the CType at call sites.
    ''' </summary>
    Public Shared Function GetUpdatesUrl(Optional ByVal serverVersion As SemanticVersion = Nothing, Optional ByVal iniFile As IniFile = Nothing) As Object
        logger?.Info($"Evaluating Updates Url ...")
        Dim resolvedIniFile = If(iniFile, New IniFile(FolderHelper.UpdaterIniFileLocation))
        Dim updatesUrl As String = resolvedIniFile.GetValue("RELEASES", "Url", "https://navigator-releases.s3.eu-west-2.amazonaws.com/public/[CONFIGURATION]/[SPRINT_VERSION]/")
        logger?.Info($"Updates Url from updater.ini configuration file: {updatesUrl}")

        If Not String.IsNullOrEmpty(updatesUrl) AndAlso updatesUrl.Contains("[CONFIGURATION]") Then
            Dim configuration As String = "release"

            If String.IsNullOrEmpty(configuration) Then
                logger?.Info($"Configuration not found will defaulted to : 'release'")
                configuration = "release"
            End If

            updatesUrl = updatesUrl.Replace("[CONFIGURATION]", configuration)
            logger?.Info($"Evaluated updates Url: {updatesUrl}")
        End If

        ' Only Major and Minor are used, so every patch release of one sprint shares the same feed
        ' folder; for example, 5.3.0 and 5.3.7 both map to 5.3.
        If Not String.IsNullOrEmpty(updatesUrl) AndAlso updatesUrl.Contains("[SPRINT_VERSION]") Then
            Dim version = If(serverVersion, New SemanticVersion(Reflection.Assembly.GetExecutingAssembly().GetName().Version))
            updatesUrl = updatesUrl.Replace("[SPRINT_VERSION]", $"{version.Major}.{version.Minor}")
            logger?.Info($"Evaluated updates Url: {updatesUrl}")
        End If

        Return updatesUrl
    End Function
End Class
