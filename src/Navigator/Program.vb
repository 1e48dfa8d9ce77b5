Imports System.Threading
Imports System.Net
Imports System.IO
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports Navigator.Core.Common.Connection_Management
Imports Navigator.Core.Common.Helpers
Imports Navigator.Core.Common.Session_Management
Imports Navigator.Core.Common.Logging
Imports Navigator.Updater
Imports Squirrel
Imports Stimulsoft.Base
Imports DorleVo
Imports System.Reflection

Module Program

    ''' <summary>
    ''' Windows Forms requires a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread>
    Sub Main()
        ' Begin Updater Code

        ' Handle any app as Squirrel apps
        UpdaterHelper.SquirrelAware()

        ' End Updater Code

        'create temp folders if they do not exist then delete all files in the folders.
        CreateTemporaryFolders()
        ' The folders are cleared after they are created, so every folder being cleared exists.
        ClearTemporaryFolders()
        ' The migration runs before the connection factory is created, so a settings file from the
        ' old location is already in the new one when it is read.
        MigrateLegacyIniFile()

        'set security protocol to prevent TLS 1.0 and TLS 1.1 WEB SSL connections
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        'create and wait for the connection information
        Using connectionFactory = New Connection.ConnectionFactory("https://staging-services.example/api/customerservers")
            'initailise our Global NavigatorSession
            NavigatorSessionManager.LegacyHandShake(connectionFactory.DoHandShakeUsingFallBack)
            ' This must run before any form is created, because SetCompatibleTextRenderingDefault
            ' throws once a window exists.
            InitializeDependencies()
            Dim f = New frmSolrifen
            UpdaterHelper.CheckUpdatesAsync(f, connectionFactory.GetServerNameFromIniFile)
            PushServices.Push = New WsPushManager
            ' frmSolrifen is constructed first so that SynchronizationContext.Current is the
            ' Windows Forms context of the UI thread rather than Nothing.
            PushServices.Push.InitialiseUiContext(SynchronizationContext.Current)
            AddHandler System.Windows.Forms.Application.ApplicationExit,
            Sub(s, a)
                ' Errors while disposing at exit are ignored so that they cannot interrupt
                ' shutdown.
                Try
                    PushServices.Push.Dispose()
                Catch
                End Try
            End Sub
            ' Application.Run blocks until the main form closes, so the connection factory is only
            ' disposed when the application exits.
            Application.Run(f)
        End Using

    End Sub

    Private Sub InitializeDependencies()
        ActivateStimulsoft()
        ApplicationLogging.CreateLoggerFactory()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        'Ensure Web View (CefSharp.WinForms) is initialized
        CefBootstrapper.EnsureInitialized() ' Ensure this is called after Application.EnableVisualStyles(), but before WindowsFormsSettings.SetPerMonitorDpiAware (if you call it), and before BonusSkins.Register()

        BonusSkins.Register()
        UserLookAndFeel.Default.UseDefaultLookAndFeel = True
        ' The skin assembly is located through a type defined in it.
        Dim assem2 As System.Reflection.Assembly = GetType(DevExpress.UserSkins.NavigatorStandardv1).Assembly
        SkinManager.Default.RegisterAssembly(assem2)
        SkinManager.EnableFormSkins()
        SkinManager.EnableMdiFormSkins()
    End Sub

    ''' <summary>
    ''' activate stimulsoft license
    ''' </summary>
    Private Sub ActivateStimulsoft()
        StiLicense.Key = "YOUR-STIMULSOFT-LICENSE-KEY"
    End Sub

    ''' <summary>
    ''' Create local Temp folders for temporary files
    ''' </summary>
    Private Sub CreateTemporaryFolders()
        'To create these temp folders every time the application is launched
        'is uneccessary but just to be on the sure, do it every time. This is the only time you would expect
        'the folders not to be created is if they are deleted by a user.

        If Not FolderHelper.DirectoryExist(FolderHelper.AppDataDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.AppDataDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempDocsDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempDocsDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempFormsDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempFormsDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempImageDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempImageDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempLogDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempLogDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempScannerDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempScannerDirectory)
        End If

        If Not FolderHelper.DirectoryExist(FolderHelper.TempViewersDirectory) Then
            FolderHelper.CreateDirectory(FolderHelper.TempViewersDirectory)
        End If
    End Sub

    ''' <summary>
    ''' Delete all the files in the local temp directories when the application is launched
    ''' This is a "Clear Temporaty Files as the application starts up" option"
    ''' </summary>
    Private Sub ClearTemporaryFolders()
        ' The first exception stops the clearing of any folders after it.
        Try
            FolderHelper.ClearDirectory(FolderHelper.TempDocsDirectory)
            FolderHelper.ClearDirectory(FolderHelper.TempFormsDirectory)
            FolderHelper.ClearDirectory(FolderHelper.TempImageDirectory)
            FolderHelper.ClearDirectory(FolderHelper.TempLogDirectory)
            FolderHelper.ClearDirectory(FolderHelper.TempScannerDirectory)
            FolderHelper.ClearDirectory(FolderHelper.TempViewersDirectory)

            ' Additional code to delete files in the local application data cache folder
            If Not System.IO.Directory.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache") Then
                ' The folder is created first so that GetFiles below does not throw for a missing
                ' directory.
                System.IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache")
            End If
            ' Create an array to store the files in the cache folder
            Dim strCacheFiles As String() = System.IO.Directory.GetFiles(System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache")

            ' Delete the files in the cache folder
            For Each strFileInList As String In strCacheFiles
                ' Only files directly in the cache folder are deleted. Subfolders are left.
                System.IO.File.Delete(strFileInList)
            Next
            ' End of additional code to delete files in the local application data cache folder

        Catch
            'Dont let these errors bother the user
            'the folders will be deleted when they are opened anyway
        End Try
    End Sub

    ''' <summary>
    ''' Migrate the location of the ini file
    ''' </summary>
    Private Sub MigrateLegacyIniFile()
        ' If SystemDrive is "C:", this gives C:\solrifen\<user name>\Serverlocation.ini.
        Dim oldIniFileLocation = FolderHelper.CombinedPath($"{Environment.GetEnvironmentVariable("SystemDrive")}\solrifen\{Environment.UserName}", "Serverlocation.ini")
        Dim newIniFileLocation = FolderHelper.IniFileLocation

        ' The file is copied only when the new file does not exist yet, so existing settings are
        ' never overwritten. The old file is left in place.
        If File.Exists(oldIniFileLocation) And Not File.Exists(newIniFileLocation) Then
            Dim contents = File.ReadAllText(oldIniFileLocation)

            Using writer = New StreamWriter(newIniFileLocation)
                writer.Write(contents)
            End Using
        End If
    End Sub

End Module
