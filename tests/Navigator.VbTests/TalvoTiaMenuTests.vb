' Tests the navigator main window and the pop-up menu a screen shows from its window icon. Input
' is not real: each test calls protected members through reflection instead. Each test first logs
' in a staff user through another test class's helper. Forms a test opens are disposed before it
' ends, because they stay in Application.OpenForms, which these tests query with Single. The
' logging test swaps both the NLog configuration and the application's logger factory, then
' restores both in Finally.
Imports System.Reflection
Imports System.Windows.Forms
Imports Navigator.Core.Common.Helpers
Imports Navigator.Core.Common.Logging
Imports Xunit

' TalvoTia (019): open modules from the navigator menu (here frmV2Test of 020, its
' Utilities entry), and the pop-up menu a screen shows from its window icon.
<Collection("DmsServer")>
Public Class TalvoTiaMenuTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>A mouse click on the menu entry with this caption.</summary>
    Friend Shared Sub Click(menu As DorleVo.NavigatorMainMenuControl, caption As String)
        ' Single throws unless the menu control holds exactly one TreeView.
        Dim tree = menu.Controls.OfType(Of TreeView).Single()
        ' The search is depth-first: a node's own text is matched before its children, Select is
        ' lazy so FirstOrDefault stops at the first hit, and a caption that is never found gives
        ' Nothing.
        Dim find As Func(Of TreeNodeCollection, TreeNode) =
            Function(nodes) nodes.Cast(Of TreeNode).Select(Function(n) If(n.Text = caption, n, find(n.Nodes))).FirstOrDefault(Function(n) n IsNot Nothing)
        ' OnNodeMouseClick is protected, so calling it through reflection raises NodeMouseClick as
        ' a left single click at point zero, with no real pointer event.
        GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tree, {New TreeNodeMouseClickEventArgs(find(tree.Nodes), MouseButtons.Left, 1, 0, 0)})
    End Sub

    <Fact>
    Public Sub OpensAModuleFromTheNavigatorMenuAndListsItUnderOpenForms()
        NavigatorMainWindowTests.LogInStaff7()
        Using main As New Global.Navigator.frmSolrifen
            main.Show()
            Dim menu = NavigatorMainWindowTests.MenuOf(main)
            Click(menu, "V2 Test")
            ' Single fails if the click opened no such form or more than one.
            Dim opened = Application.OpenForms.OfType(Of Global.Navigator.frmV2Test).Single()
            Try
                Assert.True(opened.Visible)
                ' GetActiveForms runs before the group is read; the group is then expected to hold
                ' only the opened module's title.
                main.GetActiveForms()
                Assert.Equal({opened.Text}, menu.Elements.First(Function(g) g.Text = "Open Forms").Elements.Select(Function(e) e.Text))
            Finally
                ' Disposing in Finally keeps this form out of OpenForms for the tests that follow.
                opened.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheScreensPopUpMenuFromItsWindowIcon()
        NavigatorMainWindowTests.LogInStaff7()
        ' A help link registered under the pop-up form's name is what makes PageURLButton expected
        ' to be visible.
        Helplinks.Links.Add(New Helplink With {.Form = "TalvoTia.frmDmsBasePopUpMenu", .PageURL = "http://127.0.0.1:1/help"})
        Using screen As New Global.Navigator.frmV2Test
            screen.Show()
            ' WM_NCRBUTTONDOWN on the window icon (HTSYSMENU).
            Dim m = Message.Create(screen.Handle, &HA1, New IntPtr(3), IntPtr.Zero)
            ' WndProc is protected; calling it through reflection hands the message to the form as
            ' if Windows had sent it.
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(screen, {m})
            Dim popUp = Application.OpenForms.OfType(Of TalvoTia.frmDmsBasePopUpMenu).Single()
            ' Finds a control by name anywhere in the pop-up's child tree; First throws if the
            ' name is absent.
            Dim field = Function(name As String) TalvoTia.frmDmsBaseWithMenu.GetAllChildren(popUp).First(Function(c) c.Name = name)
            Assert.Equal("Anna Smith", field("tbUserName").Text)
            Assert.True(field("PageURLButton").Visible)
            Assert.Equal("Contact Helpdesk", field("SimpleButton2").Text)
            ' Only visible groups of the pop-up's own menu are considered.
            Assert.Contains("Utilities", NavigatorMainWindowTests.MenuOf(popUp).Elements.Where(Function(g) g.Visible).Select(Function(g) g.Text))
            popUp.Dispose()
        End Using
        Helplinks.Links.Clear()
    End Sub

    <Fact>
    Public Sub KeepsTheScreensPopUpMenuOpenWhileThePointerMovesOntoItsControls()
        NavigatorMainWindowTests.LogInStaff7()
        Using screen As New Global.Navigator.frmV2Test
            screen.Show()
            Dim m = Message.Create(screen.Handle, &HA1, New IntPtr(3), IntPtr.Zero)
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(screen, {m})
            Dim popUp = Application.OpenForms.OfType(Of TalvoTia.frmDmsBasePopUpMenu).Single()
            Dim userName = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(popUp).First(Function(c) c.Name = "tbUserName")
            ' The form's MouseLeave comes as the pointer enters one of its controls.
            Cursor.Position = userName.PointToScreen(New Drawing.Point(userName.Width \ 2, userName.Height \ 2))
            ' The cursor now lies over the pop-up's own control, so after MouseLeave the form must
            ' still be open; IsDisposed would be True had it closed itself.
            GetType(Control).GetMethod("OnMouseLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(popUp, {EventArgs.Empty})
            Assert.False(popUp.IsDisposed)
            popUp.Dispose()
        End Using
    End Sub

    ' A diagnostic the main window writes (as its error handlers do) reaches the program's log.
    <Fact>
    Public Sub TheMainWindowsDiagnosticsReachTheLog()
        NavigatorMainWindowTests.LogInStaff7()
        ' With a layout of just the message, each entry lands in Logs as plain text for Contains,
        ' and the previous configuration is kept so it can be put back.
        Dim log As New NLog.Targets.MemoryTarget With {.Layout = "${message}"}, config As New NLog.Config.LoggingConfiguration, previous = NLog.LogManager.Configuration
        config.AddRuleForAllLevels(log)
        NLog.LogManager.Configuration = config
        ' Saved so that Finally can restore the factory that CreateLoggerFactory replaces.
        Dim factory = ApplicationLogging.LoggerFactory
        ApplicationLogging.CreateLoggerFactory() ' as Sub Main creates it
        Try
            Using main As New Global.Navigator.frmSolrifen
                main.WriteDiagnostics("Menu failed")
            End Using
        Finally
            ApplicationLogging.LoggerFactory = factory
            NLog.LogManager.Configuration = previous
        End Try
        ' The MemoryTarget keeps its Logs after the old configuration is restored, so the check
        ' can follow Finally.
        Assert.Contains("Menu failed", log.Logs)
    End Sub
End Class
