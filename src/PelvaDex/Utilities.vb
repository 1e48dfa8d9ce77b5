' Provides the entry points for the program's utility and setup menu actions. Most methods build a
' dialog form, show it modally, and dispose it once it closes. When a call fails, the message is
' caught and passed to WriteDiagnostics with a method tag. Some methods instead open a web address
' in the browser, limit access by staff number, or ask a back-end program whether an upgrade
' exists and then offer an installer. GetCVersion reads a version value from the current user's
' registry.
Imports SolrifenApplication
Imports DmsObjects
Imports PrideRel
Imports EvlaTo
Imports DorleVo.BaseClasses
Imports DorleVo
Imports DorleVo.SolrifenLongActionWait
Imports Microsoft.Win32
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb

''' <summary>
''' The class has no fields, so its methods share no state and can be called in any order. Each call
''' creates its own form or data objects.
''' </summary>
Public Class Utilities

    ''' <summary>
    ''' Catch blocks build their message as a method tag, then " - Error: ", then the exception
    ''' text. The Catch blocks in LiveChat, ShowHelp and RemoteAssist do not call this method.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    Public Sub ChangeMarketingBranch()
        Try
            Dim marketingBrachSw As New frmMarketingBranchSwitch
            ' ShowDialog blocks until the user closes the form. A form shown modally is not
            ' disposed when it closes, so the Dispose on the next line releases its window
            ' resources; the same pair appears in every dialog method below.
            marketingBrachSw.ShowDialog()
            marketingBrachSw.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ChangeMarketingBranch - Error: " & ex.Message)
        End Try

    End Sub


    Public Sub ChangePassword()
        Try
            Dim ChangePwd As New ChangePassword
            ChangePwd.ShowDialog()
            ChangePwd.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ChangePassword - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub showLoyalty()
        Try
            Dim Loyalty As New frmLoyalty
            Loyalty.ShowDialog()
            Loyalty.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ChangePassword - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub RunScanProg()
        Try
            Dim oScanningFileRepository As New ScanningFileRepository
            ' A new repository is built on each call and handed to the scanning form through its
            ' constructor, so no repository outlives one showing of the form.
            Dim oScanningForm As New Navigator.Plugins.ScanningUtil.ScanningForm(oScanningFileRepository)
            oScanningForm.ShowDialog()
            oScanningForm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("Utilities_ViewSpooler - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub ViewSpooler()
        Try
            Dim viewSpool As New frmSpooler
            viewSpool.ShowDialog()
            viewSpool.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ViewSpooler - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub ShowLabelSetup()
        Try
            Dim labelConfig As New frmLabelPrintConfig
            labelConfig.ShowDialog()
            labelConfig.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowLabelSetup - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub ShowJangomailSetup()
        Try
            Dim oFrm As New frmJangomailSetup
            oFrm.ShowDialog()
            oFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowJangomailSetup - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub setupWorkstation()
        Try
            Dim setupFrm As New frmWorkstationSetup
            setupFrm.ShowDialog()
            setupFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_setupWorkstation - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub CreateStaffRecord()
        Try
            Dim staffFrm As New frmStaffRecord
            staffFrm.ShowDialog()
            staffFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_CreateStaffRecord - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub showCopyDocument()
        Try
            Dim copyDoc As New frmCopyDocument
            copyDoc.ShowDialog()
            copyDoc.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showCopyDocument - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub showLicence()
        Try
            Dim licenceRep As New frmLicenceReport
            licenceRep.ShowDialog()
            licenceRep.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showLicence - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This method has no Try block, so an exception from building or showing the report form
    ''' reaches the caller instead of WriteDiagnostics.
    ''' </summary>
    Public Sub AttendanceReport()
        Dim attendance As New frmAttendanceReport
        attendance.ShowDialog()
        attendance.Dispose()
    End Sub

    Public Sub showAttendance()
        Try
            Dim attendanceFrm As New frmAttendanceSystem
            attendanceFrm.ShowDialog()
            attendanceFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showAttendance - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub showGMToolkit()
        Try
            Dim gmToolkitFrm As New frmGeneralManagersToolkit
            gmToolkitFrm.ShowDialog()
            gmToolkitFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showGMToolkit - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub ShowReportGenerator()
        Try
            Dim reportGen As New frmReportGenerator
            reportGen.ShowDialog()
            reportGen.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowReportGenerator - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub ShowBranchSetup()
        Try
            Dim branchFrm As New frmBranchSetup
            branchFrm.ShowDialog()
            branchFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowBranchSetup - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' This method also has no Try block, so exceptions from the setup form propagate to whoever
    ''' invoked the menu action.
    ''' </summary>
    Public Sub ShowGeneralSetup()
        Dim genSetupFrm As New frmGeneralSetup
        genSetupFrm.ShowDialog()
        genSetupFrm.Dispose()
    End Sub

    ''' <summary>
    ''' The staff check runs before any form is created. A rejected user sees only the exclamation
    ''' message, and Exit Sub returns without building the setup form.
    ''' </summary>
    Public Sub ShowSolrifenSetup()
        Try
            Dim oUser As New User(False)
            ' User is created fresh on each call, so the check reflects whatever StaffNo that
            ' object reports at that moment rather than a cached value.
            If oUser.StaffNo <> "1" Then
                MsgBox("Only available to SOLRIFEN Support Personnel!", MsgBoxStyle.Exclamation, "SOLRIFEN Use Only")
                Exit Sub
            End If
            Dim solrifenSetupFrm As New frmDmsOnly
            solrifenSetupFrm.ShowDialog()
            solrifenSetupFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowSolrifenSetup - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same support-only check as ShowSolrifenSetup: any staff number other than "1" gets the
    ''' message and no form.
    ''' </summary>
    Public Sub showSolrifenCommands()
        Try
            Dim oUser As New User(False)
            If oUser.StaffNo <> "1" Then
                MsgBox("Only available to SOLRIFEN Support Personnel!", MsgBoxStyle.Exclamation, "SOLRIFEN Use Only")
                Exit Sub
            End If
            Dim dmsfrm As New frmDmsCommands
            dmsfrm.ShowDialog()
            dmsfrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showSolrifenCommands - Error: " & ex.Message)
        End Try

    End Sub
    Public Sub ShowCleanseCommands()
    End Sub
    ''' <summary>
    ''' The key generator and the key viewer below are separate dialogs with the same
    ''' show-and-dispose pattern. Neither passes any data to the other.
    ''' </summary>
    Public Sub ShowWebSvcApiGen()
        Try
            Dim oFrm As New frmWebSvcApiGen
            oFrm.ShowDialog()
            oFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowWebSvcApiGen - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub ShowWebSvcApi()
        Try
            Dim oFrm As New frmWebSvcViewApiKeys
            oFrm.ShowDialog()
            oFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowWebSvcApi - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The online parameters form gets no arguments. Whatever it loads or saves happens inside the
    ''' form.
    ''' </summary>
    Public Sub ShowOnlineSettings()
        Try
            Dim onlinefrm As New frmDmsOnlineParams
            onlinefrm.ShowDialog()
            onlinefrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowOnlineSettings - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub ShowFgaTest()
    End Sub

    Public Sub ShowWordTest()
    End Sub

    Public Sub ShowMimetoSetup()
        Try
            Dim oFrm As New frmMimetoConfig
            oFrm.ShowDialog()
            oFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_ShowMimetoSetup - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub WebserviceVrmReport()
        Try
            Dim oFrm As New frmWebServiceVrmReport
            oFrm.ShowDialog()
            oFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_WebserviceVrmReport - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system so it can open with the default handler. The
    ''' empty Catch means a failure shows the user nothing and is not passed to WriteDiagnostics.
    ''' </summary>
    Public Sub LiveChat()
        Try
            System.Diagnostics.Process.Start("http://www.livechat.example")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The help address is opened the same way as LiveChat, and failures are ignored the same way.
    ''' </summary>
    Public Sub ShowHelp()
        Try
            System.Diagnostics.Process.Start("http://manual.example/index.asp")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads Version2 read-only from HKCU\Software\Solrifen\Solrifen Navigator. If any of the three
    ''' keys is missing, OpenSubKey returns Nothing, so the next call fails; that error is caught
    ''' and the function returns "". If the keys exist but the value does not, GetValue returns
    ''' Nothing, and that is what comes back.
    ''' </summary>
    Private Function GetCVersion() As String
        Dim strVersion As String = ""
        Dim locRegKey As Microsoft.Win32.RegistryKey
        Try
            locRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", False)
            locRegKey = locRegKey.OpenSubKey("Solrifen", False)
            locRegKey = locRegKey.OpenSubKey("Solrifen Navigator", False)
            ' Each OpenSubKey call replaces locRegKey, so the final key is the innermost one, and
            ' GetValue reads Version2 from that key.
            strVersion = locRegKey.GetValue("Version2")
        Catch ex As Exception
            WriteDiagnostics("Utilities - Error: " & ex.Message)
        End Try
        Return strVersion
    End Function
    ''' <summary>
    ''' The clear-down form follows the same modal show-then-dispose sequence as the Sub methods,
    ''' with errors tagged showClearDown.
    ''' </summary>
    Public Function showClearDown()
        Try
            Dim clearDown As New frmClearDown
            clearDown.ShowDialog()
            clearDown.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showClearDown - Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Asks the back-end program WIN.CHECKFORUPGRADE for a verdict. The first field of the reply
    ''' decides the outcome: "1" leads to GetUpgrade's Yes/No prompt, and any other value, such as
    ''' "0", shows "No Upgrade Available". This method has no Try block, so a failing call to
    ''' clsDmsData reaches the caller.
    ''' </summary>
    Public Sub CheckForUpgrade()

        Dim strVersion As String = ""
        Dim oCtrl As New clsDmsData

        oCtrl.CreateRecordOnly("PARAMS")
        ' The PARAMS record is created on the line above and then written here, because CallProg
        ' takes the whole PARAMS record as its argument.
        oCtrl.data("PARAMS", 1, 0, 0) = strVersion

        oCtrl.CreateRecordOnly("RESULT")
        ' The record returned by CallProg replaces the RESULT record created just before. The test
        ' below then reads field (1,0,0) of that returned record.
        oCtrl.record("RESULT") = oCtrl.CallProg("WIN.CHECKFORUPGRADE", oCtrl.record("PARAMS"))

        If oCtrl.data("RESULT", 1, 0, 0) = "1" Then
            GetUpgrade()
        Else
            MsgBox("No Upgrade Available")
        End If

        strVersion = GetCVersion()

    End Sub

    ''' <summary>
    ''' Only a Yes answer opens the installer address; No returns with nothing done. Process.Start
    ''' is not wrapped here, so its errors travel up through CheckForUpgrade.
    ''' </summary>
    Private Sub GetUpgrade()
        If MsgBox("Upgrade available - Upgrade Now?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("https://software.example/v2beta/setup.msi")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other dialog methods, this one catches errors without calling WriteDiagnostics,
    ''' so a failure to open the remote assistance form leaves no message.
    ''' </summary>
    Public Sub RemoteAssist()
        Try
            Dim frm As New frmRemoteAssist
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' De-duplication uses the same modal show-then-dispose sequence, with errors tagged
    ''' showDeDuplication.
    ''' </summary>
    Public Function showDeDuplication()
        Try
            Dim ddFrm As New frmDeDuplication
            ddFrm.ShowDialog()
            ddFrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Utilities_showDeDuplication - Error: " & ex.Message)
        End Try
    End Function
End Class

Public Class DirectAccess

End Class
