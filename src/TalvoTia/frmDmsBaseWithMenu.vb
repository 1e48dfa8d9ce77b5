' Provides a base form for the application's windows. On load it logs the user in through a shared
' User object, builds a navigation menu into a scrollable panel, fills the status bar with user,
' branch, company and version details, and shows help-link buttons for the form's type. The shared
' dmsuser and AppLog are common to every instance. Each instance owns its own clsDmsData, which it
' hands to every child control implementing IDmsControl and disposes with the form. Once login has
' succeeded, each activation refreshes branch, open-form list and message count and brings back
' the form recorded in Settings; FormLoaded is raised only on the first activation. Printing
' copies the client area or whole window into a bitmap with GDI BitBlt, then prints or previews
' it.
Imports System.IO
Imports System.ComponentModel
Imports System.Text
Imports System.IO.Directory
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports DorleVo
Imports PrideRel
Imports DmsObjects
Imports System.Threading
Imports DevExpress.UserSkins
Imports System.Reflection
Imports DevExpress.Skins
Imports Extensions
Imports System.Diagnostics
Imports Navigator.Core.Common
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.Utils
Imports Navigator.Core.Common.Logging
Imports Navigator.Core.Common.Session_Management
Imports Navigator.Core.Common.Helpers
Imports Navigator.Core.Common.Session_Management.Settings

Public Class frmDmsBaseWithMenu

    Public Shared clientVer As Version

    ''' <summary>
    ''' When False, PopulateControl configures a control lazily on first request; PopulateControl
    ''' forces this True while it calls Config and then restores the previous value.
    ''' </summary>
    Public isPopulateTabs As Boolean = True

    Public dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Shared by all instances, so a login made by one form is reused by later ones; Load creates a
    ''' new User only when User.Initialised is false or this field is Nothing.
    ''' </summary>
    Protected Shared WithEvents dmsuser As DmsObjects.User
    ''' <summary>
    ''' Shared log used by LogMemberEvents and LogException; both return without writing when it is
    ''' Nothing or not active.
    ''' </summary>
    Protected Shared AppLog As New DmsApplicationLogging

    Protected tab As DorleVo.NavTabControl
    Protected XtraTabPage As DevExpress.XtraTab.XtraTabPage
    Protected panel As Panel
    Protected toolbar As ToolBar
    Protected scrollbar As ScrollBar
    Public Shared OnTablet As Boolean
    ''' <summary>
    ''' Set only after dmsuser.Login succeeds in Load; Activated checks it so activations before
    ''' login do not touch the user's data.
    ''' </summary>
    Private LoggedIn As Boolean = False

    Public is64BitOS As Boolean = False

    ''' <summary>
    ''' Becomes True on the first Activated event; PrintForm waits for it, and Activated uses it to
    ''' raise FormLoaded only once.
    ''' </summary>
    Public isActivated As Boolean = False

    Private _quickLinksSet As Boolean = False
    Private _showMenu As Boolean = False

    ''' <summary>
    ''' Passed to the User constructor when Load has to create the shared user.
    ''' </summary>
    Public ServerForm As Boolean = False


    Public Event FieldUpdated(FieldName As String, From As String, [To] As String)
    Protected Event NewMessageCreated()

    Private _messageList As New System.Windows.Forms.Message

    Private _HighlightStatusBar As Boolean
    Private _openFormsSet As Boolean = False
    Private _taskCount As Integer

    Private formImage As Bitmap
    Private WithEvents printdocument1 As System.Drawing.Printing.PrintDocument
    Private WithEvents previewdocument1 As PrintPreviewControl
    Protected NavigatorMenu As DorleVo.NavigatorMainMenuControl
    Public Event FormLoaded()
    Public Event MadeContained()

    Private ReadOnly _productVersion As String
    ''' <summary>
    ''' Stays Nothing when ApplicationLogging.LoggerFactory is not set at construction;
    ''' WriteDiagnostics then discards every message.
    ''' </summary>
    Private ReadOnly _logger As IApplicationLogger

    ''' <summary>
    ''' Callback stored by the public AskForNewVersionRestart and invoked when the restart link
    ''' label is clicked.
    ''' </summary>
    Private _RestartForUpdate As Action

    ''' <summary>
    ''' GDI raster-operation code that copies source pixels unchanged to the destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Declare Function GetWindowDC Lib "user32.dll" (ByVal hWnd As IntPtr) As IntPtr
    Private Declare Function ReleaseDC Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Hide()
        ' The designer also constructs the form, so tooltips, data object, logger and the
        ' cross-thread setting are created only at runtime; skin registration below runs in both
        ' modes.
        If LicenseManager.UsageMode = LicenseUsageMode.Runtime Then
            InitializeTooltip()
            InitializeSessionTooltip()
            dms = New DorleVo.clsDmsData()
            If ApplicationLogging.LoggerFactory IsNot Nothing Then _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of frmDmsBaseWithMenu)())
            ' With cross-thread checks off, code on other threads can touch this form's controls
            ' without WinForms raising InvalidOperationException.
            CheckForIllegalCrossThreadCalls = False
        End If

        BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.UseDefaultLookAndFeel = True
        Dim assembly As Assembly = GetType(NavigatorStandardv1).Assembly

        ' Register the main assembly for form skinning
        SkinManager.Default.RegisterAssembly(assembly)

        ' Enable form skinning
        SkinManager.EnableFormSkins()

        ' Enable MDI form skinning and ribbon painting
        SkinManager.EnableMdiFormSkins()

    End Sub
    ''' <summary>
    ''' Builds a placeholder with empty session fields; the real text is rebuilt each time by
    ''' ToolTipBeforeShow, hooked to the BaseClassToolTip controller.
    ''' </summary>
    Private Sub InitializeSessionTooltip()
        Dim sesstion As New StringBuilder
        sesstion.AppendLine("SessionState: Disconnected")
        sesstion.AppendLine("SessionId: ")
        sesstion.AppendLine("LoggedOnAt:")
        sesstion.AppendLine("Transport: ")

        ' Add a session tooltip to the user name
        Dim super As New SuperToolTip
        Dim superArgs As New SuperToolTipSetupArgs
        superArgs.Title.Text = "Session Info"
        superArgs.Contents.Text = sesstion.ToString
        super.Setup(superArgs)

        tbUserName.SuperTip = super

        tbUserName.ToolTipController = BaseClassToolTip

        ' Because the handler is attached to the controller, it runs before every tooltip that
        ' controller shows and replaces its content with session details.
        AddHandler tbUserName.ToolTipController.BeforeShow, AddressOf ToolTipBeforeShow
    End Sub
    ''' <summary>
    ''' Reads the current session from NavigatorSessionManager each time a tooltip is about to
    ''' appear, so state, id and transport are current; "Last Activity" is simply the time the
    ''' tooltip is shown.
    ''' </summary>
    Private Sub ToolTipBeforeShow(sender As Object, e As ToolTipControllerShowEventArgs)

        Dim super As New SuperToolTip
        Dim superArgs As New SuperToolTipSetupArgs
        Dim tooltip As New StringBuilder

        Dim session As NavigatorSession = NavigatorSessionManager.GetCurrentSession
        tooltip.AppendLine($"SessionState: {session.State}")
        tooltip.AppendLine($"SessionId: {session.SessionId}")
        tooltip.AppendLine($"LoggedOnAt: {session.LoggedOnAt}")
        tooltip.AppendLine($"UsingTransportFactory: {session.Settings.Transport.UsesTransportFactory}")


        ' Factory-based sessions report their configured transport type; others report Webservice
        ' when IsSecure is set and Sockets otherwise.
        If session.Settings.Transport.UsesTransportFactory Then
            tooltip.AppendLine($"Transport: {session.Settings.Transport.Type}")
        Else
            tooltip.AppendLine($"LegacyTransport: {If(session.Settings.IsSecure, "Webservice", "Sockets")}")
        End If

        tooltip.AppendLine($"Last Activity: {Now()}")


        superArgs.Title.Text = "Session Info"
        superArgs.Contents.Text = tooltip.ToString
        superArgs.ShowFooterSeparator = True
        super.Setup(superArgs)

        e.SuperTip = super

    End Sub

    Private Sub InitializeTooltip()
        ' Add a tooltip to the client version number
        Dim super As New SuperToolTip
        Dim superArgs As New SuperToolTipSetupArgs
        superArgs.Title.Text = "Product Version"
        superArgs.Contents.Text = GetAssemblyProductVersion()
        super.Setup(superArgs)
        tbVersionNo.SuperTip = super

    End Sub
    ''' <summary>
    ''' Takes ProductVersion from the file version resource of the executing assembly; the
    ''' constructor shows it as the version-number tooltip.
    ''' </summary>
    Private Function GetAssemblyProductVersion() As String
        Dim assem_fvi As FileVersionInfo = FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location)
        Return assem_fvi.ProductVersion
    End Function

    Private Sub HandleFormLoaded()
        SetDmsDataControl()
    End Sub

    Public Property NavigatorClosing As Boolean = False

    Public Property NoClosure As Boolean
        Get
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Property ShowMenu As Boolean
        Get
        End Get
        Set(value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Get reads the Comment control's text; Set swallows any exception thrown while assigning it.
    ''' </summary>
    Protected Property StatusBarText As String
        Get
            StatusBarText = Comment.Text
        End Get
        Set(ByVal Value As String)
            Try
                Comment.Text = Value
            Catch
            End Try

        End Set
    End Property
    ''' <summary>
    ''' When no user exists yet, the null-conditional yields Nothing instead of throwing.
    ''' </summary>
    Private Sub GetMessages()
        MessageButton.Text = dmsuser?.MessageCount
    End Sub
    ''' <summary>
    ''' Called from Activated after login, so branch, company, open-forms list and message count are
    ''' refreshed on every activation.
    ''' </summary>
    Private Sub PopulateCommon()
        SetBranchNo()
        GetActiveForms()
        GetMessages()
    End Sub

    ''' <summary>
    ''' Hides the form and asks through frmNavigatorClose; Cancel shows the form again and clears
    ''' NavigatorClosing. Otherwise it logs the shared user out with the dialog's ClockOut choice
    ''' and ends the process with Kill, so other forms' closing handlers do not run.
    ''' </summary>
    Public Sub Logout(Optional ByVal forced As Boolean = False)

        NavigatorClosing = True
        Me.Hide()
        Dim frmExit As New frmNavigatorClose()
        If frmExit.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
            NavigatorClosing = False
            frmExit.Dispose()
            Return

        End If

        Me.Hide()
        If forced Then
            dmsuser.Logout(frmExit.ClockOut, forced)
        Else
            dmsuser.Logout(frmExit.ClockOut, False)
        End If

        Process.GetCurrentProcess.Kill()
        Application.Exit()

    End Sub

    ''' <summary>
    ''' The parameterless overload first turns the form into a borderless, fill-docked child;
    ''' TopLevel must be False before the form is added, or WinForms rejects adding a top-level
    ''' control.
    ''' </summary>
    Public Sub MakeContained(ByRef myControl As System.Windows.Forms.Control)
        Me.MakeContained()
        myControl.Controls.Add(Me)
        Me.Show()

    End Sub
    Public Sub SetDxSkin()
        PopulateStatusBar()
    End Sub
    ''' <summary>
    ''' Clears caption and control box, hides the status bar, docks to Fill and raises
    ''' MadeContained. It returns Me even after an error so callers can chain, and the error is
    ''' passed to WriteDiagnostics.
    ''' </summary>
    Public Function MakeContained() As frmDmsBaseWithMenu
        Try
            Me.TopLevel = False
            Me.Text = ""
            Me.ControlBox = False
            StatusBar1.Visible = False
            Me.Dock = System.Windows.Forms.DockStyle.Fill
            ' The border change has its own Try so that a failure here does not skip raising
            ' MadeContained.
            Try
                Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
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
    ''' Writes a bracketed block; e.g. ("frmX", "Save", {"a", "b"}) writes a horizontal line, "....
    ''' Begin frmX.Save()", "a", "b", ".... End frmX.Save()". Errors are passed to WriteDiagnostics.
    ''' </summary>
    Public Sub LogMemberEvents(ByVal ClassName As String, ByVal MemberName As String, ByVal Events As String())
        Dim S As String

        Try
            If IsNothing(AppLog) Then
                Exit Sub
            ElseIf AppLog.active = False Then
                Exit Sub
            Else
                With AppLog
                    .WriteLogHorizontalLine()
                    S = ".... Begin " & ClassName & "." & MemberName & "()"
                    .WriteLogEntry(S)
                    For Each S In Events
                        .WriteLogEntry(S)
                    Next
                    S = ".... End " & ClassName & "." & MemberName & "()"
                    .WriteLogEntry(S)
                End With
            End If
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogMemberEvents - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes each part to both AppLog and WriteDiagnostics: inner exception target site, each
    ''' stack-trace line, the user/version/module/source fields, and the message. Without an
    ''' InnerException the first access throws, the catch reports it, and the block stays
    ''' incomplete.
    ''' </summary>
    Public Sub LogException(ByVal navEx As DmsNavigatorException)
        Dim s As String

        Try
            If IsNothing(AppLog) Then
                Exit Sub
            ElseIf AppLog.active = False Then
                Exit Sub
            End If

            With AppLog
                .WriteLogHorizontalLine()
                .WriteLogEntry("Start of Navigator Exception")
                WriteDiagnostics("Start of Navigator Exception")
                .WriteLogEntry(".... In " & navEx.InnerException.TargetSite.ToString)
                WriteDiagnostics(".... In " & navEx.InnerException.TargetSite.ToString)
                Dim SArray() As String = navEx.InnerException.StackTrace.Split(Environment.NewLine)
                For i As Integer = 0 To SArray.Length - 1
                    .WriteLogEntry("........ " & SArray(i))
                    WriteDiagnostics("........ " & SArray(i))
                Next
                s = "User=" & navEx.navigatorUser & " Version=" & navEx.navigatorVersion & " Module=" & navEx.navigatorModule & " Source=" & navEx.navigatorSource
                .WriteLogEntry(".... " & s)
                WriteDiagnostics(".... " & s)
                .WriteLogEntry(".... Message: " & navEx.Message)
                WriteDiagnostics(".... Message: " & navEx.Message)
                .WriteLogEntry("End of Navigator Exception")
                WriteDiagnostics("End of Navigator Exception")
            End With
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("frmDmsBase_LogException - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Every message is logged at Warning level. Logger failures are swallowed, so catch blocks can
    ''' call this without throwing again.
    ''' </summary>
    Public Sub WriteDiagnostics(ByVal Text As String, Optional ByVal NavEx As DmsNavigatorException = Nothing)

        Try
            If IsNothing(_logger) Then Exit Sub

            _logger.LogEntry(Text, ApplicationLogLevel.Warning)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each entry starts with CRLF, so it begins on a new line in the form "&lt;short date&gt; -
    ''' &lt;long time&gt; : &lt;message&gt;".
    ''' </summary>
    Private Sub Log(ByVal Msg As String, ByVal w As TextWriter)
        w.Write(vbCrLf + Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Msg)
    End Sub


    ''' <summary>
    ''' Acts only while isPopulateTabs is False: the Tag value "Populated" ensures a control is
    ''' configured once, then the data object refreshes its controls. When isPopulateTabs is True
    ''' nothing happens.
    ''' </summary>
    Public Sub PopulateControl(ByVal c As System.Windows.Forms.Control)
        Dim popv As Boolean
        If isPopulateTabs = False Then

            If c.Tag = "Populated" Then Exit Sub
            c.Tag = "Populated"
            popv = isPopulateTabs
            isPopulateTabs = True
            Me.Config(c, False)
            isPopulateTabs = popv
            dms.RefreshControls()
        End If

    End Sub

    ''' <summary>
    ''' Acts only on forms. A top-level, sizable form uses the side panel's width as an offset;
    ''' otherwise the panel is hidden and the offset stays 0. Each direct child is then shifted
    ''' unless NoOffset is set.
    ''' </summary>
    Public Sub Config(ByVal c As System.Windows.Forms.Control, Optional ByVal NoOffset As Boolean = False)

        Dim s As System.Object, f As System.Windows.Forms.AnchorStyles
        Dim offset As Int16 = 0

        If TypeOf c Is Form Then
            If (Not Me.TopLevel) Or (Me.FormBorderStyle <> System.Windows.Forms.FormBorderStyle.Sizable) Then
                PanelControl1.Visible = False
            Else
                offset = PanelControl1.Width
            End If
            For Each s In c.Controls
                f = s.Anchor
                ' With offset 200: Left+Right anchored, Left 10, Width 500 becomes Left 210, Width
                ' 300; Right-only at Left 400 ends at 400 (-200 then +200); any other anchor moves
                ' right by 200.
                If (Not NoOffset AndAlso offset > 0) Then
                    If f.HasFlag(AnchorStyles.Right) And f.HasFlag(AnchorStyles.Left) Then
                        s.Width -= offset
                    ElseIf f.HasFlag(AnchorStyles.Right) Then
                        s.Left -= offset
                    End If
                    s.Left += offset
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the menu's active-form list from Application.OpenForms and hooks AFormSelected to
    ''' each element returned. Exceptions are ignored; for example, while NavigatorMenu is Nothing
    ''' the first AddActiveForm throws and the list stays empty.
    ''' </summary>
    Public Sub GetActiveForms()
        'populate active task view
        If Not IsNothing(NavigatorMenu) Then

            NavigatorMenu.ClearActiveForms()
        End If

        Try
            For Each frm As System.Windows.Forms.Form In Application.OpenForms
                If Not frm.Visible Or frm.Name = "frmDms" Or frm.Name = "WaitForm1" Or frm Is Me Then
                    Continue For
                End If
                ' Only forms without a parent control are listed, so forms embedded through
                ' MakeContained are left out.
                If IsNothing(frm.Parent) Then
                    Dim ele As AccordionControlElement = NavigatorMenu.AddActiveForm(frm.Text, True, frm)
                    If Not IsNothing(ele) Then
                        AddHandler ele.Click, AddressOf AFormSelected
                    End If
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' The clicked element's Tag must hold a Form, or the cast throws; a minimized form is restored
    ''' through the Extensions helper before being brought forward.
    ''' </summary>
    Private Sub AFormSelected(ByVal sender As Object, e As EventArgs)
        'select the form represented by the element clicked on 
        Dim frm As Form = CType(CType(sender, AccordionControlElement).Tag, Form)

        ' Need to un-minimize frame if it is minimized
        If frm.WindowState = FormWindowState.Minimized Then
            Global.Extensions.Extensions.Restore(frm)
        End If

        frm.BringToFront()
        frm = Nothing

    End Sub

    ''' <summary>
    ''' Runs on Deactivate and records this form in Settings.LastForm, which Activated and Shown use
    ''' to bring the last working form back.
    ''' </summary>
    Private Sub StoreLastActiveForm()

        ' Don't change Settings.LastForm if we just activated frmDms.
        If Me.Name = "frmDms" Then
            ' Skipping frmDms keeps activation of that form from replacing the recorded working
            ' form.
            Return
        End If

        ' Actually I want to overwrite any active form handle so it is always the last form that was active. 
        Settings.LastForm = Me

    End Sub

    ''' <summary>
    ''' Shows the staff name in proper case, e.g. "SERVICE DESK" becomes "Service Desk". Any error,
    ''' such as no user existing yet, is swallowed and leaves later fields unset.
    ''' </summary>
    Public Sub PopulateStatusBar()
        Try
            tbUserName.Text = StrConv(dmsuser.StaffName, VbStrConv.ProperCase)
            SetBranchNo()
            tbVersionNo.Text = "Ver " & clientVersion

        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetBranchNo()
        ' Null-conditionals let this run before a user exists, giving "Branch " and "Company ".
        tbBranchNo.Text = $"Branch {dmsuser?.BranchNo.ToString()}"
        tbCompanyNo.Text = $"Company {dmsuser?.CompanyNo}"

        ' Any mismatch, including when no user or user skin exists, sets the global skin to Office
        ' 2010 Blue.
        If (DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName <> dmsuser?.Skin) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName = "Office 2010 Blue"
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Opens a fixed help desk page in the data object's web browser.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        dms.DisplayWebBrowser("https://www.helpdesk.example/helpdesk")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles MessageButton.Click

        ' DMSDiary.Message is loaded by assembly and type name through Functions.LoadMeByName, and
        ' ViewMessages is called on the result.
        Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).ViewMessages()

    End Sub

#Region "Printing"

    ' Printing functionality.
    Public Sub NewPrintForm(ByVal Landscape As Boolean, ByVal PreviewOnly As Boolean)

        ' The wait indicator stays up while printing; Finally clears it even when PrintForm
        ' creation or Print throws. Landscape forces landscape orientation, otherwise it is
        ' automatic.
        dms.PleaseWait("Generating Print")

        Try

            Dim w As New TalvoTia.PrintForm(Me)

            If Landscape Then
                w.Orientation = TalvoTia.PrintForm.OrientationENum.Lanscape
            Else
                w.Orientation = TalvoTia.PrintForm.OrientationENum.Automatic
            End If

            w.PreviewOnly = PreviewOnly
            w.Print()

        Catch ex As Exception
            WriteDiagnostics("Error in TalvoTia.frmDmsBase.NewPrintForm(): " & ex.Message)
        Finally

            dms.PleaseWaitClear()

        End Try

    End Sub

    ''' <summary>
    ''' Blocks by pumping messages in 100 ms steps until isActivated is set, which happens only in
    ''' Activated, so a call before first activation waits for it.
    ''' </summary>
    Public Sub PrintForm(Optional fullWindow As Boolean = False, Optional PreviewOnly As Boolean = False)
        Try

            If Not isActivated Then
                Do
                    Thread.Sleep(100)
                    Application.DoEvents()
                Loop Until isActivated
            End If

            printdocument1 = New PrintDocument()

            Dim g As Graphics = Me.CreateGraphics()

            If formImage IsNot Nothing Then formImage.Dispose()
            ' The bitmap covers the whole window when fullWindow is set, otherwise the client area
            ' only.
            If fullWindow Then
                formImage = New Bitmap(Me.Width, Me.Height, g)
            Else
                formImage = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height, g)
            End If

            Dim mg As Graphics = Graphics.FromImage(formImage)
            ' Device contexts lock their Graphics objects until released, which the Finally below
            ' does before disposing them.
            Dim dc1 As IntPtr = g.GetHdc()
            Dim dc2 As IntPtr = mg.GetHdc()

            Try
                If fullWindow Then
                    ' E.g. an 800x600 window with a 784x561 client gives border widths 16 and 39,
                    ' so the copy spans exactly 800x600.
                    Dim horizontalBorderWidth As Integer = Me.Width - Me.ClientRectangle.Width
                    Dim verticalBorderWidth As Integer = Me.Height - Me.ClientRectangle.Height
                    ' The whole window, title bar and borders included, is copied from the window's
                    ' own device context starting at its top-left corner.
                    Dim wdc As IntPtr = GetWindowDC(Me.Handle)
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width + horizontalBorderWidth, Me.ClientRectangle.Height + verticalBorderWidth, wdc, 0, 0, SRCCOPY)
                    ReleaseDC(Me.Handle, wdc)
                Else
                    ' The client copy reads from the form's own Graphics at ClientRectangle's
                    ' origin.
                    BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, Me.ClientRectangle.X, Me.ClientRectangle.Y, SRCCOPY)

                End If
            Finally
                g.ReleaseHdc(dc1)
                g.Dispose()
                mg.ReleaseHdc(dc2)
                mg.Dispose()
            End Try
            ' A new PrintDocument uses the default printer; PreviewOnly shows a PrintPreviewDialog
            ' instead, disposed by Using.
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

    ''' <summary>
    ''' HasMorePages stays False, so one page prints, with the captured bitmap drawn unscaled at
    ''' (100, 200).
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printdocument1.PrintPage
        e.Graphics.DrawImage(formImage, 100, 200)
    End Sub
#End Region

    ''' <summary>
    ''' Order matters: data object handed to controls, layout, UI enhancements, then login, and only
    ''' after a successful login are menu, status bar, messages, open forms and help buttons filled.
    ''' </summary>
    Private Sub frmDmsBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If DesignMode Then
            ' At design time the side panel is hidden and login is skipped.
            PanelControl1.Visible = False
            Exit Sub
        End If

        Me.ShowProgressPanel()

        SetDmsDataControl()
        Me.Config(Me, False)

        DmsUserInterfaceEnhancements1.Start(Me)

        'Login, build menu and initialise session if not already
        If Not DmsObjects.User.Initialised Or IsNothing(dmsuser) Then
            dmsuser = New DmsObjects.User(ServerForm)
        End If

        Me.Hide()

        If Not dmsuser.Login() Then
            'In case something has not closed properly and left the process running.
            Dim current As Process = Process.GetCurrentProcess()
            ' Every process sharing this process name is killed before this one ends.
            For Each PROC As Process In Process.GetProcessesByName(current.ProcessName)
                If PROC.Id <> current.Id Then PROC.Kill()
            Next
            current.Kill()
            Application.Exit()

        Else
            LoggedIn = True
            Me.Show()
        End If

        ' Add all the menus
        Dim menu As MainMenuBuilder = New MainMenuBuilder(dmsuser)

        NavigatorMenu = (menu?.Build())

        ' The built menu fills the scrollable panel; status bar and open-form list below depend on
        ' NavigatorMenu and dmsuser now existing.
        XtraScrollableControl1.Controls.Add(NavigatorMenu)
        NavigatorMenu.Dock = DockStyle.Fill

        PopulateStatusBar()
        ' get messages etc...
        GetMessages()
        GetActiveForms()
        dms.RefreshControls()
        Me.CloseProgressPanel()
        Me.BringToFront()

        ' Both help buttons start hidden; CheckForHelplinkURLs shows them when a link exists for
        ' this form type.
        VideoURLButton.Visible = False
        PageURLButton.Visible = False
        CheckForHelplinkURLs()
    End Sub

    ''' <summary>
    ''' Walks the whole tree from the form through GetAllChildren and gives every IDmsControl this
    ''' instance's clsDmsData.
    ''' </summary>
    Private Sub SetDmsDataControl()
        For Each ctrl In GetAllChildren(Me).OfType(Of IDmsControl)()
            ctrl.DmsDataControl = dms
        Next
    End Sub

    Private Sub frmDmsBase_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim form As Form
        If LoggedIn Then
            PopulateCommon()
        End If
        If Not Settings.LastForm Is Nothing Then

            Dim prevForm As Form = Settings.PrevForm
            Dim lastForm As Form = Settings.LastForm
            Try
                ' PrevForm takes precedence and is just restored. Otherwise LastForm's parent
                ' form, or LastForm itself when it has none, is maximized if sizable and restored
                ' otherwise. Any exception, such as a disposed form, is ignored.
                If Not prevForm Is Nothing Then   ' Just restore (unminimise) if minimised.
                    form = prevForm
                    Global.Extensions.Extensions.Restore(form)
                    form.BringToFront()
                Else
                    form = lastForm.ParentForm
                    If Not form Is Nothing Then

                        ' Need to un-minimize maximize frame if it is minimized
                        If form.FormBorderStyle = FormBorderStyle.Sizable Then
                            form.WindowState = FormWindowState.Maximized
                        Else
                            Global.Extensions.Extensions.Restore(form)
                        End If

                        form.BringToFront()
                    Else    ' Need to un-minimize form if it is minimized
                        If lastForm.FormBorderStyle = FormBorderStyle.Sizable Then
                            lastForm.WindowState = FormWindowState.Maximized
                        Else
                            Global.Extensions.Extensions.Restore(lastForm)
                        End If
                        lastForm.BringToFront()
                    End If

                End If
            Catch ex As Exception
                ' No more code is needed here.
            End Try

        End If

        ' The first activation sets isActivated, which releases any waiting PrintForm, raises
        ' FormLoaded, then calls ValidateUpdateInfo.
        If Not isActivated Then
            isActivated = True
            RaiseEvent FormLoaded()
            ValidateUpdateInfo()
        End If

    End Sub


    Private Sub frmDmsBase_ControlAdded(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded
        ' UI enhancements are started again each time a control is added directly to this form,
        ' not only in Load.
        DmsUserInterfaceEnhancements1.Start(Me)
    End Sub

    Private Sub frmDmsBase_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Every form except these two names drops its imgIcons reference when closing.
        If Not Me.Name = "ViewVehicleStatus" And
           Not Me.Name = "frmCustomerVehicle" Then

            Try
                imgIcons = Nothing

            Catch
            End Try

        End If

    End Sub

    Private Sub frmDmsBase_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        StoreLastActiveForm()
    End Sub

    Private Sub frmDmsBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Finally clears dms even when Dispose throws, and also after Exit Sub, since Finally
        ' still runs.
        Try
            If Not IsNothing(dms) Then
                dms.Dispose()
            End If
            Exit Sub
        Catch
        Finally
            dms = Nothing
        End Try

    End Sub

#Region "LogOut"
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Logout()
    End Sub

    ''' <summary>
    ''' Stores the restart callback and shows the enabled link label; the overload handling
    ''' LinkClicked runs it.
    ''' </summary>
    Public Sub AskForNewVersionRestart(restart As Action)
        _RestartForUpdate = restart

        LinkLabelUpdateRestart.Text = "New version Installed, need to restart!"

        LinkLabelUpdateRestart.Enabled = True

        LinkLabelUpdateRestart.Visible = True
    End Sub

    Private Sub AskForNewVersionRestart(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdateRestart.LinkClicked

        If _RestartForUpdate IsNot Nothing Then
            _RestartForUpdate.Invoke()
        End If
    End Sub

    Private Sub ValidateUpdateInfo()
    End Sub

#End Region

#Region "Helplinks"

    Sub CheckForHelplinkURLs()
        ' Staff number "1" additionally gets the button for adding help links to any form.
        If dmsuser.StaffNo = "1" Then
            'Enable adding helplinks for all forms
            AddFormHelplinksButton.Visible = True
        End If

        Dim form As String = Me.GetType.FullName

        ' The first link whose Form equals this form's full type name decides: the video button
        ' shows when its VideoURL is non-empty, the page button when its PageURL is non-empty, and
        ' later matches are ignored.
        For Each link As Helplink In Helplinks.Links

            If link.Form = form Then

                If Not String.IsNullOrEmpty(link.VideoURL) Then
                    VideoURLButton.Visible = True
                End If

                If String.IsNullOrEmpty(link.PageURL) Then
                    Exit For
                End If

                PageURLButton.Visible = True
                Exit For
            End If
        Next


    End Sub

    ''' <summary>
    ''' The link is looked up again by full type name at click time.
    ''' </summary>
    Private Sub VideoURLButton_Click(sender As Object, e As EventArgs) Handles VideoURLButton.Click
        Dim formName As String = Me.GetType.FullName
        DisplayVideoHelplink(formName)
    End Sub

    Private Sub PageURLButton_Click(sender As Object, e As EventArgs) Handles PageURLButton.Click
        Dim formName As String = Me.GetType.FullName
        DisplayWebHelplink(formName)
    End Sub

    ''' <summary>
    ''' Opens the first matching link's VideoURL; with no match nothing is shown.
    ''' </summary>
    Private Sub DisplayVideoHelplink(formName As Object)
        For Each link As Helplink In Helplinks.Links
            If link.Form = formName Then
                dms.DisplayWebBrowser(link.VideoURL)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the first matching link's PageURL; with no match nothing is shown.
    ''' </summary>
    Private Sub DisplayWebHelplink(formName As Object)
        For Each link As Helplink In Helplinks.Links
            If link.Form = formName Then
                dms.DisplayWebBrowser(link.PageURL)
                Exit For

            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens frmAddHelplinks for this form's full type name and reports through a message box
    ''' whether it closed with OK.
    ''' </summary>
    Private Sub AddFormHelplinksButton_Click(sender As Object, e As EventArgs) Handles AddFormHelplinksButton.Click
        Using form As New frmAddHelplinks
            form.FormName = Me.GetType.FullName

            form.ShowDialog()

            If form.DialogResult = DialogResult.OK Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Form Helplinks Saved!", "Success", MessageBoxButtons.OK)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Form Helplinks Not Saved!", "Error", MessageBoxButtons.OK)
            End If
        End Using
    End Sub
#End Region

    Private Sub frmDmsBaseWithMenu_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'bring last form to front
        If Not Settings.LastForm Is Nothing Then
            Settings.LastForm.BringToFront()
            Settings.LastForm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Depth-first walk with an explicit stack that yields each control before its children;
    ''' children are popped in reverse order, so a form with children A then B yields form, B, B's
    ''' descendants, then A. The tree is read lazily as the result is consumed.
    ''' </summary>
    Public Shared Iterator Function GetAllChildren(root As Control) As IEnumerable(Of Control)
        Dim stack As New Stack(Of Control)()
        stack.Push(root)
        While stack.Any()
            Dim [next] = stack.Pop()
            For Each child As Control In [next].Controls
                stack.Push(child)
            Next

            Yield [next]
        End While
    End Function


End Class
