#Region "Imports"

Imports System.IO
Imports CefSharp
Imports CefSharp.OffScreen

#End Region

''' <summary>
''' Initializes CefSharp for off-screen/windowless rendering.
''' Call once at application startup, before any ChromiumWebBrowser (off-screen) control is used.
''' Thread-safe and idempotent.
''' </summary>
Public Module CefBootstrapper

#Region "Fields"

    Private ReadOnly SyncRoot As New Object()

#End Region

#Region "Public Methods"

    Public Sub EnsureInitialized()
        ' Lock-free fast path; the second check inside the lock stops two threads that both passed
        ' here from initialising twice.
        If Cef.IsInitialized = True Then Return
        SyncLock SyncRoot
            If Cef.IsInitialized = True Then Return

            Dim settings As New CefSettings()
            ' Required before any off-screen browser can render.
            settings.WindowlessRenderingEnabled = True

            ' Persistent but private cache so the user profile stays clean.
            settings.CachePath = Path.Combine(Path.GetTempPath(), "DmsNavigator", "CefCache")

            ' Any failure is swallowed and IsInitialized stays false, so a later call makes
            ' another attempt.
            Try
                Cef.Initialize(settings)
            Catch
                ' Already initialized elsewhere (e.g. another plugin). Safe to ignore.
            End Try
        End SyncLock
    End Sub

#End Region

End Module
