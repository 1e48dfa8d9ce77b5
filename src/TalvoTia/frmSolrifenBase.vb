' Provides the base window for application forms and sets up each one's data binding, look, login
' and focus handling. The constructor creates a per-form data object with events switched off. The
' Load handler then styles ribbons, rebuilds fixed-border dialogs as borderless dialogs with their
' own header and border panels, and hands the data object to every data-aware control before
' switching events back on. The first activation checks the login, refreshes controls and raises
' FormLoaded. The user object and the application log are shared by all instances, and a global
' last-form setting lets Load and Closed return focus to the form that was active before. Other
' members scale layouts for large screens, print a screenshot of the form, host child forms as tab
' pages and intercept window messages for the system-menu popup and caption close.
Imports System.Reflection
Imports DevExpress.Utils.Svg
Imports Extensions
Imports Navigator.Core.Common.Licensing
Imports Navigator.Core.Common.Logging
Imports Navigator.Core.Common.Session_Management

Public Class frmDmsBase
    Public Shared clientVer As System.Version
    ''' <summary>
    ''' When False, PopulateControl fills controls on demand. That method sets this to True while it
    ''' configures a control and then restores it.
    ''' </summary>
    Public isPopulateTabs As Boolean = True
    ''' <summary>
    ''' Created in the constructor at run time only. SetSolrifenDataControl later gives this
    ''' instance to every IDmsControl in the form's control tree.
    ''' </summary>
    Public dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Shared by all forms, so the first constructor creates it and later forms reuse it. The Load
    ''' handler replaces it when the user library reports it is not initialised.
    ''' </summary>
    Protected Shared WithEvents dmsuser As DmsObjects.User
    Protected tab As DorleVo.NavTabControl
    Protected XtraTabPage As DevExpress.XtraTab.XtraTabPage
    Protected panel As System.Windows.Forms.Panel
    Protected toolbar As System.Windows.Forms.ToolBar
    Protected scrollbar As System.Windows.Forms.ScrollBar
    ''' <summary>
    ''' Shared across all forms. LogMemberEvents and LogException write to it only while its active
    ''' flag is set.
    ''' </summary>
    Protected Shared AppLog As New DorleVo.DmsApplicationLogging
    Public Shared OnTablet As Boolean
    ''' <summary>
    ''' Makes the login check in the Activated handler run once per form instance.
    ''' </summary>
    Private LoggedIn As Boolean = False
    Public is64BitOS As Boolean = False
    ''' <summary>
    ''' Set on the first activation. PrintForm pumps messages until it becomes True.
    ''' </summary>
    Public isActivated As Boolean = False
    Private _quickLinksSet As Boolean = False
    Private _showMenu As Boolean = False
    Public ServerForm As Boolean = False
    Public Event FieldUpdated(ByVal FieldName As String, ByVal From As String, ByVal [To] As String)
    Protected Event NewMessageCreated()
    Private _messageList As New Message
    Private _HighlightStatusBar As Boolean
    Private _openFormsSet As Boolean = False
    Private _taskCount As Integer
    ''' <summary>
    ''' Screenshot captured by PrintForm and drawn by the PrintPage handler. The previous bitmap is
    ''' disposed before a new capture replaces it.
    ''' </summary>
    Private formImage As System.Drawing.Bitmap
    Private WithEvents printdocument1 As System.Drawing.Printing.PrintDocument
    Private WithEvents previewdocument1 As System.Windows.Forms.PrintPreviewControl
    Public Event FormLoaded()
    Public Event MadeContained()
    Private ReadOnly _productVersion As String
    Private ReadOnly _logger As IApplicationLogger
    Private frmMaster As frmDmsBaseMaster
    ''' <summary>
    ''' Callback run by the restart link handler. AskForNewVersionRestart copies it to every open
    ''' base form.
    ''' </summary>
    Dim _RestartForUpdate As Action
    ''' <summary>
    ''' Backdrop form shown behind modal dialogs by the Load handler, and hidden and closed by the
    ''' Closed handler.
    ''' </summary>
    Private frmbackground As frmBlackBackground
    ''' <summary>
    ''' Owner to restore when the backdrop is removed: either the dialog's original owner or the
    ''' global last form.
    ''' </summary>
    Private frmOwner As System.Windows.Forms.Form
    ''' <summary>
    ''' Becomes True once MakeWebLikeDialog has replaced the native border. From then on the
    ''' TextChanged handler keeps the header label in step with the form's Text.
    ''' </summary>
    Private _isWebDialog As Boolean = False
    Private WebDialogHeaderColor As Color = System.Drawing.Color.Navy
    Private _dialogTitleLabel As Label
    Private _dialogHeader As Panel
    Private _isDragging As Boolean = False
    ''' <summary>
    ''' Mouse position at the press, in the coordinates of the header control that was pressed. It
    ''' is used as the fixed grab point while dragging.
    ''' </summary>
    Private _dragStart As Point
    ''' <summary>
    ''' Ensures configureRibbon changes fonts only once per form, however many ribbons or ScaleUI
    ''' passes reach it.
    ''' </summary>
    Private _RibbonConfigured As Boolean = False
    Private _NavigatorClosing As Boolean = False

    ''' <summary>
    ''' GDI block transfer that PrintForm uses to copy pixels from the screen device context into
    ''' the bitmap's device context.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" _
                            (ByVal hdcDest As IntPtr, _
                             ByVal x As Integer, _
                             ByVal y As Integer, _
                             ByVal Width As Integer, _
                             ByVal Height As Integer, _
                             ByVal hdcSrc As IntPtr, _
                             ByVal xSrc As Integer, _
                             ByVal ySrc As Integer, _
                             ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' Returns a device context covering the whole window, caption and borders included. It must be
    ''' given back with ReleaseDC.
    ''' </summary>
    Private Declare Function GetWindowDC Lib "user32.dll" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function ReleaseDC Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer

    ''' <summary>
    ''' Raster operation that copies source pixels straight to the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' The form that was last active before this one opened. It is brought back to the front, and
    ''' made the last form again, when this form closes.
    ''' </summary>
    Private _parentForm As System.Windows.Forms.Form = Nothing
    Private _formowner As Control

    Public Event SolrifenFormClosed()
    Const WM_NCRBUTTONDOWN As Integer = &HA1
    ''' <summary>
    ''' Hit-test message. After base processing, its result code says which part of the window is
    ''' under the cursor.
    ''' </summary>
    Const WM_NCHITTEST As Integer = &H84
    Const WM_MOUSEHOVER As Integer = &H2A1
    ''' <summary>
    ''' Popup menu created by DisplayMenu. Its Closed event clears _menuDisplayed so the next click
    ''' builds a fresh one.
    ''' </summary>
    Private WithEvents frmSolrifenMenu As frmDmsBasePopUpMenu

    Const WM_NCPAINT As Integer = &H85
    Const WM_NCACTIVATE As Integer = &H86

    ''' <summary>
    ''' Together with SC_CLOSE, used in WndProc to swallow close commands issued while the cursor is
    ''' over the caption.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060
    Const WM_SETTEXT = &HC
    ''' <summary>
    ''' Tracks whether the popup menu is open, so that a click on the system-menu area toggles it.
    ''' </summary>
    Private _menuDisplayed As Boolean = False
    ''' <summary>
    ''' Hit-test result meaning the cursor is over the window's system-menu icon.
    ''' </summary>
    Const HTSYSMENU = 3

    ' Potential logging issues
    ' 1. When logging is off we will be exposed to having Exceptions raised in the higher levels of the architecture which we cannot trap
    '    or diagnose.
    Public Sub New()
        ' The designer also runs this constructor. The run-time check below keeps the data object,
        ' logger, tooltip and log call out of design mode.
        MyBase.New()
        InitializeComponent()

        If System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Runtime Then
            Me.InitializeTooltip()
            dms = New DorleVo.clsDmsData
            ' The logger exists only when a logger factory is configured. Without it,
            ' WriteDiagnostics returns without doing anything.
            If ApplicationLogging.LoggerFactory IsNot Nothing Then _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of frmDmsBase)())
            ' Events stay off until SetSolrifenDataControl switches them on after load.
            dms.NoEvents = True
            ' This is a shared Control property, so it turns off cross-thread checks for every
            ' control in the process, not just this form.
            CheckForIllegalCrossThreadCalls = False
            dms.Log("[FORM = " & Me.Name & "]")
        End If

        ' Fixed-dialog and fixed-single forms lose their icon. The same two border styles also
        ' select WebDialogFormPainter and trigger MakeWebLikeDialog on Load.
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Or Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then
            Me.Icon = Nothing
        End If
        ' Builds the shared user with False only if none exists yet. Load may rebuild it with the
        ' ServerForm flag.
        If IsNothing(dmsuser) Then dmsuser = New DmsObjects.User(False)

    End Sub
    ''' <summary>
    ''' Acts only when the primary working area is at least 2000 pixels wide. Width and height
    ''' factors are taken against a 1554x970 base and the smaller one is used. For a 2560x1400 area,
    ''' wF is 1.647 and hF is 1.443, so the factor is 1.443 and an 800x600 form becomes about
    ''' 1154x866. The new form font keeps Me.Font's family but takes its size from Appearance.Font
    ''' and uses the regular style.
    ''' </summary>
    Public Sub ScaleUI(obj As Object)
        'This resizes the control for large screen resolutions (2000 pixels wide or more)
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        If screenWidth >= 2000 Then
            Dim wF As Double = screenWidth / 1554
            Dim hF As Double = Screen.PrimaryScreen.WorkingArea.Height / 970

            ' Use the smaller factor to preserve aspect ratio
            Dim scalingF As Double = System.Math.Min(wF, hF)

            If TypeOf obj Is Form Then
                Dim fm = CType(obj, Form)
                ' A maximised form keeps its size and font, but its child controls are still
                ' scaled below.
                If fm.WindowState <> FormWindowState.Maximized Then
                    fm.Width = fm.Width * scalingF
                    fm.Height = fm.Height * scalingF

                    ' Compute a new font size using the existing base class font face  
                    '  and style in a new instance of the font object.       
                    Dim size As Single = CSng(Appearance.Font.Size * scalingF)
                    Dim scaleFont As New Font(Me.Font.FontFamily, size, FontStyle.Regular)
                    ' Set the new font.  
                    Appearance.Font = scaleFont
                End If
            End If

            ' Call the recursive function to scale all child controls    
            ScaleControlsRecursive(obj, scalingF)
        End If
    End Sub
    ''' <summary>
    ''' Walks the control tree depth-first. Each child that is not fill-docked has its size and
    ''' position multiplied by the factor and is then clamped to the available space. Ribbons get
    ''' their fonts changed once, and any control showing text gets its font scaled. Every call
    ''' multiplies the current values again, so running ScaleUI twice applies the factor twice.
    ''' </summary>
    Private Sub ScaleControlsRecursive(container As Object, scaleFactor As Double)
        If TypeOf container Is Control Then
            Dim parentControl = CType(container, Control)

            ' Recursively scale all child controls  
            For Each ctrl As Control In parentControl.Controls
                ' Scale the control (adjust size and position) only if the  
                '  control is not docked to fill, otherwise DxDocking will handle sizes  
                If (ctrl.Dock And DockStyle.Fill) <> DockStyle.Fill Then
                    ctrl.Width = CInt((ctrl.Width * scaleFactor))
                    ctrl.Height = CInt((ctrl.Height * scaleFactor))
                    ctrl.Left = CInt((ctrl.Left * scaleFactor))
                    ctrl.Top = CInt((ctrl.Top * scaleFactor))
                    ' Me.Parent is this form's own parent, not the child's. If a child ends within
                    ' 100 px of that parent's bottom or right edge, it is cut to end exactly at
                    ' the edge. For example, with a parent 900 high, a child at top 500 with
                    ' height 450 ends at 950, past 800, so its height becomes 400.
                    If Not IsNothing(Me.Parent) Then
                        If ctrl.Top + ctrl.Height > Me.Parent.Height - 100 Then
                            ctrl.Height = Me.Parent.Height - ctrl.Top
                        End If
                        If ctrl.Left + ctrl.Width > Me.Parent.Width - 100 Then
                            ctrl.Width = Me.Parent.Width - ctrl.Left
                        End If
                    Else
                        ' With no parent, the screen working area is used with extra margins
                        ' instead. For an area 1400 high, a child at top 1000 with height 400
                        ' reaches 1400, past 1300, so its height becomes 1400 - 1000 - 105 = 295.
                        If ctrl.Top + ctrl.Height > Screen.PrimaryScreen.WorkingArea.Height - 100 Then
                            ctrl.Height = Screen.PrimaryScreen.WorkingArea.Height - ctrl.Top - 105
                        End If
                        If ctrl.Left + ctrl.Width > Screen.PrimaryScreen.WorkingArea.Width - 100 Then
                            ctrl.Width = Screen.PrimaryScreen.WorkingArea.Width - ctrl.Left - 10
                        End If
                    End If
                End If
                ' Ribbon page fonts are scaled through configureRibbon, which does the work only
                ' on its first call.
                If TypeOf ctrl Is DevExpress.XtraBars.Ribbon.RibbonControl Then
                    configureRibbon(CType(ctrl, DevExpress.XtraBars.Ribbon.RibbonControl), scaleFactor)
                End If
                ' Adjust font size for controls that have text  
                If (Not String.IsNullOrEmpty(ctrl.Text)) AndAlso ctrl.Font IsNot Nothing Then
                    Dim currentFont As Font = ctrl.Font
                    ' Calculate new font size based on scaling factor  
                    Dim newFontSize As Single = currentFont.Size * CSng(scaleFactor)
                    ' Apply the new font size  
                    ctrl.Font = New Font(currentFont.FontFamily, newFontSize, currentFont.Style)
                    If TypeOf ctrl Is DorleVo.DmsTextBox Then
                        ctrl.Refresh()
                    End If
                End If

                ' Step 4: Ensure child controls do not exceed parent's boundaries  
                If Not IsNothing(ctrl.Parent) Then
                    If ctrl.Width > ctrl.Parent.Width Then
                        ctrl.Width = ctrl.Parent.Width
                    End If
                    If ctrl.Height > ctrl.Parent.Height Then
                        ctrl.Height = ctrl.Parent.Height
                    End If
                End If

                ' Recursively call the function for child controls of the current control    
                If ctrl.HasChildren Then
                    ScaleControlsRecursive(ctrl, scaleFactor)
                End If
                ctrl.Refresh()
            Next

        End If

    End Sub

    ''' <summary>
    ''' Styles only ribbons placed directly on the form, not ribbons nested in other containers. A
    ''' ribbon without a controller gets its own. Turning off UseDefaultLookAndFeel makes the skin
    ''' set here apply to that controller instead of following the application default.
    ''' </summary>
    Private Sub ApplyRibbonStyle()
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is DevExpress.XtraBars.Ribbon.RibbonControl Then
                Dim ribbon As DevExpress.XtraBars.Ribbon.RibbonControl = CType(ctrl, DevExpress.XtraBars.Ribbon.RibbonControl)
                If ribbon.Controller Is Nothing Then
                    ribbon.Controller = New DevExpress.XtraBars.BarAndDockingController()
                End If
                ribbon.Controller.LookAndFeel.SkinName = "Office 2019 White"
                ribbon.Controller.LookAndFeel.UseDefaultLookAndFeel = False
                ribbon.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False

                ' Set appearance properties for tab text  
                With ribbon.Controller.AppearancesRibbon
                    ' Both fonts copy the ribbon's family and size. Selected page headers use the
                    ' bold one, and normal and hovered headers use the regular one. All colours
                    ' come from DmsStyleConfig.
                    Dim originalFont As Font = ribbon.Font ' Store original font  
                    Dim fontRegular As New Font(originalFont.FontFamily, originalFont.Size, FontStyle.Regular) ' Regular font  
                    Dim fontBold As New Font(originalFont.FontFamily, originalFont.Size, FontStyle.Bold)     ' Bold font  

                    ' Set colors and fonts  
                    .PageHeader.ForeColor = DorleVo.DmsStyleConfig.RIBBON_PAGEHEADER_FORECOLOR
                    .PageHeader.Font = fontRegular
                    .PageHeaderSelected.ForeColor = DorleVo.DmsStyleConfig.RIBBON_PAGEHEADER_SELECTED_FORECOLOR
                    .PageHeaderSelected.Font = fontBold
                    .PageHeaderHovered.ForeColor = DorleVo.DmsStyleConfig.RIBBON_PAGEHEADER_HOVERED_FORECOLOR
                    .PageHeaderHovered.Font = fontRegular

                    ' Set colors for other tab properties  
                    .Item.ForeColor = DorleVo.DmsStyleConfig.RIBBON_ITEM_FORECOLOR
                    .ItemHovered.ForeColor = DorleVo.DmsStyleConfig.RIBBON_ITEM_HOVERED_FORECOLOR
                    .ItemPressed.ForeColor = DorleVo.DmsStyleConfig.RIBBON_ITEM_PRESSED_FORECOLOR
                    .ItemDisabled.ForeColor = DorleVo.DmsStyleConfig.RIBBON_ITEM_DISABLED_FORECOLOR
                    .PageGroupCaption.ForeColor = DorleVo.DmsStyleConfig.RIBBON_GROUPCAPTION_FORECOLOR
                End With
            End If
        Next
    End Sub
    ''' <summary>
    ''' On the first call for this form, each bar item's Font is copied into its ItemAppearance, and
    ''' each page header font is rebuilt at size times factor in the regular style. For example,
    ''' 8.25 times 1.443 gives about 11.9. The flag then makes every later call do nothing.
    ''' </summary>
    Private Sub configureRibbon(ctrl As DevExpress.XtraBars.Ribbon.RibbonControl, ScaleFactor As Double)
        If Not _RibbonConfigured Then
            For Each item As DevExpress.XtraBars.BarItem In ctrl.Items
                item.ItemAppearance.SetFont(item.Font)
            Next

            'do this over all the pages
            For Each page As DevExpress.XtraBars.Ribbon.RibbonPage In ctrl.Pages
                Dim newFontSize As Single = CSng(page.Appearance.Font.Size * ScaleFactor)
                Dim scaleFont As New Font(page.Appearance.Font.FontFamily, newFontSize, FontStyle.Regular)
                page.Appearance.Font = scaleFont
            Next
            _RibbonConfigured = True
        End If
    End Sub
    Private Sub InitializeSessionTooltip()
        Dim text As New System.Text.StringBuilder
        text.AppendLine("SessionState: Disconnected")
        text.AppendLine("SessionId: ")
        text.AppendLine("LoggedOnAt:")
        text.AppendLine("Transport: ")

        Dim extendedTooltip As New DevExpress.Utils.SuperToolTip
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs
        args.Title.Text = "Session Info"
        args.Contents.Text = text.ToString

        extendedTooltip.Setup(args)
    End Sub
    ''' <summary>
    ''' Builds a new tooltip each time one is about to show, so the session values are read at that
    ''' moment. The transport line depends on UsesTransportFactory: when it is true the configured
    ''' transport type is shown, otherwise IsSecure picks between the two legacy labels. "Last
    ''' Activity" shows Now, the time the tooltip opens.
    ''' </summary>
    Private Sub ToolTipBeforeShow(sender As Object, e As DevExpress.Utils.ToolTipControllerShowEventArgs)

        Dim extendedTooltip As New DevExpress.Utils.SuperToolTip
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs

        Dim text As New System.Text.StringBuilder
        Dim session = NavigatorSessionManager.GetCurrentSession
        text.AppendLine($"SessionState: {session.State }")
        text.AppendLine($"SessionId: {session.SessionId}")
        text.AppendLine($"LoggedOnAt: {session.LoggedOnAt}")
        text.AppendLine($"UsingTransportFactory: {session.Settings.Transport.UsesTransportFactory}")
        If session.Settings.Transport.UsesTransportFactory Then
            text.AppendLine($"Transport: {session.Settings.Transport.Type}")
        Else
            text.AppendLine($"LegacyTransport: {If(session.Settings.IsSecure, "Webservice", "Sockets")}")
        End If
        text.AppendLine($"Last Activity: {Now}")

        args.Title.Text = "Session Info"
        args.Contents.Text = text.ToString
        args.ShowFooterSeparator = True

        extendedTooltip.Setup(args)
        e.SuperTip = extendedTooltip
    End Sub
    Private Sub InitializeTooltip()
        Dim tooltip As New DevExpress.Utils.SuperToolTip
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs
        args.Title.Text = "Product Version"
        args.Contents.Text = GetAssemblyProductVersion()
        tooltip.Setup(args)
    End Sub
    ''' <summary>
    ''' Reads ProductVersion from the file version resource of the assembly containing this class,
    ''' which is not necessarily the host executable.
    ''' </summary>
    Private Function GetAssemblyProductVersion() As String
        Dim fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly().Location)
        Return fvi.ProductVersion
    End Function
    Private Sub HandleFormLoaded()
        SetSolrifenDataControl()
    End Sub

    ''' <summary>
    ''' Logout sets this to True while the close dialog is open, and back to False if the user
    ''' cancels.
    ''' </summary>
    Property NavigatorClosing As Boolean
        Get
            Return _NavigatorClosing
        End Get
        Set(value As Boolean)
            _NavigatorClosing = value
        End Set
    End Property

    Property NoClosure As Boolean
        Get
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Private Sub GetMessages()
    End Sub

    ''' <summary>
    ''' Runs on every activation. Besides the other calls, it tidies the window title through
    ''' SetBranchNo.
    ''' </summary>
    Private Sub PopulateCommon()
        SetBranchNo()
        GetActiveForms()
        GetMessages()
    End Sub
    ''' <summary>
    ''' Shows frmNavigatorClose. On Cancel, the form is shown again and NavigatorClosing is cleared.
    ''' Otherwise the user is logged out with the dialog's ClockOut choice, files in the temporary
    ''' viewer folder are deleted, and the process is killed. Kill ends the process at once, so
    ''' later form-closing handlers do not run.
    ''' </summary>
    Public Sub Logout(Optional forced As Boolean = False)
        Me.NavigatorClosing = True
        Dim frm As New frmNavigatorClose
        If frm.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            NavigatorClosing = False
        Else
            If forced Then
                dmsuser.Logout(frm.ClockOut, forced)
            Else
                dmsuser.Logout(frm.ClockOut, False)
            End If
            Try
                ' Paths are gathered before any deletion. Each delete has its own Try, so a locked
                ' file does not stop the rest, and a failure to list the folder skips the cleanup
                ' altogether.
                Dim filesToDelete As New ArrayList
                For Each file In System.IO.Directory.GetFiles(Navigator.Core.Common.Helpers.FolderHelper.TempViewersDirectory)
                    filesToDelete.Add(file)
                Next
                For Each filepath In filesToDelete
                    Try
                        System.IO.File.Delete(filepath)
                    Catch
                    End Try
                Next
            Catch
            End Try
            Process.GetCurrentProcess().Kill()
            System.Windows.Forms.Application.Exit()
        End If
        frm.Dispose()

    End Sub
    ''' <summary>
    ''' Turns the form into a child control through MakeContained, adds it to the given container
    ''' and shows it.
    ''' </summary>
    Public Sub MakeContained(ByRef myControl As Control)
        Me.MakeContained()
        myControl.Controls.Add(Me)
        Me.Show()
    End Sub
    Sub SetDxSkin()
        PopulateStatusBar()
    End Sub
    ''' <summary>
    ''' Makes the form a borderless, caption-less, fill-docked child and raises MadeContained.
    ''' TopLevel must be False before the form can be added to another control's Controls
    ''' collection. Me is returned even after an error, so callers can always chain the result.
    ''' </summary>
    Public Function MakeContained() As frmDmsBase
        Try
            Me.TopLevel = False
            Me.Text = ""
            Me.ControlBox = False
            Me.Dock = DockStyle.Fill
            ' A failure to change the border is ignored, so MadeContained is still raised.
            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Catch
            End Try
            RaiseEvent MadeContained()
            Return Me
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmSolrifenBase.MakeContained(): " & ex.Message)
            Return Me
        End Try
    End Function
    ''' <summary>
    ''' Writes a framed block to AppLog: a horizontal line, a Begin line, one line per entry in
    ''' Events, then an End line. It writes only while the log is active, and any error goes to
    ''' WriteDiagnostics.
    ''' </summary>
    Sub LogMemberEvents(ByVal ClassName As String, ByVal MemberName As String, ByVal Events() As String)
        Try
            If Not IsNothing(AppLog) Then
                With AppLog
                    If .active Then
                        .WriteLogHorizontalLine()
                        .WriteLogEntry(".... Begin " & ClassName & "." & MemberName & "()")
                        For Each evts As String In Events
                            .WriteLogEntry(evts)
                        Next
                        .WriteLogEntry(".... End " & ClassName & "." & MemberName & "()")
                    End If
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSolrifenBase_LogMemberEvents - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every line goes both to AppLog and to the diagnostic logger. The method reads
    ''' navEx.InnerException's TargetSite and StackTrace, so an exception without an inner exception
    ''' ends in the Catch, and only an error line reaches WriteDiagnostics.
    ''' </summary>
    Sub LogException(ByVal navEx As DorleVo.DmsNavigatorException)
        Try
            If Not IsNothing(AppLog) Then
                With AppLog
                    If .active Then
                        .WriteLogHorizontalLine()
                        .WriteLogEntry("Start of Navigator Exception")
                        WriteDiagnostics("Start of Navigator Exception")
                        .WriteLogEntry(".... In " & navEx.InnerException.TargetSite.ToString)
                        WriteDiagnostics(".... In " & navEx.InnerException.TargetSite.ToString)
                        Dim stks As String() = navEx.InnerException.StackTrace.Split(Environment.NewLine)
                        For index = 0 To stks.Length - 1
                            .WriteLogEntry("........ " & stks(index))
                            WriteDiagnostics("........ " & stks(index))
                        Next
                        Dim s As String = "User=" & navEx.navigatorUser & " Version=" & navEx.navigatorVersion & " Module=" & navEx.navigatorModule & " Source=" & navEx.navigatorSource
                        .WriteLogEntry(".... " & s)
                        WriteDiagnostics(".... " & s)
                        .WriteLogEntry(".... Message: " & navEx.Message)
                        WriteDiagnostics(".... Message: " & navEx.Message)
                        .WriteLogEntry("End of Navigator Exception")
                        WriteDiagnostics("End of Navigator Exception")
                    End If
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSolrifenBase_LogException - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes at Debug level when a logger exists. Errors from the logger are swallowed, so
    ''' diagnostics never interrupt the caller.
    ''' </summary>
    Sub WriteDiagnostics(ByVal Text As String, Optional NavEx As DorleVo.DmsNavigatorException = Nothing)
        Try
            If IsNothing(_logger) Then
                Exit Sub
            End If
            _logger.LogEntry(Text, ApplicationLogLevel.Debug)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The line break is written before the timestamp, so each entry starts on a new line and the
    ''' output does not end with a newline.
    ''' </summary>
    Private Sub Log(ByVal Msg As String, ByVal w As IO.TextWriter)
        w.Write(vbCrLf & DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToLongTimeString & " : " & Msg)
    End Sub

    ''' <summary>
    ''' Populates a control lazily, at most once. This happens only while isPopulateTabs is False
    ''' and the control's Tag is not already "Populated". An untagged control (Tag Nothing) compares
    ''' as unequal, so it is populated. The Tag is set first so that re-entry skips the control.
    ''' Afterwards the data object refreshes every control.
    ''' </summary>
    Sub PopulateControl(ByVal c As Control)
        If Not isPopulateTabs AndAlso c.Tag <> "Populated" Then
            c.Tag = "Populated"
            Dim current As Boolean = isPopulateTabs
            isPopulateTabs = True
            Me.Config(c)
            isPopulateTabs = current
            dms.RefreshControls()
        End If
    End Sub

    Sub Config(ByVal c As Control, Optional ByVal NoOffset As Boolean = False)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Brings the globally recorded last form to the front and activates it. It is called once, on
    ''' this form's first activation.
    ''' </summary>
    Public Sub SetActiveForm()
        Dim Ownerform As Form = Extensions.Global.Settings.LastForm
        If Not Ownerform Is Nothing Then
            With Ownerform
                .BringToFront()
                .Activate()
            End With
        End If
        Ownerform = Nothing
    End Sub
    Public Sub GetActiveForms()

    End Sub
    ''' <summary>
    ''' The sender must be an accordion element whose Tag holds a Form. A minimised form is restored
    ''' through the Extensions helper before being brought forward.
    ''' </summary>
    Private Sub AFormSelected(sender As Object, e As EventArgs)
        Dim frm As Form = CType(CType(sender, DevExpress.XtraBars.Navigation.AccordionControlElement).Tag, Form)
        If frm.WindowState = FormWindowState.Minimized Then
            Global.Extensions.Extensions.Restore(frm)
        End If
        frm.BringToFront()
        frm = Nothing
    End Sub
    ''' <summary>
    ''' Remembers the previous global last form as this form's parent, then records this form as the
    ''' last one. The Closed handler reverses this.
    ''' </summary>
    Private Sub StoreLastActiveForm()
        Try
            If Not IsNothing(Extensions.Global.Settings.LastForm) Then
                _parentForm = Extensions.Global.Settings.LastForm
            End If
            Extensions.Global.Settings.LastForm = Me
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Only tidies the title through SetBranchNo, and ignores any error.
    ''' </summary>
    Public Sub PopulateStatusBar()
        Try

            Call SetBranchNo()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Drops everything from the first "[" onward, collapses whitespace and turns dash runs into "
    ''' - ". For example, "Job  Card -- Edit [BR: 1 CO: 2]" becomes "Job Card - Edit". The
    ''' TextChanged handler then adds the branch suffix again. A title that starts with "[" is not
    ''' cut, because IndexOf returns 0.
    ''' </summary>
    Private Sub SetBranchNo()
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Or Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Or Me.TopLevel = False Then
        End If
        If Me.Text.IndexOf("[") > 0 Then Me.Text = Me.Text.Split("[")(0)
        Dim Temp As String = System.Text.RegularExpressions.Regex.Replace(Me.Text, "\s+", " ").Trim
        Me.Text = System.Text.RegularExpressions.Regex.Replace(Temp, "(\s*-+\s*)+", " - ")
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Call the base class
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        ' Opens the help-desk page in the browser, with the user's staff name and email in the
        ' query string.
        dms.DisplayWebBrowser($"https://support.example/helpdesk?name={dmsuser.StaffName}&email={dmsuser.Email}")
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        ' Loads the message class by name from the diary library at run time and calls
        ' ViewMessages on it late-bound.
        DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).ViewMessages()
    End Sub
    Public Sub ShowProgressPanel()
        FormProgressPanel.ShowProgressPanel(Me)
    End Sub
    Public Sub CloseProgressPanel()
        FormProgressPanel.CloseProgressPanel(Me)
    End Sub
    ''' <summary>
    ''' Shows a wait message and prints through the PrintForm class. In this statement the name
    ''' refers to that class, not to this form's PrintForm method. Clearing the wait message in
    ''' Finally removes it even when printing fails.
    ''' </summary>
    Public Sub NewPrintForm(Landscape As Boolean, PreviewOnly As Boolean)
        dms.PleaseWait("Generating Print")
        Try

            Dim frm As New PrintForm(Me)
            If Landscape Then
                ' Landscape forces landscape orientation. Otherwise the PrintForm class picks the
                ' orientation automatically.
                frm.Orientation = TalvoTia.PrintForm.OrientationENum.Lanscape
            Else
                frm.Orientation = TalvoTia.PrintForm.OrientationENum.Automatic
            End If
            frm.PreviewOnly = PreviewOnly
            frm.Print()
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmSolrifenBase.NewPrintForm(): " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub
    ''' <summary>
    ''' Prints or previews a screenshot of the form. It first loops, sleeping 100 ms and pumping
    ''' messages, until the Activated handler sets isActivated. It then copies either the whole
    ''' window or only the client area into formImage. The PrintPage handler draws that bitmap onto
    ''' a single page.
    ''' </summary>
    Public Sub PrintForm(Optional ByVal fullWindow As Boolean = False, Optional PreviewOnly As Boolean = False)
        Try
            'Wait until the Form has been activated
            If isActivated = False Then
                Do
                    Threading.Thread.Sleep(100)
                    Application.DoEvents()
                Loop Until isActivated
            End If
            ' A new PrintDocument is created on each call. Because the field is declared
            ' WithEvents, the PrintPage handler attaches to each new instance automatically.
            printdocument1 = New Printing.PrintDocument()

            ' Take whatever is on screen and copy it to a bitmap.
            ' Create a Graphic from the Me client area and a Bitmap, and  
            ' then create another Graphics from the Bitmap.
            Dim myGraphics As System.Drawing.Graphics = Me.CreateGraphics()
            If formImage IsNot Nothing Then formImage.Dispose()
            'Full window
            If fullWindow Then
                formImage = New System.Drawing.Bitmap(Me.Width, _
                                      Me.Height, myGraphics)
            Else
                'Just the client area
                formImage = New System.Drawing.Bitmap(Me.ClientRectangle.Width, _
                                      Me.ClientRectangle.Height, myGraphics)


            End If
            ' GDI copies between device-context handles, so both Graphics objects lend their
            ' handles. The Finally block gives them back before the Graphics objects are disposed.
            Dim memoryGraphics As System.Drawing.Graphics = Graphics.FromImage(formImage)
            ' Now copy the Form's graphics into the bitmap.  
            'Get handles to the graphics buffer  
            Dim dc1 As IntPtr = myGraphics.GetHdc()
            Dim dc2 As IntPtr = memoryGraphics.GetHdc()
            Try
                If fullWindow Then
                    'Compute the difference between the Form Window and Form Client rectangle Widt and Height
                    Dim borderX As Integer = Me.Width - Me.ClientRectangle.Width
                    Dim borderY As Integer = Me.Height - Me.ClientRectangle.Height
                    ' The whole window, title bar and borders included, is copied from the
                    ' window's own device context starting at its top-left corner.
                    Dim wdc As IntPtr = GetWindowDC(Me.Handle)
                    ' Client size plus border size equals the full window size, so the whole
                    ' window is copied from its top-left corner.
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + borderX, Me.ClientRectangle.Height + borderY, wdc, 0, 0, SRCCOPY)
                    ReleaseDC(Me.Handle, wdc)
                Else
                    'Just the client rectangle
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, Me.ClientRectangle.X, Me.ClientRectangle.Y, SRCCOPY)
                End If
            Finally
                myGraphics.ReleaseHdc(dc1)
                myGraphics.Dispose()
                memoryGraphics.ReleaseHdc(dc2)
                memoryGraphics.Dispose()
            End Try

            'PrintPop the new image onto the printdoc
            If Not PreviewOnly Then
                printdocument1.Print()
            Else
                Using dlgPreview As New PrintPreviewDialog
                    dlgPreview.Document = printdocument1
                    dlgPreview.ShowDialog(Me)
                End Using
            End If
            myGraphics.Dispose()
            Me.Visible = True
        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmSolrifenBase.PrintForm(): " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Draws the captured bitmap at offset 100,200 in the page's default units. HasMorePages is
    ''' never set, so the document has one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printdocument1.PrintPage
        ' Display your graphic on the page at coordinates 100,200.
        e.Graphics.DrawImage(formImage, 100, 200)
    End Sub


    ''' <summary>
    ''' Affects only fixed-dialog and fixed-single forms. It tidies the title, removes the native
    ''' border, and adds a 28 px header holding a title label and a close button, a 1 px accent line
    ''' and four thin border panels. Existing content is moved down below the header, and the form
    ''' grows so the client area keeps its size. Finally the form is re-centred according to its
    ''' original StartPosition.
    ''' </summary>
    Private Sub MakeWebLikeDialog()
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog OrElse
           Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then

            Dim titleText = Me.Text
            If titleText.IndexOf("[") > 0 Then
                titleText = titleText.Split("[")(0).Trim()
            End If
            titleText = System.Text.RegularExpressions.Regex.Replace(titleText, "\s+", " ").Trim()
            titleText = System.Text.RegularExpressions.Regex.Replace(titleText, "(\s*-+\s*)+", " - ")

            ' Captured before the maximised branch can change StartPosition, so the re-centring at
            ' the end follows the form's original setting.
            Dim configuredPosition = Me.StartPosition
            _isWebDialog = True

            ' ── Maximised dialogs become 90% of the working area ─────────────────
            If Me.WindowState = FormWindowState.Maximized Then
                Me.WindowState = FormWindowState.Normal
                Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
                Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
                Me.Width = CInt(screenWidth * 90 / 100)
                Me.Height = CInt(screenHeight * 90 / 100)
                Me.StartPosition = FormStartPosition.CenterScreen
                Me.Left = CInt((Me.Width * (100 / 90) - Me.Width) / 2)
                Me.Top = CInt((Me.Height * (100 / 90) - Me.Height) / 2)
            End If

            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            Me.ControlBox = False
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Appearance.BackColor = Color.FromArgb(245, 250, 255)
            Me.Appearance.Options.UseBackColor = True

            ' ── Colours ──────────────────────────────────────────────────────────
            Dim dialogBgColor As Color = Me.Appearance.BackColor
            ' The header and the rest of the dialog share one background colour, so only the
            ' accent line and the borders mark the header edge.
            WebDialogHeaderColor = dialogBgColor
            Dim headerTextColor = Color.FromArgb(50, 80, 130)

            ' ── Header Panel (Dock Top) ───────────────────────────────────────────
            Dim hdr As New Panel()
            hdr.Height = 28
            hdr.Dock = DockStyle.Top
            hdr.BackColor = dialogBgColor
            hdr.Padding = New Padding(0, 4, 4, 4)
            hdr.Cursor = Cursors.SizeAll
            ' The "wdf" tag marks panels added here, so the shifting loop below leaves them alone.
            hdr.Tag = "wdf"

            ' Title label stretches to fill remaining top space (left of X button)
            _dialogTitleLabel = New Label()
            _dialogTitleLabel.Text = titleText
            ' The label is hidden when the title just equals the form's Name, ignoring case, which
            ' is the case when no real caption was set.
            _dialogTitleLabel.Visible = Not String.Equals(titleText, Me.Name, StringComparison.OrdinalIgnoreCase)
            _dialogTitleLabel.Font = New Font("Segoe UI", 9.25F, FontStyle.Bold)
            _dialogTitleLabel.ForeColor = headerTextColor
            _dialogTitleLabel.Dock = DockStyle.Fill
            _dialogTitleLabel.TextAlign = ContentAlignment.MiddleLeft
            _dialogTitleLabel.Padding = New Padding(12, 0, 0, 0)
            _dialogTitleLabel.Cursor = Cursors.SizeAll

            ' Small X close button (Dock Right)
            Dim btnClose As New Button()
            btnClose.Text = "✕"
            btnClose.Font = New Font("Segoe UI", 7.0F)
            btnClose.BackColor = Color.FromArgb(196, 43, 28)
            btnClose.ForeColor = Color.White
            btnClose.FlatStyle = FlatStyle.Flat
            btnClose.FlatAppearance.BorderSize = 0
            btnClose.FlatAppearance.MouseOverBackColor = Color.FromArgb(230, 20, 0)
            btnClose.Size = New Size(18, 18)
            btnClose.Dock = DockStyle.Right
            btnClose.Cursor = Cursors.Hand
            ' Only top-level forms get a close button. Forms already contained in another control
            ' have it hidden when it is created.
            btnClose.Visible = Me.TopLevel
            AddHandler btnClose.Click, Sub(s, ev) Me.Close()

            ' Wire drag-to-move on the header panel and label

            AddHandler hdr.MouseDown, AddressOf DialogHeader_MouseDown
            AddHandler hdr.MouseMove, AddressOf DialogHeader_MouseMove
            AddHandler hdr.MouseUp, AddressOf DialogHeader_MouseUp
            AddHandler _dialogTitleLabel.MouseDown, AddressOf DialogHeader_MouseDown
            AddHandler _dialogTitleLabel.MouseMove, AddressOf DialogHeader_MouseMove
            AddHandler _dialogTitleLabel.MouseUp, AddressOf DialogHeader_MouseUp

            ' The button is added later and so sits further back in the z-order. It therefore
            ' docks first and takes the right edge, and the label then fills the rest of the
            ' header.
            hdr.Controls.Add(_dialogTitleLabel)   ' Fill — height first
            hdr.Controls.Add(btnClose)            ' Right button

            ' ── Header bottom accent line ─────────────────────────────────────────
            Dim hdrAccent As New Panel()
            hdrAccent.Height = 1
            hdrAccent.Dock = DockStyle.Top
            hdrAccent.BackColor = Color.FromArgb(180, 200, 230)
            hdrAccent.Tag = "wdf"

            _dialogHeader = hdr
            Me.Controls.Add(hdrAccent)
            Me.Controls.Add(hdr)
            '  in SendToBack so they sit beneath all other docked controls.
            '  SendToBack stacks each successive call at index 0, shifting
            '  previously-placed panels down — so call hdr first, accent last.
            hdr.SendToBack()
            hdrAccent.SendToBack()

            ' ── Border panels (Dock Top / Left / Right / Bottom) ─────────────────
            Dim bdrHighlight As Color = Color.FromArgb(235, 245, 255)
            Dim bdrShadow As Color = Color.FromArgb(155, 180, 215)

            'soooo - when docking (to stack the panels, the arguments are strange,
            'Rules is...
            'If a single control is docked to the top either, just supply the top
            'If you dock a control, and want it to be displayed above the last inserted control of the same type, then use 0
            'If you dock a control and want it to be directly under the last control, supply -1
            '
            'The problems occur when you want to mix docking types ie LEFT/TOP/BOTTOM etc
            'To mix them, first dock all the TOPS then all the BOTTOMS then all the LEFTs then all the RHS.  They
            'will then be correct
            'Also problems occur if you dock ONE control of a specific type and then use a -1 - THIS WILL PUT IT in
            'WRONG POSITION
            '
            Dim borderPanels() As Panel = {
                New Panel() With {
                    .Height = 1, .Dock = DockStyle.Top,
                    .BackColor = bdrHighlight, .Tag = "wdf"},
                New Panel() With {
                    .Width = 1, .Dock = DockStyle.Left,
                    .BackColor = bdrHighlight, .Tag = "wdf"},
                New Panel() With {
                    .Width = 2, .Dock = DockStyle.Right,
                    .BackColor = bdrShadow, .Tag = "wdf"},
                New Panel() With {
                    .Height = 2, .Dock = DockStyle.Bottom,
                    .BackColor = bdrShadow, .Tag = "wdf"}
            }

            For Each bdr As Panel In borderPanels
                Me.Controls.Add(bdr)
                bdr.SendToBack()
            Next

            '' ── Shift every pre-existing docked control down by the header height ─
            Dim fHeaderHeight As Integer = hdr.Height
            Dim anchoredTracking = New Dictionary(Of Control, AnchorStyles)

            Me.SuspendLayout()

            ' Loops over a snapshot of the collection taken before any control's anchor or
            ' position is changed.
            For Each ctrl As Control In Me.Controls.Cast(Of Control)().ToList()
                ' skip our newly added title bar/border panels and not the menu and statusbar
                If ctrl.Tag?.ToString = "wdf" Then Continue For
                If ctrl Is leftPanel Then Continue For
                If ctrl Is StatusBar1 Then Continue For

                If ctrl.Dock = DockStyle.None Then

                    ' A floating control might have its Anchor set to e.g. Bottom|Top.
                    ' When Top+Bottom are both anchored AND the height changes,
                    ' WinForms tries to simultaneously move the top edge and stretch
                    ' the control — and ignores the Top change.  Strip Top from the
                    ' anchor temporarily so the Location shift survives.  Restore it
                    ' at the end so the IDE's designer value is not permanently altered.
                    anchoredTracking(ctrl) = ctrl.Anchor
                    ctrl.Anchor = AnchorStyles.None
                    ctrl.Top += fHeaderHeight
                ElseIf ctrl.Dock = DockStyle.Fill OrElse ctrl.Dock = DockStyle.Top Then
                    Me.Padding = New Padding(
                        Me.Padding.Left,
                        fHeaderHeight,
                        Me.Padding.Right,
                        Me.Padding.Bottom)
                End If
                ' Controls docked Left/Right/Bottom are unaffected by a Top change.


            Next

            ' ── Resize form by total chrome height so the ClientSize stays intact ─
            Me.Height += (fHeaderHeight + hdrAccent.Height + 10)

            ' ── Restore anchors ───────────────────────────────────────────────────
            For Each pair In anchoredTracking
                pair.Key.Anchor = pair.Value
            Next

            Me.ResumeLayout(True)

            ' ── Centre the (now enlarged) form ────────────────────────────────────
            Dim workArea = Screen.FromControl(Me).WorkingArea

            ' Re-centres using the captured position. CenterParent uses Owner, then ParentForm,
            ' then the working area. For a 600x439 form in a 0,0 1920x1040 area, the location is
            ' (660, 300), with integer division dropping the half pixel. Any other start position
            ' leaves the form where it is.
            Select Case configuredPosition
                Case FormStartPosition.CenterScreen
                    Me.Location = New Point(
                            workArea.Left + (workArea.Width - Me.Width) \ 2,
                            workArea.Top + (workArea.Height - Me.Height) \ 2)
                Case FormStartPosition.CenterParent
                    Dim ownerForm = If(Me.Owner, Me.ParentForm)
                    If ownerForm IsNot Nothing Then
                        Me.Location = New Point(
                                ownerForm.Left + (ownerForm.Width - Me.Width) \ 2,
                                ownerForm.Top + (ownerForm.Height - Me.Height) \ 2)
                    Else
                        Me.Location = New Point(
                                workArea.Left + (workArea.Width - Me.Width) \ 2,
                                workArea.Top + (workArea.Height - Me.Height) \ 2)
                    End If
                Case Else
                    Return
            End Select
        End If
    End Sub

    ' ── Drag-to-move helpers (pass Me.Left/Top to Location directly) ──────────
    Private Sub DialogHeader_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            _isDragging = True
            _dragStart = e.Location
        End If
    End Sub

    ''' <summary>
    ''' The header moves with the form, so e.X and e.Y stay relative to it. Pressing at (50,10) and
    ''' moving to (60,14) moves the form 10 px right and 4 px down, after which the cursor is again
    ''' at (50,10) in header coordinates.
    ''' </summary>
    Private Sub DialogHeader_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If _isDragging Then
            Me.Location = New Point(Me.Left + e.X - _dragStart.X,
                                    Me.Top + e.Y - _dragStart.Y)
        End If
    End Sub

    ''' <summary>
    ''' Any button release ends the drag.
    ''' </summary>
    Private Sub DialogHeader_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        _isDragging = False
    End Sub

    ''' <summary>
    ''' Runs setup in a fixed order. Ribbon styling and dialog rebuilding come first. Next the left
    ''' panel is sent to the front, the user object is checked, the title is tidied and controls are
    ''' bound to the data object. Then a modal dialog gets its backdrop, and the form is recorded as
    ''' the last one. Finally TopMost is switched on and off again to push the window to the front.
    ''' </summary>
    Private Sub frmSolrifenBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ApplyRibbonStyle()
        MakeWebLikeDialog()

        ' Force LeftPanel to the absolute top of the Z-order stack
        Me.leftPanel.BringToFront()
        ' Index 0 is the front of the z-order and is docked last, so the left panel takes the
        ' space left over after the header and border panels.
        Me.Controls.SetChildIndex(leftPanel, 0)

        ' Handle user initialization (only load dll once across all forms)
        If DmsObjects.User.Initialised = False Or IsNothing(dmsuser) Then dmsuser = New DmsObjects.User(ServerForm)
        ' Populate the status bar with user/branch information
        PopulateStatusBar()

        ' Bring Form To front
        Me.BringToFront()
        SetSolrifenDataControl()

        'If modal (i.e from Vb6.ShowForm) and background hasn't been done and the form isnt set to WindowState = Maximise, then display a background
        If Me.Modal AndAlso IsNothing(frmbackground) And
           Not Me.WindowState = FormWindowState.Maximized Then

            ' A modal, non-maximised dialog gets a backdrop form as its owner, so the dialog stays
            ' above it. The previous owner, or the global last form if there is no owner, is kept
            ' in frmOwner for the Closed handler. The null check stops a second backdrop being
            ' created.
            frmbackground = New frmBlackBackground
            If Me.Owner Is Nothing Then
                If Not Extensions.Global.Settings.LastForm Is Nothing Then
                    frmOwner = Extensions.Global.Settings.LastForm
                End If
            Else
                frmOwner = Me.Owner
            End If
            Me.Owner = frmbackground
            frmbackground.Show()
            frmbackground.BringToFront()
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.TopLevel = True
            Me.BringToFront()
        End If
        StoreLastActiveForm()

        If Not IsNothing(dms) Then dms.RefreshControls()
        ' Briefly making the form topmost lifts it above other windows, and clearing the flag
        ' straight away returns normal stacking.
        Me.TopMost = True
        Me.BringToFront()
        Me.TopMost = False

    End Sub

    Private Function SetSolrifenDataControl() 'Assign the SolrifenDataControl for all controls on the control tree. 
        ' GetAllChildren includes the form itself, so the form also gets the data control if it
        ' implements ISolrifenControl. Events stay suppressed from the constructor until this
        ' point.
        For Each control In GetAllChildren(Me).OfType(Of DorleVo.IDmsControl)()
            control.DmsDataControl = dms
        Next
        ' Events are switched on only after every control has the data object. The refresh that
        ' follows fills the controls with events already live.
        If Not IsNothing(dms) Then
            dms.NoEvents = False
            dms.RefreshControls()
        End If
    End Function
    ''' <summary>
    ''' Runs on every activation. A form hosted directly in a tab control calls SetTabFocus with its
    ''' own name. The login check runs only on the first activation, PopulateCommon runs every time,
    ''' and the first activation also refreshes controls, raises FormLoaded and calls SetActiveForm.
    ''' </summary>
    Private Sub frmSolrifenBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'must set all control to ensure all prior have been added
        If Not IsNothing(Me.Parent) AndAlso Me.Parent.GetType Is GetType(DevExpress.XtraTab.XtraTabControl) Then
            Call SetTabFocus(Me.Name)
        End If
        If Not LoggedIn AndAlso Not IsNothing(dmsuser) Then
            ' A failed login kills every other process with this executable's name, then the
            ' current process.
            If Not dmsuser.Login Then
                Dim allprocs() As Process = System.Diagnostics.Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
                Dim current As Process = Process.GetCurrentProcess
                For Each proc As Process In allprocs
                    If proc.Id <> current.Id Then proc.Kill()
                Next
                current.Kill()
                Application.Exit()
            End If
        End If
        ' Set even when dmsuser is Nothing, so such a form never runs the login check.
        LoggedIn = True

        ' LoggedIn was set just above, so PopulateCommon runs on every activation.
        If LoggedIn Then
            PopulateCommon()
        End If

        If Not isActivated Then
            isActivated = True
            dms.RefreshControls()

            RaiseEvent FormLoaded()

            SetActiveForm()

        End If
    End Sub

    Private Sub frmSolrifenBase_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles MyBase.ControlAdded
    End Sub

    Private Sub frmSolrifenBase_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        'Sometimes the mainform causes the program to reopen
        'It also causes bitmap crashes when open as viewvehiclestatus and frmCustomerVehicle
        If Me.Name <> "ViewVehicleStatus" And Me.Name <> "frmCustomerVehicle" Then
            Try
                Me.imgIcons = Nothing
            Catch
            End Try
        End If
        If Not _formowner Is Nothing Then
            TryCast(_formowner, Form).Opacity = 1
        End If
    End Sub

    Private Sub frmSolrifenBase_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Logout()
    End Sub
    Public Sub AskForNewVersionRestart(restart As Action)
        ' The action is copied to every open frmSolrifenBase, so the restart link on any of them
        ' runs the same callback. Forms opened later do not receive it.
        _RestartForUpdate = restart

        ' Application.OpenForms includes this form, which is skipped because its action was set
        ' above.
        If Not Application.OpenForms Is Nothing AndAlso Application.OpenForms.Count > 0 Then
            For Each f As Form In Application.OpenForms
                Dim frmSolrifen = TryCast(f, frmDmsBase)
                If Not frmSolrifen Is Nothing AndAlso Not frmSolrifen Is Me Then
                    frmSolrifen._RestartForUpdate = restart
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' LinkLabel click handler that runs the stored restart callback, if one has been set.
    ''' </summary>
    Private Sub AskForNewVersionRestart(sender As Object, e As LinkLabelLinkClickedEventArgs)
        If Not _RestartForUpdate Is Nothing Then
            _RestartForUpdate.Invoke
        End If
    End Sub

    ''' <summary>
    ''' Keeps the debugger from stepping into this method, which runs for every window message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Protected Overrides Sub WndProc(ByRef m As Message)
        Dim block As Boolean = False

        ' Blocks a close command issued while the cursor is over the caption. The low four bits of
        ' wParam are masked off to get the command. Only SC_CLOSE commands whose raw wParam
        ' differs from plain SC_CLOSE are checked. A cursor above the client area, or within the
        ' caption height of its top, has a client Y below the caption height, so the message is
        ' swallowed.
        If m.Msg = WM_SYSCOMMAND Then
            Dim lp As Integer = m.WParam.ToInt32
            Dim command As Integer = lp And &HFFF0 ' mask command
            ' check for close
            If command = SC_CLOSE And m.WParam <> New IntPtr(SC_CLOSE) Then
                If Not Form.ActiveForm Is Nothing Then

                    ' caption clicks have client cords < 0.
                    ' right clicking at upper left coordinate
                    ' of window shows same menu as this coordinate.
                    ' Dont think this is handled by this code.
                    If Form.ActiveForm.PointToClient(Cursor.Position).Y _
                       < SystemInformation.CaptionHeight Then
                        block = True
                    End If
                Else
                    block = False
                End If
            End If
        End If


        'Disable  right clich take care of right mouse click
        'Got this technique from Ctl.NewufTextBox() use application
        If m.Msg = WM_NCHITTEST Then
            MyBase.WndProc(m)
            If m.Result.ToInt32() = HTSYSMENU Then
                If _menuDisplayed Then
                    frmSolrifenMenu.BringToFront()
                End If
            End If
            Exit Sub
        End If
        ' When this message arrives with HTSYSMENU as wParam, the popup menu toggles. An open menu
        ' is hidden, closed and disposed, and the message is swallowed. Otherwise DisplayMenu
        ' opens the menu, and the message still goes on to the base handler.
        If m.Msg = WM_NCRBUTTONDOWN Then
            If m.WParam.ToInt32() = HTSYSMENU Then
                If _menuDisplayed Then
                    Try
                        If Not IsNothing(frmSolrifenMenu) AndAlso Not frmSolrifenMenu.IsDisposed Then
                            frmSolrifenMenu.Hide()
                            frmSolrifenMenu.Close()
                            frmSolrifenMenu.Dispose()
                        End If
                    Catch
                    End Try
                    _menuDisplayed = False
                    Exit Sub
                Else
                    DisplayMenu()
                End If
            End If
        End If
        If block = False Then
            MyBase.WndProc(m)
        End If

    End Sub

    ''' <summary>
    ''' Does nothing on fixed-border forms. If the menu is already open it is brought forward.
    ''' Otherwise a 250 px wide menu is created at the screen's left edge, just below this form's
    ''' top, with the form's height minus 30. Any exception is ignored.
    ''' </summary>
    Private Sub DisplayMenu()
        Try
            If _menuDisplayed Then
                frmSolrifenMenu.BringToFront()
                Exit Sub
            End If
            'Need Entry for FixedDialog, etc
            If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Or Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then
                Exit Sub
            End If
            _menuDisplayed = True
            frmSolrifenMenu = New frmDmsBasePopUpMenu
            frmSolrifenMenu.Top = Me.Top + 20
            frmSolrifenMenu.Left = 0
            frmSolrifenMenu.Width = 250
            frmSolrifenMenu.Show()
            'Must do this again after frmBase displayed - Dont know why.
            frmSolrifenMenu.Top = Me.Top + 30
            frmSolrifenMenu.Left = 1
            frmSolrifenMenu.Width = 250
            frmSolrifenMenu.Height = Me.Height - 30
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears the flag so that the next request creates a new menu.
    ''' </summary>
    Private Sub frmSolrifenMenu_Closed() Handles frmSolrifenMenu.Closed
        _menuDisplayed = False
    End Sub
    Private Sub frmSolrifenBase_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

    End Sub
    ''' <summary>
    ''' Fixed-dialog and fixed-single forms get WebDialogFormPainter, and every other border style
    ''' gets MyFormPainter. Both use the default active look-and-feel.
    ''' </summary>
    Protected Overrides Function CreateFormBorderPainter() As DevExpress.Skins.XtraForm.FormPainter
        Dim painter As DevExpress.Skins.XtraForm.FormPainter
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog OrElse
           Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then
            painter = New WebDialogFormPainter(Me, DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveLookAndFeel)
        Else
            painter = New MyFormPainter(Me, DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveLookAndFeel)
        End If
        Return painter
    End Function
    Private Property _MdiParent2 As frmDmsBase
    Private MasterTab As DevExpress.XtraTab.XtraTabControl

    ''' <summary>
    ''' Assigning a parent also calls AddMdiForm on it, so this form becomes one of that parent's
    ''' tab pages. The value must not be Nothing.
    ''' </summary>
    Public Property MdiParent2 As frmDmsBase
        Get
            Return _MdiParent2
        End Get
        Set(value As frmDmsBase)
            _MdiParent2 = value
            _MdiParent2.AddMdiForm(Me)
        End Set
    End Property
    ''' <summary>
    ''' The first call creates a single tab control without headers, placed 100 px below the top,
    ''' sized from the first child and anchored on all sides. For an 800x600 child, the tab control
    ''' is 800x500 at (0,100). Each added form becomes a borderless, non-top-level, fill-docked page
    ''' tagged with the form's name. The new page is selected and the form is shown.
    ''' </summary>
    Public Sub AddMdiForm(ByVal frm As Form)
        'this creates a single tab control and then puts the single children into tabpages
        Me.SuspendLayout()
        'create it if there are no forms created as yet
        If IsNothing(MasterTab) Then
            'create and add control
            MasterTab = New DevExpress.XtraTab.XtraTabControl
            Me.Controls.Add(MasterTab)
            'make it the same size as the holding form
            MasterTab.Top = 100
            MasterTab.Left = 0
            MasterTab.Width = frm.Width
            MasterTab.Height = frm.Height - MasterTab.Top
            MasterTab.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
            MasterTab.Anchor = AnchorStyles.Left + AnchorStyles.Top + AnchorStyles.Right + AnchorStyles.Bottom
            MasterTab.Visible = True
        End If
        'now add a tabpage and then tag it
        Dim tabpage As New DevExpress.XtraTab.XtraTabPage ' TabPage
        tabpage.Tag = frm.Name
        ' Add form to tab
        frm.FormBorderStyle = FormBorderStyle.None
        frm.ControlBox = False
        frm.Text = ""
        frm.TopLevel = False
        frm.Text = ""

        frm.WindowState = FormWindowState.Normal
        frm.Dock = DockStyle.Fill
        tabpage.Controls.Add(frm)
        frm.Dock = DockStyle.Fill
        ' Add tab to tab collection
        MasterTab.TabPages.Add(tabpage)
        MasterTab.SelectedTabPage = tabpage
        frm.Show()

        Me.ResumeLayout()
        Me.Invalidate()

    End Sub
    ''' <summary>
    ''' Selects the page whose Tag equals the given name. If several pages match, the last one wins.
    ''' Without a tab control the method does nothing.
    ''' </summary>
    Sub SetTabFocus(ByVal Name As String)
        If Not IsNothing(MasterTab) Then
            For Each Page As DevExpress.XtraTab.XtraTabPage In MasterTab.TabPages
                If Page.Tag = Name Then
                    MasterTab.SelectedTabPage = Page
                End If
            Next
        End If


    End Sub
    Private _closedTriggered As Boolean = False

    ''' <summary>
    ''' The flag lets the body run only once per form. If there is a backdrop, the saved owner is
    ''' restored before the backdrop is closed. Then the parent form returns to the front and
    ''' becomes the global last form again, and SolrifenFormClosed is raised.
    ''' </summary>
    Private Sub frmSolrifenBase_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If Not _closedTriggered Then
            _closedTriggered = True
            'for first incarnation of multiform impliementation - v1.2.100.48
            If Not IsNothing(frmbackground) Then
                Try
                    If Not frmOwner.IsDisposed And Not frmOwner Is Nothing Then
                        Me.Owner = frmOwner
                        frmOwner.BringToFront()
                    End If
                Catch
                End Try

                frmbackground.Hide()
                frmbackground.Close()
                frmbackground = Nothing
            End If
            If Not IsNothing(_parentForm) Then
                _parentForm.BringToFront()
                Extensions.Global.Settings.LastForm = _parentForm
            End If
            RaiseEvent SolrifenFormClosed()
        End If

    End Sub

    Private Sub frmSolrifenBase_SolrifenFormClosed() Handles Me.SolrifenFormClosed
    End Sub

    Private Sub frmSolrifenBase_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlRemoved

    End Sub
    Dim WithEvents menuTimer As System.Windows.Forms.Timer
    Private Sub leftPanel_MouseEnter(sender As Object, e As EventArgs) Handles leftPanel.MouseEnter
    End Sub

    ''' <summary>
    ''' Adds the branch and company suffix only when the title has no "[" yet, a user exists and the
    ''' form is not an MDI child. Setting Text inside this handler raises it again, and by then the
    ''' "[" check stops a second suffix. "Invoice -- Edit" ends up as "Invoice - Edit [BR: n CO:
    ''' n]".
    ''' </summary>
    Private Sub frmSolrifenBase_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        ' Note do not use Text's below Me.Name's - they blank the Window title
        If Me.Text.IndexOf("[") = -1 AndAlso
        Not IsNothing(dmsuser) AndAlso
        IsNothing(Me.MdiParent) Then
            Me.Text += "  [BR: " & dmsuser.BranchNo & " CO: " & dmsuser.CompanyNo & "]"
        End If
        ' Clean extra spaces and normalize dashes
        Dim Temp As String = System.Text.RegularExpressions.Regex.Replace(Me.Text, "\s+", " ").Trim()
        Me.Text = System.Text.RegularExpressions.Regex.Replace(Temp, "(\s*-+\s*)+", " - ")

        ' Sync the dialog title label if one exists
        If _isWebDialog AndAlso _dialogTitleLabel IsNot Nothing Then
            Dim titleText = Me.Text
            If titleText.IndexOf("[") > 0 Then
                titleText = titleText.Split("[")(0).Trim()
            End If
            ' Normalize dashes
            _dialogTitleLabel.Text = System.Text.RegularExpressions.Regex.Replace(titleText, "(\s*-+\s*)+", " - ").Trim()
            _dialogTitleLabel.Visible = Not String.Equals(_dialogTitleLabel.Text, Me.Name, StringComparison.OrdinalIgnoreCase)
        End If

    End Sub
    ''' <summary>
    ''' Acts as a one-shot timer: it stops and drops itself. A top-level form then opens the menu if
    ''' the cursor is within 15 px of the client area's left edge.
    ''' </summary>
    Private Sub menuTimer_Tick(sender As Object, e As EventArgs) Handles menuTimer.Tick
        menuTimer.Stop()
        menuTimer = Nothing
        If Me.TopLevel Then
            If Me.PointToClient(Cursor.Position).X < 15 Then
                DisplayMenu()
            End If
        End If
    End Sub
    Dim _screenScale As Integer
    ''' <summary>
    ''' Shown in the designer's property grid. The setter sizes the form to this percentage of the
    ''' primary working area and switches to CenterScreen. For example, 80 on a 1920x1040 area gives
    ''' 1536x832.
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.Category("Navigator"), System.ComponentModel.Description("Window Scale % of screen")>
    Public Property ScreenScale() As Integer
        Get
            Return _screenScale
        End Get
        Set(ByVal value As Integer)
            _screenScale = value
            Dim w As Integer = Screen.PrimaryScreen.WorkingArea.Width
            Dim h As Integer = Screen.PrimaryScreen.WorkingArea.Height
            Me.Width = CInt(w * _screenScale / 100)
            Me.Height = CInt(h * _screenScale / 100)
            Me.StartPosition = FormStartPosition.CenterScreen
        End Set
    End Property

    Private Sub frmSolrifenBase_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    Private Sub frmSolrifenBase_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
    End Sub

    ''' <summary>
    ''' Walks the tree depth-first with an explicit stack, yielding the root first, so recursion
    ''' depth is never a problem. Each control's children are read when it is popped, just before it
    ''' is yielded. Children pop in the reverse of their order in Controls. The sequence is lazy, so
    ''' it reads the tree as it is while being enumerated.
    ''' </summary>
    Public Shared Iterator Function GetAllChildren(ByVal root As Control) As IEnumerable(Of Control)
        Dim stack = New Stack(Of Control)()
        stack.Push(root)

        Do While stack.Any()
            Dim [next] = stack.Pop()
            For Each child As Control In [next].Controls
                stack.Push(child)
            Next

            Yield [next]
        Loop
    End Function
End Class
