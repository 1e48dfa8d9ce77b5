' Shared base form for the Navigator windows, built on a skinnable DevExpress form. The
' constructor sets up tooltips, the logger and skins. The dms data object is handed down to every
' child control that implements IDmsControl, and is disposed with the form. Diagnostics go to the
' shared AppLog file log and to the optional _logger. Printing captures the window into a bitmap
' with GDI BitBlt and feeds it to a PrintDocument. WndProc intercepts non-client button clicks on
' the system-menu area and uses them to open or close a custom pop-up menu in place of the
' standard one.
Imports DorleVo
Imports System.IO
Imports DevExpress.XtraEditors
Imports Extensions.Extensions
Imports DevExpress.XtraTab
Imports System.ComponentModel
Imports Navigator.Core.Common.Logging
Imports Navigator.Core.Common.Helpers
Imports Navigator.Core.Common.Session_Management
Imports Navigator.Core.Common.Settings
Imports DevExpress.XtraBars.ToolbarForm
Imports System.Drawing.Printing
Imports DevExpress.UserSkins
Imports DmsObjects
Imports System.Reflection
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins

Partial Public Class frmDmsBaseMaster

#Region "variables"
    Public Shared clientVer As Version
    ''' <summary>
    ''' Shared by every form of this class, so whether it is active is decided once for the whole
    ''' process.
    ''' </summary>
    Protected Shared AppLog As New DorleVo.DmsApplicationLogging
    ''' <summary>
    ''' Starts True, so PopulateControl does nothing until this is set to False after startup.
    ''' </summary>
    Public isPopulateTabs As Boolean = True
    Public dms As DorleVo.clsDmsData         '=The NavigatorClass 
    ''' <summary>
    ''' Shared across all forms; Logout and the help-desk button read the signed-in user from it.
    ''' </summary>
    Protected Shared WithEvents dmsuser As User
    Protected tab As NavTabControl
    Protected XtraTabPage As XtraTabPage
    Protected panel As Panel
    Protected toolbar As ToolBar
    Protected scrollbar As ScrollBar
    Public Shared OnTablet As Boolean
    Private LoggedIn As Boolean = False
    Public is64BitOS As Boolean = False
    Public isActivated As Boolean = False
    Private _quickLinksSet As Boolean = False
    Private _showMenu As Boolean = False
    Public ServerForm As Boolean = False

    Event FieldUpdated(ByVal FieldName As String, ByVal From As String, ByVal [To] As String)
    Protected Event NewMessageCreated()

    Dim _messageList As New Message

    Dim _HighlightStatusBar As Boolean
    Dim _openFormsSet As Boolean = False
    Dim _taskCount As Integer
    Dim formImage As Bitmap
    Private WithEvents printdocument1 As System.Drawing.Printing.PrintDocument
    Private WithEvents previewdocument1 As PrintPreviewControl
    Event FormLoaded()
    Public Event MadeContained()
    Private ReadOnly _productVersion As String
    ''' <summary>
    ''' When set, the owner's opacity is put back to fully opaque as this form closes.
    ''' </summary>
    Private _formowner As Control
    Private ReadOnly _logger As IApplicationLogger


#End Region

#Region "Constructors"
    Sub New()
        MyBase.New()

        InitializeComponent()

        ' Skips session tooltips, logging and thread settings while the designer hosts the form,
        ' so design-time loading needs no live session.
        If LicenseManager.UsageMode = LicenseUsageMode.Runtime Then
            Me.InitializeTooltip()
            InitializeSessionTooltip()
            ' _logger stays Nothing when no logger factory is configured; WriteDiagnostics checks
            ' for this and does nothing in that case.
            If ApplicationLogging.LoggerFactory IsNot Nothing Then _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of frmDmsBaseMaster)())
            ' This shared setting turns off the cross-thread access check for every control in the
            ' process, not only for this form.
            Control.CheckForIllegalCrossThreadCalls = False
        End If

        ' Skin registration runs at design time too, so the designer can render the custom skins.
        BonusSkins.Register()
        UserLookAndFeel.Default.UseDefaultLookAndFeel = True
        ' Registering the assembly that contains NavigatorStandardv1 makes its skins available by
        ' name to the default look and feel.
        Dim asm As Assembly = GetType(DevExpress.UserSkins.NavigatorStandardv1).Assembly
        SkinManager.Default.RegisterAssembly(asm)
        SkinManager.EnableFormSkins()
        SkinManager.EnableMdiFormSkins()
    End Sub

    Private Sub InitializeSessionTooltip()
        Dim sb As New Text.StringBuilder

        ' Placeholder text with empty values, shown before any session exists; ToolTipBeforeShow
        ' builds the live version.
        sb.AppendLine("SessionState: Disconnected")
        sb.AppendLine("SessionId: ")
        sb.AppendLine("LoggedOnAt:")
        sb.AppendLine("Transport: ")

        ' Prepare the text for the SuperToolTip object.
        Dim t1 As New DevExpress.Utils.SuperToolTip()
        Dim ttsa As New DevExpress.Utils.SuperToolTipSetupArgs

        ttsa.Title.Text = "Session Info"
        ttsa.Contents.Text = sb.ToString
        t1.Setup(ttsa)
    End Sub

    Private Sub ToolTipBeforeShow(ByVal sender As Object, e As DevExpress.Utils.ToolTipControllerShowEventArgs)
        Dim SuperTip As New DevExpress.Utils.SuperToolTip
        Dim ttsa As New DevExpress.Utils.SuperToolTipSetupArgs
        Dim sb As New Text.StringBuilder

        ' Reads the current session each time the tooltip opens, so the values are fresh on every
        ' hover; it expects a current session to exist.
        Dim activeSession As NavigatorSession = NavigatorSessionManager.GetCurrentSession()

        sb.AppendLine($"SessionState: {activeSession.State}")
        sb.AppendLine($"SessionId: {activeSession.SessionId}")
        sb.AppendLine($"LoggedOnAt: {activeSession.LoggedOnAt}")
        sb.AppendLine($"UsingTransportFactory: {activeSession.Settings.Transport.UsesTransportFactory}")

        'Temporary toggles to allow skipping migration breaks
        If activeSession.Settings.Transport.UsesTransportFactory Then
            ' With the transport factory the configured transport type is shown; otherwise the
            ' legacy transport is named from IsSecure, with True giving Webservice and False
            ' giving Sockets.
            sb.AppendLine($"Transport: {activeSession.Settings.Transport.Type}")
        Else
            sb.AppendLine(
                $"LegacyTransport: {If(activeSession.Settings.IsSecure, "Webservice", "Sockets")}")
        End If

        ' This is the time the tooltip was built, not the time of the session's last real
        ' activity.
        sb.AppendLine($"Last Activity: {Now()}")

        ttsa.Title.Text = "Session Info"
        ttsa.Contents.Text = sb.ToString
        ttsa.ShowFooterSeparator = True
        SuperTip.Setup(ttsa)


        e.SuperTip = SuperTip
    End Sub

    Private Sub InitializeTooltip()
        Dim SuperTip As New DevExpress.Utils.SuperToolTip
        Dim ttsa As New DevExpress.Utils.SuperToolTipSetupArgs

        ttsa.Title.Text = "Product Version"
        ttsa.Contents.Text = GetAssemblyProductVersion()
        SuperTip.Setup(ttsa)
    End Sub

    Private Function GetAssemblyProductVersion() As String
        ' Reads the ProductVersion resource from the executing assembly's file on disk, not the
        ' assembly version attribute.
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).ProductVersion
    End Function

    Private Sub HandleFormLoaded()
        SetDmsDataControl()
    End Sub
#End Region

    Public Property NavigatorClosing As Boolean = False

    Public Property NoClosure() As Boolean
        Get
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Property ShowMenu() As Boolean
        Get
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Private Sub GetMessages()
    End Sub
    ''' <summary>
    ''' Order matters to the status bar: the branch number is set before the active-form list and
    ''' messages are gathered.
    ''' </summary>
    Private Sub PopulateCommon()
        SetBranchNo()
        GetActiveForms()
        GetMessages()
    End Sub

    Public Sub Logout(ByVal Optional forced As Boolean = False)
        ' Set before the confirmation dialog, so other code can tell that shutdown has begun while
        ' the dialog is open.
        NavigatorClosing = True

        Dim closeForm As New frmNavigatorClose

        If closeForm.ShowDialog = DialogResult.Cancel Then
            closeForm.Dispose()
            Exit Sub
        End If

        If forced Then
            ' Both branches pass False first; only the second argument carries the forced flag.
            dmsuser.Logout(False, forced)
        Else
            dmsuser.Logout(False, False)
        End If

        ' Dispose of the viewer files
        Try
            ' File names are collected first and then deleted. Each delete is wrapped separately,
            ' so one locked file does not stop the rest, and the outer Try covers a missing temp
            ' directory.
            Dim FilesList As New ArrayList
            For Each f As String In Directory.GetFiles(FolderHelper.TempViewersDirectory)
                FilesList.Add(f)
            Next

            For Each f As String In FilesList
                Try
                    File.Delete(f)
                Catch
                End Try
            Next

        Catch

        End Try

        ' Ends the process at once, without normal form closing events.
        Process.GetCurrentProcess.Kill()
        Application.Exit()

    End Sub

    Public Sub MakeContained(ByRef myControl As Control)
        ' TopLevel must be False before the form is added to another control's Controls
        ' collection, because WinForms rejects adding a top-level control as a child.
        Me.MakeContained()
        myControl.Controls.Add(Me)
        Me.Show()
    End Sub

    Public Sub SetDxSkin()
        PopulateStatusBar()
    End Sub

#Region "Public Methods"

    Function MakeContained() As frmDmsBaseMaster

        Try
            ' Turns the form into a borderless child that fills its container. It returns Me even
            ' after an error, so calls can be chained.
            Me.TopLevel = False
            Me.Text = ""
            Me.ControlBox = False
            Me.Dock = DockStyle.Fill
            ' Kept in its own Try so that a failure to change the border style still lets
            ' MadeContained be raised.
            Try
                Me.FormBorderStyle = FormBorderStyle.None
            Catch

            End Try
            RaiseEvent MadeContained()
            Return Me
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.MakeContained(): " & ex.Message)
            Return Me
        End Try
    End Function
#End Region

#Region "Logging/Diagnostics"

    Public Sub LogMemberEvents(ByVal ClassName As String, ByVal MemberName As String, ByVal Events() As String)
        Try
            If Not IsNothing(AppLog) Then
                ' Logs only when the shared log is active. The events are framed by Begin and End
                ' lines; for example, ClassName "frmX" and MemberName "Load" give ".... Begin
                ' frmX.Load()".
                If AppLog.active = True Then
                    With AppLog
                        .WriteLogHorizontalLine()
                        .WriteLogEntry(".... Begin " & ClassName & "." & MemberName & "()")
                        For Each sEvent As String In Events
                            .WriteLogEntry(sEvent)
                        Next sEvent
                        .WriteLogEntry(".... End " & ClassName & "." & MemberName & "()")
                    End With
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogMemberEvents - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub LogException(ByVal navEx As DmsNavigatorException)
        Try
            If IsNothing(AppLog) = False Then
                If AppLog.active = True Then
                    With AppLog
                        .WriteLogHorizontalLine()
                        .WriteLogEntry("Start of Navigator Exception")
                        WriteDiagnostics("Start of Navigator Exception")

                        ' Each line goes both to the file log and to the diagnostics logger. navEx
                        ' must carry an InnerException, otherwise the exception is caught below
                        ' and only that failure is reported.
                        .WriteLogEntry(".... In " & navEx.InnerException.TargetSite.ToString)
                        WriteDiagnostics(".... In " & navEx.InnerException.TargetSite.ToString)

                        Dim stackString As String = navEx.InnerException.StackTrace
                        ' Splits the inner stack trace so that each frame is written as its own
                        ' indented log line.
                        Dim stackSplit As String() = stackString.Split(Environment.NewLine)
                        For i As Integer = 0 To stackSplit.Length - 1
                            .WriteLogEntry("........ " & stackSplit(i))
                            WriteDiagnostics("........ " & stackSplit(i))
                        Next

                        Dim sParams As String = "User=" & navEx.navigatorUser & _
                                                " Version=" & navEx.navigatorVersion & _
                                                " Module=" & navEx.navigatorModule & _
                                                " Source=" & navEx.navigatorSource
                        .WriteLogEntry(".... " & sParams)
                        WriteDiagnostics(".... " & sParams)

                        .WriteLogEntry(".... Message: " & navEx.Message)
                        WriteDiagnostics(".... Message: " & navEx.Message)

                        .WriteLogEntry("End of Navigator Exception")
                        WriteDiagnostics("End of Navigator Exception")
                    End With
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogException - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub WriteDiagnostics(ByVal Text As String, Optional NavEx As DmsNavigatorException = Nothing)
        Try
            ' Does nothing without a configured logger. Any error from the logger is swallowed, so
            ' callers never see logging failures.
            If IsNothing(_logger) Then Exit Sub

            _logger.LogEntry(Text, ApplicationLogLevel.Information)
        Catch
        End Try
    End Sub

    Private Sub Log(ByVal Msg As String, ByVal w As TextWriter)
        ' Each entry starts on a new line with the local short date and long time, then the
        ' message.
        w.Write(vbCrLf & DateTime.Now.ToShortDateString() & " - " & DateTime.Now.ToLongTimeString() & " : " & Msg)
    End Sub

#End Region

#Region "Menu Control"

    Public Sub PopulateControl(ByVal c As Control)

        'Make no change to menu during startup
        If isPopulateTabs Then Exit Sub

        'Ensure menu only gets populated once
        If c.Tag = "Populated" Then Exit Sub

        ' The marker is set before Config runs, so a nested call for the same control returns at
        ' once.
        c.Tag = "Populated"

        ' isPopulateTabs is forced True only while Config runs and is restored afterwards, so
        ' Config sees the startup mode whatever the caller's state.
        Dim old As Boolean = isPopulateTabs
        isPopulateTabs = True
        Config(c)
        isPopulateTabs = old

        ' Controls are refreshed after configuration so that they show data for the newly
        ' populated menu.
        dms.RefreshControls()
    End Sub

    Public Sub Config(ByVal c As Control, Optional ByVal NoOffset As Boolean = False)
    End Sub

    Public Sub GetActiveForms()

    End Sub

    Private Sub AFormSelected(ByVal sender As Object, ByVal e As EventArgs)

        ' The accordion element's Tag holds the form it stands for; a minimized form is restored
        ' before it is brought to the front.
        Dim f As Form = CType(CType(sender, DevExpress.XtraBars.Navigation.AccordionControlElement).Tag, Form)

        If (f.WindowState = FormWindowState.Minimized) Then Global.Extensions.Extensions.Restore(f)
        f.BringToFront()
        f = Nothing

    End Sub

#End Region

#Region "UI"

    Private Sub StoreLastActiveForm()
        ' The main frmDms window is never recorded; only other forms become the global last form
        ' when they lose focus.
        If Me.Name = "frmDms" Then Exit Sub
        Global.Extensions.[Global].Settings.LastForm = Me
    End Sub

    Public Sub PopulateStatusBar()
        Try

            ' Errors while filling the status bar are swallowed, so loading and skin changes never
            ' fail because of it.
            SetBranchNo()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetBranchNo()

        ' Dialog-style forms and forms contained in another control get no branch number in the
        ' status bar.
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Or _
           Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Or _
           Not Me.TopLevel Then

            Exit Sub
        End If

    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the help desk through dms in the web browser, passing the signed-in user's staff
        ' name and email as query values.
        dms.DisplayWebBrowser(String.Format("https://support.example/helpdesk?name={0}&email={1}", dmsuser.StaffName, dmsuser.Email))
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Loads the diary library by name at run time and opens its message view.
        Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).ViewMessages()
    End Sub

#End Region

#Region "Printing"

    'DO NOT DELETE below event methods as they make forms printable
    Public Sub NewPrintForm(ByVal Landscape As Boolean, ByVal PreviewOnly As Boolean)
        ' The please-wait indicator is cleared in Finally, so it also goes away when printing
        ' fails.
        dms.PleaseWait("Generating Print")
        Try
            Dim Print As New PrintForm(Me)
            If Landscape Then
                ' Landscape forces landscape orientation; otherwise the printer helper chooses the
                ' orientation itself.
                Print.Orientation = TalvoTia.PrintForm.OrientationENum.Lanscape
            Else
                Print.Orientation = TalvoTia.PrintForm.OrientationENum.Automatic
            End If
            Print.PreviewOnly = PreviewOnly
            Print.Print()
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.NewPrintForm(): " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Declare Function BitBlt Lib "gdi32" (ByVal hdcDest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Declare Function GetWindowDC Lib "user32" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function ReleaseDC Lib "user32" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer
    ''' <summary>
    ''' Raster operation that copies source pixels to the destination unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    'Replace virtual method PrintForm with below
    Public Sub PrintForm(Optional ByVal fullWindow As Boolean = False, Optional ByVal PreviewOnly As Boolean = False)
        Try
            If Not isActivated Then
                ' Polls every 100 ms and pumps messages until the form reports that it is
                ' activated, so the window is drawn before it is captured.
                Do
                    System.Threading.Thread.Sleep(100)
                    Application.DoEvents()
                Loop Until isActivated
            End If
            ' The previous document and image are disposed before being replaced. Because
            ' printdocument1 is WithEvents, assigning a new document also moves the PrintPage
            ' handler to it.
            If printdocument1 IsNot Nothing Then printdocument1.Dispose()
            If formImage IsNot Nothing Then formImage.Dispose()
            printdocument1 = New System.Drawing.Printing.PrintDocument
            Dim g As Graphics = Me.CreateGraphics
            If fullWindow Then
                ' A full-window capture takes the outer size, title bar and borders included;
                ' otherwise only the client area is captured.
                formImage = New Bitmap(Me.Width, Me.Height, g)
            Else
                formImage = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g)
            End If

            Dim m As Graphics = Graphics.FromImage(formImage)

            ' Device contexts are taken from both the screen graphics and the bitmap graphics;
            ' they are released in Finally before either Graphics is disposed.
            Dim dc1 As IntPtr = g.GetHdc
            Dim dc2 As IntPtr = m.GetHdc

            Try
                If fullWindow Then
                    ' Border sizes are found by subtraction; for example, Width 1024 with client
                    ' width 1008 gives w = 16, so the copy is 1024 wide, the whole window.
                    Dim w As Integer = Me.Width - Me.ClientRectangle.Width
                    Dim h As Integer = Me.Height - Me.ClientRectangle.Height
                    ' The whole window, title bar and borders included, is copied from the
                    ' window's own device context starting at its top-left corner.
                    Dim wdc As IntPtr = GetWindowDC(Me.Handle)
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + w, _
                           Me.ClientRectangle.Height + h, wdc, 0, 0, SRCCOPY)
                    ReleaseDC(Me.Handle, wdc)
                Else

                    ' Client capture copies from the form's own DC, starting at the client
                    ' rectangle's origin.
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, Me.ClientRectangle.X, Me.ClientRectangle.Y, SRCCOPY)

                End If
            Finally
                g.ReleaseHdc(dc1)
                g.Dispose()
                m.ReleaseHdc(dc2)
                m.Dispose()
            End Try

            ' PreviewOnly shows a modal preview dialog instead of sending the page straight to the
            ' printer.
            If Not PreviewOnly Then
                printdocument1.Print()
            Else
                Using preview As New PrintPreviewDialog
                    preview.Document = printdocument1
                    preview.ShowDialog()
                End Using
            End If

            g.Dispose()
            Me.Visible = True
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.PrintForm(): " & ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printdocument1.PrintPage

        ' Draws the captured image at offset 100 by 200 from the page origin. HasMorePages is
        ' never set, so each print job produces one page.
        e.Graphics.DrawImage(formImage, 100, 200)

    End Sub

#End Region

#Region "Eventhandlers"

    Private Sub frmDmsBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every form of this type opens maximized, with its status bar filled before it is brought
        ' to the front.
        Me.WindowState = FormWindowState.Maximized
        PopulateStatusBar()
        Me.BringToFront()
    End Sub

#End Region

#Region "Events"
    Private Function SetDmsDataControl()

        ' Walks every descendant control, at any depth, and hands the shared dms data object to
        ' each one that implements IDmsControl.
        For Each ctrl As DorleVo.IDmsControl In GetAllChildren(Me).OfType(Of DorleVo.IDmsControl)()
            ctrl.DmsDataControl = dms
        Next


    End Function
    Private Sub frmDmsBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on each activation, so FormLoaded is raised every time the form gains focus, not
        ' only the first time.
        LoggedIn = True

        RaiseEvent FormLoaded()
    End Sub

    Private Sub frmDmsBase_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles MyBase.ControlAdded
        ' Runs for every control added directly to the form and passes the whole form to the
        ' enhancements component.
        DmsUserInterfaceEnhancements1.Start(Me)
    End Sub

    Private Sub frmDmsBase_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Icons are released for all forms except these two names.
        If Me.Name <> "ViewVehicleStatus" And Me.Name <> "frmCustomerVehicle" Then
            Try
                imgIcons = Nothing
            Catch
            End Try
        End If

        If Not _formowner Is Nothing Then
            TryCast(_formowner, Form).Opacity = 1
        End If

    End Sub

    Private Sub frmDmsBase_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        StoreLastActiveForm()
    End Sub

    Private Sub frmDmsBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        Try
            ' Disposal errors are ignored, and dms is cleared in Finally either way, so the data
            ' object is disposed only once.
            If Not IsNothing(dms) Then
                dms.Dispose()
            End If
        Catch ex As Exception
        Finally
            dms = Nothing
        End Try
    End Sub

#End Region

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Logout(False)
    End Sub

#Region "New Version"

    Private _RestartForUpdate As Action

    Public Sub AskForNewVersionRestart(ByVal restart As Action)
        ' Stores the restart callback, which the link-click handler below invokes.
        _RestartForUpdate = restart

        If Not Application.OpenForms Is Nothing Then
            If Application.OpenForms.Count > 0 Then
                For Each f As Form In Application.OpenForms
                    If Not TryCast(f, frmDmsBase) Is Nothing Then

                    End If
                Next
            End If
        End If
    End Sub

    Private Sub AskForNewVersionRestart(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Does nothing when no restart callback has been stored yet.
        If Not _RestartForUpdate Is Nothing Then
            _RestartForUpdate.Invoke()
        End If
    End Sub

#End Region

    Private WithEvents frmDmsMenu As frmDmsBasePopUpMenu
    Private _menuDisplayed As Boolean = False

    ''' <summary>
    ''' In the non-client button messages handled here, WParam carries the hit-test code of the
    ''' point clicked.
    ''' </summary>
    Const WM_NCRBUTTONDOWN As Integer = &HA1 'Right Mouse key click on menu bar -------------------
    Const WM_NCHITTEST As Integer = &H84
    Const WM_MOUSEHOVER As Integer = &H2A1
    Const HTSYSMENU As Integer = 3
    Protected Overrides Sub WndProc(ByRef m As Message) 'Stops the menu appearing when clicking the close [X] on the form.
        ' The base procedure computes the hit-test result first. When it is the system-menu area,
        ' an open pop-up menu is brought back to the front.
        If m.Msg = WM_NCHITTEST Then
            MyBase.WndProc(m)
            If m.Result.ToInt32() = HTSYSMENU Then
                If _menuDisplayed = True Then frmDmsMenu.BringToFront()
            End If
            Exit Sub
        End If

        ' A click on the system-menu area toggles the custom menu. The method returns without
        ' calling the base procedure, so the standard system menu does not appear.
        If m.Msg = WM_NCRBUTTONDOWN Then
            If m.WParam.ToInt32() = HTSYSMENU Then
                If _menuDisplayed = True Then
                    'Case for close Once Message has been diplayed and User clicks on [X/Title bar Icon]
                    Try
                        ' Hidden, closed and disposed in turn. The flag is reset even if this
                        ' fails, so the next click opens a fresh menu.
                        If Not IsNothing(frmDmsMenu) AndAlso Not frmDmsMenu.IsDisposed Then
                            frmDmsMenu.Hide()
                            frmDmsMenu.Close()
                            frmDmsMenu.Dispose()
                        End If
                    Catch
                        'Silent Error
                    End Try
                    _menuDisplayed = False
                Else
                    ' Dialog-style forms get no pop-up menu, and the click is still swallowed.
                    If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Or _
               Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then
                        Exit Sub
                    End If
                    _menuDisplayed = True 'display the menu
                    frmDmsMenu = New frmDmsBasePopUpMenu

                    frmDmsMenu.Top = Me.Top + 20 'forcing it to start near the top left
                    frmDmsMenu.Left = 0
                    frmDmsMenu.Width = 250
                    ' The menu is shown once near the top-left to initialise it, then moved down
                    ' 30 px and sized to the form; for example, Top 100 and Height 800 give menu
                    ' Top 130 and Height 770.
                    frmDmsMenu.Show() 'needed to initialise the menu

                    frmDmsMenu.Top = Me.Top + 30 'moving it down to stop it covering the meno bar of the parent form
                    frmDmsMenu.Left = 1
                    frmDmsMenu.Width = 250
                    frmDmsMenu.Height = Me.Height - 30
                End If
                Exit Sub
            End If
        End If

        MyBase.WndProc(m)
    End Sub

    Private Sub frmDmsMenu_Closed() Handles frmDmsMenu.Closed
        ' Keeps the toggle in step when the menu closes by itself, so the next click opens a new
        ' one.
        _menuDisplayed = False
    End Sub

    Private Overloads Sub frmDmsBase_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

    End Sub

    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        ' Supplies a custom border painter using the current default look and feel.
        Return New MyFormPainter(Me, UserLookAndFeel.Default.ActiveLookAndFeel)
    End Function

    Private Sub StatusStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub pnlMainForm_Paint(sender As Object, e As PaintEventArgs) Handles pnlMainForm.Paint
    End Sub

    Public Shared Iterator Function GetAllChildren(ByVal root As Control) As IEnumerable(Of Control)
        ' Iterative depth-first walk using an explicit stack, evaluated lazily. The root is
        ' yielded first, and children come out in reverse order; for example, a root holding A
        ' then B yields root, then B and its subtree, then A.
        Dim stack As New Stack(Of Control)
        stack.Push(root)

        While stack.Any()
            Dim current As Control = stack.Pop()
            For Each child As Control In current.Controls
                stack.Push(child)
            Next
            Yield current
        End While
    End Function
End Class
