' Provides a pop-up navigation window that, on load, logs the user in or shuts the process down,
' then builds the main menu into a scrollable panel, fills the status bar and lists the other open
' forms. Once shown it fades in and closes itself when it loses focus, is left, the pointer moves
' outside it, a menu item is clicked or the fifteenth tick of Timer1 arrives, raising
' CloseMenuRequest in each case except the menu click. The user object and the application log are
' Shared, so every instance works against the same login. Load must succeed before Activated
' refreshes anything, because the LoggedIn flag gates that work and NavigatorMenu only exists
' after Load. The form also holds logging helpers, help-link buttons and a GDI screen capture used
' for printing.
Imports System.ComponentModel
Imports DevExpress.Skins
Imports System.Reflection
Imports System.Drawing.Printing
Imports DevExpress.UserSkins
Imports System.Runtime.InteropServices
Imports Navigator.Core.Common.Logging
Imports Navigator.Core.Common.Helpers
Imports System.IO
Imports System.Threading
Imports Navigator.Core.Common.Session_Management
Imports System.Text
Imports Navigator.Core.Common
Imports DorleVo
Imports DmsObjects

Public Class frmDmsBasePopUpMenu
    Public Shared clientVer As System.Version
    ''' <summary>
    ''' When False, child controls are filled lazily through PopulateControl instead of all at once.
    ''' </summary>
    Public isPopulateTabs As Boolean = True
    Public dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Shared across every instance, so one login serves all forms; Load creates it only when none
    ''' exists or the User type reports it is not initialised.
    ''' </summary>
    Protected Shared WithEvents dmsuser As DmsObjects.User
    Protected tab As NavTabControl
    Protected XtraTabPage As DevExpress.XtraTab.XtraTabPage
    Protected panel As Panel
    Protected toolbar As Windows.Forms.ToolBar
    Protected scrollbar As Windows.Forms.ScrollBar
    ''' <summary>
    ''' Shared by all instances; every logging method checks its active flag before writing.
    ''' </summary>
    Protected Shared AppLog As New DorleVo.DmsApplicationLogging()
    Public Shared OnTablet As Boolean
    ''' <summary>
    ''' Set only after a successful Login in Load; Activated refreshes branch, open forms and
    ''' messages only when this is True.
    ''' </summary>
    Private LoggedIn As Boolean = False
    Public is64BitOS As Boolean = False
    ''' <summary>
    ''' Becomes True on the first Activated event and never resets; PrintForm polls it before
    ''' capturing the screen.
    ''' </summary>
    Public isActivated As Boolean = False
    Private _quickLinksSet As Boolean = False
    Private _showMenu As Boolean = False
    Public ServerForm As Boolean = False
    Public Event FieldUpdated(ByVal FieldName As String, ByVal From As String, ByVal [To] As String)
    Protected Event NewMessageCreated()

    Private _messageList As System.Windows.Forms.Message = New System.Windows.Forms.Message
    Private _HighlightStatusBar As Boolean
    Private _openFormsSet As Boolean = False
    Private _taskCount As Integer
    Private formImage As Bitmap
    Private WithEvents printdocument1 As Printing.PrintDocument
    Private WithEvents previewdocument1 As PrintPreviewControl
    Protected NavigatorMenu As DorleVo.NavigatorMainMenuControl

    Public Event FormLoaded()
    Public Event MadeContained()

    Private ReadOnly _productVersion As String
    ''' <summary>
    ''' Assigned in the constructor only at run time and only when a logger factory is configured;
    ''' WriteDiagnostics does nothing while it is Nothing.
    ''' </summary>
    Private ReadOnly _logger As IApplicationLogger

    ''' <summary>
    ''' Callback passed to AskForNewVersionRestart and run when the restart link is clicked.
    ''' </summary>
    Private _RestartForUpdate As Action

    Public Property NavigatorClosing As Boolean = False

    ''' <summary>
    ''' GDI raster operation that copies source pixels unchanged; BitBlt uses it in PrintForm.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Returns a device context for the whole window, borders and title bar included; each one must
    ''' be given back with ReleaseDC.
    ''' </summary>
    Private Declare Function GetWindowDC Lib "user32.dll" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function ReleaseDC Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer

    Public Sub New()
        InitializeComponent()
        ' Tooltips, the data object and the logger are set up only at run time, so the designer
        ' never touches session or logging code; the skin registration below runs in both modes.
        If LicenseManager.UsageMode = LicenseUsageMode.Runtime Then
            InitializeTooltip()
            InitializeSessionTooltip()
            dms = New DorleVo.clsDmsData()
            If ApplicationLogging.LoggerFactory IsNot Nothing Then _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of frmDmsBasePopUpMenu)())
            Control.CheckForIllegalCrossThreadCalls = False
        End If
        BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.UseDefaultLookAndFeel = True
        Dim skinAssembly As Assembly = GetType(NavigatorStandardv1).Assembly
        SkinManager.Default.RegisterAssembly(skinAssembly)
        SkinManager.EnableFormSkins()
        SkinManager.EnableMdiFormSkins()
    End Sub

    ''' <summary>
    ''' Placeholder text shown until a session exists. The BeforeShow handler is attached to the
    ''' controller rather than to tbUserName, so it runs for every tip the controller shows and
    ''' replaces this content with live values.
    ''' </summary>
    Private Sub InitializeSessionTooltip()
        Dim sb As New StringBuilder()
        sb.AppendLine("SessionState: Disconnected")
        sb.AppendLine("SessionId: ")
        sb.AppendLine("LoggedOnAt:")
        sb.AppendLine("Transport: ")
        Dim superTip As New DevExpress.Utils.SuperToolTip()
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs()
        args.Title.Text = "Session Info"
        args.Contents.Text = sb.ToString()
        superTip.Setup(args)
        tbUserName.SuperTip = superTip
        tbUserName.ToolTipController = BaseClassToolTip
        AddHandler tbUserName.ToolTipController.BeforeShow, AddressOf ToolTipBeforeShow
    End Sub

    ''' <summary>
    ''' Rebuilds the tip from the current session each time it is about to appear, so the values are
    ''' never stale. "Last Activity" is the moment the tip was shown, not the session's own activity
    ''' time.
    ''' </summary>
    Private Sub ToolTipBeforeShow(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerShowEventArgs)
        Dim superTip As New DevExpress.Utils.SuperToolTip()
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs()
        Dim sb As New StringBuilder()
        Dim session As NavigatorSession = NavigatorSessionManager.GetCurrentSession()
        sb.AppendLine(String.Format("SessionState: {0}", session.State))
        sb.AppendLine(String.Format("SessionId: {0}", session.SessionId))
        sb.AppendLine(String.Format("LoggedOnAt: {0}", session.LoggedOnAt))
        sb.AppendLine(String.Format("UsingTransportFactory: {0}", session.Settings.Transport.UsesTransportFactory))
        ' When the session does not use the transport factory, the legacy transport is labelled
        ' from IsSecure: True shows Webservice, False shows Sockets.
        If session.Settings.Transport.UsesTransportFactory Then
            sb.AppendLine(String.Format("Transport: {0}", session.Settings.Transport.Type))
        Else
            sb.AppendLine(String.Format("LegacyTransport: {0}", If(session.Settings.IsSecure, "Webservice", "Sockets")))
        End If
        sb.AppendLine(String.Format("Last Activity: {0}", Now))
        args.Title.Text = "Session Info"
        args.Contents.Text = sb.ToString()
        args.ShowFooterSeparator = True
        superTip.Setup(args)
        e.SuperTip = superTip
    End Sub

    Private Sub InitializeTooltip()
        Dim superTip As New DevExpress.Utils.SuperToolTip()
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs()
        args.Title.Text = "Product Version"
        args.Contents.Text = GetAssemblyProductVersion()
        superTip.Setup(args)
        tbVersionNo.SuperTip = superTip
    End Sub

    ''' <summary>
    ''' Reads ProductVersion from the file resource of the assembly that contains this form, not
    ''' from the entry executable.
    ''' </summary>
    Private Function GetAssemblyProductVersion() As String
        Return FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly().Location).ProductVersion
    End Function

    Private Sub HandleFormLoaded()
        SetDmsDataControl()
    End Sub

    Public Property NoClosure As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Property ShowMenu As Boolean
        Get
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' The setter swallows any exception, so a failed status update never interrupts the caller.
    ''' </summary>
    Protected Property StatusBarText As String
        Get
            Return Comment.Text
        End Get
        Set(ByVal value As String)
            Try
                Comment.Text = value
            Catch
            End Try
        End Set
    End Property

    Private Sub GetMessages()
        ' The null-conditional leaves the button text empty when no user is logged in yet.
        MessageButton.Text = dmsuser?.MessageCount
    End Sub

    ''' <summary>
    ''' Runs on every activation after login, so the branch, the open-form list and the message
    ''' count stay current whenever the menu regains focus.
    ''' </summary>
    Private Sub PopulateCommon()
        SetBranchNo()
        GetActiveForms()
        GetMessages()
    End Sub

    ''' <summary>
    ''' If the close dialog is not cancelled, the user is logged out with the clock-out choice,
    ''' temporary viewer files are deleted and the process is killed. On Cancel it only disposes the
    ''' dialog.
    ''' </summary>
    Public Sub Logout(Optional forced As Boolean = False)
        NavigatorClosing = True
        Dim frm As New frmNavigatorClose
        If frm.ShowDialog <> DialogResult.Cancel Then
            If forced Then
                dmsuser.Logout(frm.ClockOut, forced)
            Else
                dmsuser.Logout(frm.ClockOut, False)
            End If
            Try
                Dim arr As New ArrayList
                ' The file names are collected first and each delete is tried separately, so one
                ' locked file does not stop the others from being removed.
                For Each f As String In Directory.GetFiles(FolderHelper.TempViewersDirectory)
                    arr.Add(f)
                Next
                For Each ff As String In arr
                    Try
                        File.Delete(ff)
                    Catch
                    End Try
                Next
            Catch
            End Try
            System.Diagnostics.Process.GetCurrentProcess.Kill()
            Application.Exit()
        End If
        ' Reached only when the dialog is cancelled, because the other path ends the process.
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Turns the form into a child control, docks it inside the host control and shows it there.
    ''' </summary>
    Public Sub MakeContained(ByRef myControl As Control)
        MakeContained()
        myControl.Controls.Add(Me)
        Me.Show()
    End Sub
    Public Sub SetDxSkin()
        PopulateStatusBar()
    End Sub
    ''' <summary>
    ''' TopLevel must be False before a Form can be added to another control's Controls collection.
    ''' The method returns Me even after an error so calls can still be chained.
    ''' </summary>
    Public Function MakeContained() As frmDmsBasePopUpMenu
        Try
            Me.TopLevel = False
            Me.Text = ""
            Me.ControlBox = False
            Me.StatusBar1.Visible = False
            Me.Dock = DockStyle.Fill
            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Catch
            End Try
            RaiseEvent MadeContained()
            Return Me
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.MakeContained(): " & ex.Message)
            Return Me
        End Try
    End Function
    ''' <summary>
    ''' Writes a block framed by Begin and End lines that holds one log entry per string in Events,
    ''' but only while AppLog is active.
    ''' </summary>
    Public Sub LogMemberEvents(ByVal ClassName As String, ByVal MemberName As String, ByVal Events As String())
        Try
            If Not IsNothing(AppLog) AndAlso AppLog.active Then
                With AppLog
                    .WriteLogHorizontalLine()
                    .WriteLogEntry(".... Begin " & ClassName & "." & MemberName & "()")
                    For Each a As String In Events
                        .WriteLogEntry(a)
                    Next
                    .WriteLogEntry(".... End " & ClassName & "." & MemberName & "()")
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogMemberEvents - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every line goes both to AppLog and to the diagnostic logger. The method reads
    ''' navEx.InnerException directly, so a missing inner exception raises an error that the Catch
    ''' reports through WriteDiagnostics.
    ''' </summary>
    Public Sub LogException(ByVal navEx As DorleVo.DmsNavigatorException)
        Try
            If Not IsNothing(AppLog) AndAlso AppLog.active Then
                With AppLog
                    .WriteLogHorizontalLine()
                    .WriteLogEntry("Start of Navigator Exception")
                    WriteDiagnostics("Start of Navigator Exception")
                    .WriteLogEntry(".... In " & navEx.InnerException.TargetSite.ToString)
                    WriteDiagnostics(".... In " & navEx.InnerException.TargetSite.ToString)
                    Dim stackTr() As String = navEx.InnerException.StackTrace.Split(Environment.NewLine)
                    For i = 0 To stackTr.Length - 1
                        .WriteLogEntry("........ " & stackTr(i))
                        WriteDiagnostics("........ " & stackTr(i))
                    Next
                    Dim s As String = "User=" & navEx.navigatorUser & " Version=" & navEx.navigatorVersion & " Module=" & navEx.navigatorModule & " Source=" & navEx.navigatorSource
                    .WriteLogEntry(".... " & s)
                    WriteDiagnostics(".... " & s)
                    .WriteLogEntry(".... Message: " & navEx.Message)
                    WriteDiagnostics(".... Message: " & navEx.Message)
                    .WriteLogEntry("End of Navigator Exception")
                    WriteDiagnostics("End of Navigator Exception")
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogException - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the text at Debug level. It is a no-op without a logger, and exceptions are swallowed
    ''' so diagnostics never break the calling code.
    ''' </summary>
    Public Sub WriteDiagnostics(Text As String, Optional NavEx As DorleVo.DmsNavigatorException = Nothing)
        Try
            If IsNothing(_logger) Then Return
            _logger.LogEntry(Text, ApplicationLogLevel.Debug)
        Catch ex As Exception
            'throw away
        End Try
    End Sub

    Private Sub Log(ByVal Msg As String, ByVal w As TextWriter)
        ' Example: Msg "started" is written as a new line holding the short date, " - ", the long
        ' time, " : started".
        w.Write(vbCrLf & Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Msg)
    End Sub
    ''' <summary>
    ''' Populates a control once, and only when lazy population is on. The "Populated" tag marks it
    ''' as done; a Tag of Nothing compares as unequal, so a fresh control passes. isPopulateTabs is
    ''' forced True around Config and then restored, so Config sees eager mode.
    ''' </summary>
    Public Sub PopulateControl(ByVal c As Control)
        If Not isPopulateTabs AndAlso c.Tag <> "Populated" Then
            c.Tag = "Populated"
            Dim ipt As Boolean = isPopulateTabs
            isPopulateTabs = True
            Config(c)
            isPopulateTabs = ipt
            dms.RefreshControls()
        End If
    End Sub

    Public Sub Config(ByVal c As Control, Optional ByVal NoOffset As Boolean = False)
        If Not TopLevel Or FormBorderStyle <> Windows.Forms.FormBorderStyle.Sizable Then
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the menu's list of open windows from scratch. Hidden forms, frmDms, WaitForm1, this
    ''' pop-up and any form hosted inside another control (Parent set) are left out. Any error
    ''' leaves the list only partly filled.
    ''' </summary>
    Public Sub GetActiveForms()
        NavigatorMenu.ClearActiveForms()
        Try
            For Each f As Form In Application.OpenForms
                If Not f.Visible Or f.Name = "frmDms" Or f.Name = "WaitForm1" Or f Is Me Then Continue For
                If Not IsNothing(f.Parent) Then Continue For
                Dim itm = NavigatorMenu.AddActiveForm(f.Text, True, f)
                AddHandler itm.Click, AddressOf AFormSelected
            Next
        Catch ex As Exception
            'throw away
        End Try
    End Sub
    ''' <summary>
    ''' The clicked accordion element's Tag must hold a Form, or the DirectCast throws. A minimised
    ''' form is restored first so that BringToFront actually shows it.
    ''' </summary>
    Private Sub AFormSelected(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Frm As Form = DirectCast(DirectCast(sender, DevExpress.XtraBars.Navigation.AccordionControlElement).Tag, Form)
        If Frm.WindowState = FormWindowState.Minimized Then
            Global.Extensions.Extensions.Restore(Frm)
        End If
        Frm.BringToFront()
        Frm = Nothing
    End Sub
    ''' <summary>
    ''' Records this form as the last one used, so other code can return to it. The main frmDms is
    ''' never recorded.
    ''' </summary>
    Private Sub StoreLastActiveForm()
        If Me.Name <> "frmDms" Then
            Global.Extensions.[Global].Settings.LastForm = Me
        End If
    End Sub
    ''' <summary>
    ''' The staff name is put into proper case, for example "STAFF NAME" becomes "Staff Name". Any
    ''' failure, such as dmsuser being Nothing, stops the remaining fields silently.
    ''' </summary>
    Public Sub PopulateStatusBar()
        Try
            tbUserName.Text = StrConv(dmsuser.StaffName, VbStrConv.ProperCase)
            SetBranchNo()
            tbVersionNo.Text = "Ver " & Global.Extensions.[Global].ClientVersion
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SetBranchNo()
        ' With no user, the labels read just "Branch " and "Company ".
        tbBranchNo.Text = String.Format("Branch {0}", dmsuser?.BranchNo.ToString)
        tbCompanyNo.Text = String.Format("Company {0}", dmsuser?.CompanyNo)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True marks Ctrl+B as handled, so neither the form nor its controls receive it.
        If keyData = (Keys.Control Or Keys.B) Then
            Return True
        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        dms.DisplayWebBrowser("https://www.vendor-support.example/helpdesk")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles MessageButton.Click
        ' Loads the diary message class by name from its DLL at run time and calls ViewMessages
        ' late-bound, so there is no compile-time reference to that assembly.
        Dim obj = DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
        obj.ViewMessages()
    End Sub
    ''' <summary>
    ''' The wait indicator is cleared in Finally, so it disappears even when building or printing
    ''' the page fails. A False Landscape selects Automatic orientation, not portrait.
    ''' </summary>
    Public Sub NewPrintForm(ByVal Landscape As Boolean, ByVal PreviewOnly As Boolean)
        dms.PleaseWait("Generating Print")
        Try
            Dim frmPrint As New TalvoTia.PrintForm(Me)
            If Landscape Then
                frmPrint.Orientation = TalvoTia.PrintForm.OrientationENum.Lanscape
            Else
                frmPrint.Orientation = TalvoTia.PrintForm.OrientationENum.Automatic
            End If
            frmPrint.PreviewOnly = PreviewOnly
            frmPrint.Print()
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.NewPrintForm(): " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub
    Public Sub PrintForm(Optional ByVal fullWindow As Boolean = False, Optional ByVal PreviewOnly As Boolean = False)
        Try
            ' Polls every 100 ms, and DoEvents lets the Activated handler run and set isActivated.
            ' A form that is never activated keeps this loop spinning.
            If Not isActivated Then
                'gets a True when This form is part of another form and it has focus on a tabpage 
                'wait until activation is complete
                Do
                    Thread.Sleep(100)
                    Application.DoEvents()
                Loop While Not isActivated
            End If

            ' The previous document and image are disposed before new ones are made, so repeated
            ' prints do not pile up GDI objects. Because printdocument1 is WithEvents, the new
            ' instance is picked up by the PrintPage handler automatically.
            printdocument1?.Dispose()
            formImage?.Dispose()
            printdocument1 = New System.Drawing.Printing.PrintDocument
            Dim g1 As Drawing.Graphics = CreateGraphics()
            ' Create image.
            If fullWindow Then
                ' A full-window capture sizes the bitmap to the outer bounds, borders included;
                ' otherwise it uses only the client area.
                formImage = New Drawing.Bitmap(Me.Width, Me.Height, g1)
            Else
                formImage = New Drawing.Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g1)
            End If

            ' Get graphics from image.
            Dim g2 As Drawing.Graphics = Drawing.Graphics.FromImage(formImage)

            Dim dc1 As IntPtr = g1.GetHdc
            Dim dc2 As IntPtr = g2.GetHdc

            Try
                If fullWindow Then
                    'Copy whole form, from the window's own device context
                    Dim borderWidth As Integer = Me.Width - Me.ClientRectangle.Width
                    Dim borderHeight As Integer = Me.Height - Me.ClientRectangle.Height
                    Dim wdc As IntPtr = GetWindowDC(Me.Handle)
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + borderWidth, Me.ClientRectangle.Height + borderHeight, wdc, 0, 0, SRCCOPY)
                    ReleaseDC(Me.Handle, wdc)
                Else
                    'copy clientarea only
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, Me.ClientRectangle.X, Me.ClientRectangle.Y, SRCCOPY)
                End If
            Finally
                ' Both device contexts are released before the Graphics objects are disposed, even
                ' when BitBlt throws.
                g1.ReleaseHdc(dc1)
                g1.Dispose()
                g2.ReleaseHdc(dc2)
                g2.Dispose()
            End Try

            If Not PreviewOnly Then
                ' Printing raises PrintPage, which draws the captured bitmap.
                printdocument1.Print()
            Else
                Using previewDialog As New PrintPreviewDialog
                    previewDialog.Document = printdocument1
                    previewDialog.ShowDialog()
                End Using
            End If

            g1.Dispose()
            Me.Visible = True
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.PrintForm(): " & ex.Message)
        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printdocument1.PrintPage
        ' The capture is drawn at its own size, offset 100 by 200 from the page origin, with no
        ' scaling.
        e.Graphics.DrawImage(formImage, 100, 200)
    End Sub

    Private WithEvents menu As DmsObjects.MainMenuBuilder

    Private Sub frmDmsBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In the designer the progress panel is hidden and no login or data work runs.
        If Me.DesignMode Then
            ' Don't run the rest of the code if in the designer
            Me.PanelControl1.Visible = False
            Exit Sub
        End If
        ' Data controls get the shared data object before Config and the UI enhancements run, so
        ' they work against the right source.
        Me.ShowProgressPanel()
        SetDmsDataControl()
        Config(Me)
        DmsUserInterfaceEnhancements1.Start(Me)

        If Not DmsObjects.User.Initialised Or IsNothing(dmsuser) Then
            dmsuser = New DmsObjects.User(ServerForm)
        End If
        ' Every other running process with the same name is killed first, then this one.
        If Not dmsuser.Login(False) Then
            Dim current As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess
            For Each p As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName(current.ProcessName)
                ' Each process is compared by Id so the current one is skipped in the loop and
                ' killed last.
                If p.Id <> current.Id Then p.Kill()
            Next
            current.Kill()
            Application.Exit()
            Exit Sub
        End If
        LoggedIn = True

        ' The menu is built for the logged-in user and filled into the scrollable panel;
        ' GetActiveForms and the status bar both need it to exist.
        menu = New DmsObjects.MainMenuBuilder(dmsuser)
        NavigatorMenu = menu?.Build()
        XtraScrollableControl1.Controls.Add(NavigatorMenu)
        NavigatorMenu.Dock = DockStyle.Fill

        PopulateStatusBar()

        GetMessages()
        GetActiveForms()

        Me.CloseProgressPanel()
        Me.BringToFront()

        ' Both help buttons start hidden, and CheckForHelplinkURLs reveals only those with a URL.
        VideoURLButton.Visible = False
        PageURLButton.Visible = False

        ' show Helplinks button if current form has helplinks 
        CheckForHelplinkURLs()


        ' Example: with Opacity starting at 0, 1000 / 50 = 20 steps, so each tick adds 0.05 and
        ' the form is opaque after about one second. If Opacity already starts at 1, the step is 0
        ' and the first tick stops the timer.
        opacityIncrement = (1 - Me.Opacity) / (fadeDuration / fadeInterval)
        fadeTimer.Interval = fadeInterval
        fadeTimer.Start()

        ' Starts the countdown that closes the menu on its fifteenth tick.
        Timer1.Start()


    End Sub

    Private Sub SetDmsDataControl()
        ' Walks the form and all its descendants, giving the same data object to every control
        ' that implements IDmsControl.
        For Each ctrl As DorleVo.IDmsControl In frmDmsBasePopUpMenu.GetAllChildren(Me).OfType(Of DorleVo.IDmsControl)()
            ctrl.DmsDataControl = dms
        Next
    End Sub
    Private Sub frmDmsBase_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoggedIn Then PopulateCommon()
        ' The one-time work, refreshing controls, raising FormLoaded and checking update info,
        ' happens only on the first activation; later activations only repeat PopulateCommon.
        If Not isActivated Then
            Me.isActivated = True
            dms.RefreshControls()
            RaiseEvent FormLoaded()
            ValidateUpdateInfo()
        End If
    End Sub
    Private Sub frmDmsBase_ControlAdded(sender As Object, e As ControlEventArgs) Handles Me.ControlAdded
        ' Reapplies the interface enhancements whenever a control is added, so late-added controls
        ' are covered too.
        DmsUserInterfaceEnhancements1.Start(Me)
    End Sub
    Private Sub frmDmsBase_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Two named forms keep their icon list; every other form clears it while closing.
        If Me.Name <> "ViewVehicleStatus" And Me.Name <> "frmCustomerVehicle" Then
            Try
                'Seems to crash if form closing too quickly with overriding of default
                imgIcons = Nothing
            Catch
            End Try
        End If
    End Sub
    Private Sub frmDmsBase_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        StoreLastActiveForm()
    End Sub

    Private Sub frmDmsBase_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            ' dms is set to Nothing in Finally even when Dispose throws, so later handlers see no
            ' half-disposed object.
            If Not IsNothing(dms) Then dms.Dispose()
        Catch ex As Exception
        Finally
            dms = Nothing
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Logout()
    End Sub

    ''' <summary>
    ''' Stores the restart action and shows the link. Nothing restarts until the user clicks it.
    ''' </summary>
    Public Sub AskForNewVersionRestart(ByVal restart As Action)
        'Sets a lambda to call when the link is clicked
        _RestartForUpdate = restart
        LinkLabelUpdateRestart.Text = "New version Installed, need to restart!"
        LinkLabelUpdateRestart.Enabled = True
        LinkLabelUpdateRestart.Visible = True
    End Sub
    Private Sub AskForNewVersionRestart(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdateRestart.LinkClicked
        If _RestartForUpdate IsNot Nothing Then _RestartForUpdate.Invoke()
    End Sub
    Private Sub ValidateUpdateInfo()
    End Sub

    Public Sub CheckForHelplinkURLs()
        ' Only staff number "1" gets the button for adding help links.
        If dmsuser.StaffNo = "1" Then
            AddFormHelplinksButton.Visible = True
        End If

        ' Only the first entry whose Form equals this type's full name is used, so later
        ' duplicates are ignored. Each button appears only if its URL is non-empty.
        For Each helpLink As Helplink In Helplinks.Links
            If helpLink.Form = Me.GetType.FullName Then
                If Not String.IsNullOrEmpty(helpLink.VideoURL) Then
                    VideoURLButton.Visible = True
                End If
                If Not String.IsNullOrEmpty(helpLink.PageURL) Then
                    PageURLButton.Visible = True
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub VideoURLButton_Click(sender As Object, e As EventArgs) Handles VideoURLButton.Click
        'load video
        Dim formName = Me.GetType.FullName
        DisplayVideoHelplink(formName)
    End Sub

    Private Sub PageURLButton_Click(sender As Object, e As EventArgs) Handles PageURLButton.Click
        'load web page
        Dim formName = Me.GetType.FullName
        DisplayWebHelplink(formName)
    End Sub

    Private Sub DisplayVideoHelplink(formName As Object)
        ' Display form help video
        For Each helpLink As Helplink In Helplinks.Links
            ' Uses the same first-match rule as CheckForHelplinkURLs, so the button and the opened
            ' link come from the same entry.
            If helpLink.Form = formName Then
                dms.DisplayWebBrowser(helpLink.VideoURL)
                Exit For
            End If
        Next
    End Sub
    Private Sub DisplayWebHelplink(formName As Object)
        ' Display form help web page
        For Each helpLink As Helplink In Helplinks.Links
            If helpLink.Form = formName Then
                dms.DisplayWebBrowser(helpLink.PageURL)
                Exit For
            End If
        Next
    End Sub

    Private Sub AddFormHelplinksButton_Click(sender As Object, e As EventArgs) Handles AddFormHelplinksButton.Click
        'Add helplink URLs for this form
        Using frm As New frmAddHelplinks
            ' Links are keyed by the form's full type name. The help buttons are not re-checked
            ' here, so a newly saved link shows only after the next Load.
            frm.FormName = Me.GetType.FullName
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Form Helplinks Saved!", "Success", MessageBoxButtons.OK)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Form Helplinks Not Saved!", "Error", MessageBoxButtons.OK)
            End If
        End Using
    End Sub

    Private Sub XtraScrollableControl1_Click(sender As Object, e As EventArgs) Handles XtraScrollableControl1.Click

    End Sub

    Private Sub menu_MenuClicked() Handles menu.MenuClicked
        'The menu covers the windowed form lets you get to another form without closing the current one, closes on leaving control.
        Me.Close()
    End Sub

    ' Make the form fade in smoothly
    Private WithEvents fadeTimer As New Windows.Forms.Timer

    ' Configuration options
    Private fadeDuration As Integer = 1000  ' Total time (in milliseconds)
    Private fadeInterval As Integer = 50  ' How often the fade step occurs (ms)

    Private opacityIncrement As Double

    Private Sub fadeTimer_Tick(sender As Object, e As EventArgs) Handles fadeTimer.Tick
        ' The timer can still tick after the form is gone, so it stops instead of touching a
        ' disposed form.
        If Me.IsDisposed Then
            fadeTimer.Stop()

        Else
            Me.Opacity += opacityIncrement

            ' Stop the timer when fully opaque
            If Me.Opacity >= 1 Then
                ' The opacity is clamped to exactly 1 before stopping, so the last step cannot
                ' overshoot.
                Me.Opacity = 1
                fadeTimer.Stop()
            End If
        End If
    End Sub

    ' Event declaration - requesting to close the menu
    Public Event CloseMenuRequest()

    Private _secondsElapsed As Integer

    Private Sub frmDmsBasePopUpMenu_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        RaiseEvent CloseMenuRequest()
        Me.Close()
    End Sub

    Private Sub frmDmsBasePopUpMenu_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        ' MouseLeave also fires when the pointer moves onto a child control; the menu stays open
        ' while the pointer is still inside the client area.
        If Me.ClientRectangle.Contains(Me.PointToClient(Control.MousePosition)) Then Return
        RaiseEvent CloseMenuRequest()
        Me.Close()
    End Sub

    Private Sub frmDmsBasePopUpMenu_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        RaiseEvent CloseMenuRequest()
        Me.Close()

    End Sub

    Private Sub PanelControl3_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl3.Paint

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The counter is never reset, so the menu closes on the fifteenth tick after Load no
        ' matter what the user does.
        _secondsElapsed += 1

        If _secondsElapsed >= 15 Then
            Timer1.Stop() ' Optionally stop the timer

            RaiseEvent CloseMenuRequest()
            Me.Close()
        End If

    End Sub

    Private Sub tbBranchNo_DoubleClick(sender As Object, e As EventArgs) Handles tbBranchNo.DoubleClick
        Try
            'Changes current branch and closes all windows
            If DorleVo.clsDmsData.DmsMsgbox("All windows will be close. Do you want to continue?", vbYesNo, "Change Branch") = vbYes Then
                GetActiveForms()
                dmsuser.ChangeBranch()

                Dim ActiveEvlaToList As New List(Of Form)

                ' Visible forms are collected first because closing one removes it from OpenForms,
                ' which would break a loop running over that collection. The list includes this
                ' pop-up itself.
                For Each frm As Form In Application.OpenForms
                    If frm.Visible = True And frm.Name <> "frmDms" And frm.Name <> "WaitForm1" Then
                        ActiveEvlaToList.Add(frm)
                    End If
                Next

                ' Forms are closed from last to first.
                For i As Integer = ActiveEvlaToList.Count - 1 To 0 Step -1
                    Dim FormName = ActiveEvlaToList(i).Name
                    Dim Form = ActiveEvlaToList(i)
                    Form.Close()
                Next

                PopulateStatusBar()
                Me.Refresh()
            Else
                Exit Sub
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first walk using an explicit stack instead of recursion, so deep control trees cannot
    ''' overflow the call stack. The root is yielded first. Children are pushed in order and popped
    ''' in reverse, so the last child is visited first, and each control's children are read only
    ''' when it is popped.
    ''' </summary>
    Public Shared Iterator Function GetAllChildren(root As Control) As IEnumerable(Of Control)
        Dim stack As New Stack(Of Control)() 'to hold all the descendant controls
        stack.Push(root)
        Do While stack.Any()
            Dim current As Control = stack.Pop()
            For Each child As Control In current.Controls
                stack.Push(child)
            Next
            Yield current
        Loop
    End Function

End Class
