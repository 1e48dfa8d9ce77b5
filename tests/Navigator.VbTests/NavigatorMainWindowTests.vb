' Checks the main window as it opens after a granted login. The LogInStaff7 helper, which other
' test classes also call, writes a STAFF item to the fixture server and fills the global user
' fields. Each test then shows frmSolrifen and inspects its menu, status bar or phone connection.
' The phone tests write PhoneSettings.json to the CTI folder before the window opens, because Show
' connects the saved line, and delete the file in Finally. The last test calls the program's
' private start-up clearing step by reflection.
Imports System.Windows.Forms
Imports DorleVo
Imports Xunit

' Navigator (020): behind the licence check (the session and user as a granted
' login leaves them), the main window opens with the menu of the user and fills its status bar.
<Collection("DmsServer")>
Public Class NavigatorMainWindowTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>What User.Login leaves for staff 7: the STAFF item on the server and the user's session fields.</summary>
    Public Shared Sub LogInStaff7()
        Dim dms As New clsDmsData
        dms.createrecord("Staff", "STAFF", "7", clsDmsData.ReadAction.ReadRecord)
        ' The upper-case name in field 1 appears title-cased in tbUserName, as the first test
        ' asserts.
        dms.data("Staff", 1) = "ANNA SMITH"
        dms.data("Staff", 20) = "MGR"
        dms.WriteRecord("Staff")
        With Extensions.Global.DmsUser
            .StaffName = "ANNA SMITH"
            ' StaffRecord is copied from the record just written, so the session and the server
            ' item match.
            .StaffRecord = dms.record("Staff").StringVal
            .PrivilegeRecord = "Managerþ"
        End With
        ' A fresh InnerSettings drops whatever an earlier test left in the global settings.
        Extensions.Global.Settings = New Extensions.InnerSettings
    End Sub

    Public Shared Function MenuOf(form As Form) As NavigatorMainMenuControl
        ' Single requires exactly one menu control anywhere in the form's nested control tree.
        Return TalvoTia.frmDmsBaseWithMenu.GetAllChildren(form).OfType(Of NavigatorMainMenuControl).Single()
    End Function

    <Fact>
    Public Sub OpensTheMainWindowWithTheUsersMenu()
        LogInStaff7()
        Using main As New Global.Navigator.frmSolrifen
            main.Show()
            Assert.True(main.Visible)
            Assert.Equal("frmDms", main.Name)
            Dim menu = MenuOf(main)
            ' The 11 root groups; a group without items stays hidden, Open Forms is shown.
            Assert.Equal(11, menu.Elements.Count)
            ' Each group's visibility must equal this rule: the group is Open Forms, or it has at
            ' least one item.
            Assert.All(menu.Elements, Sub(g) Assert.Equal(g.Text = "Open Forms" OrElse g.Elements.Any(), g.Visible))
            Assert.Contains("V2 Test", menu.Elements.First(Function(g) g.Text = "Utilities").Elements.Select(Function(i) i.Text))
            Dim field = Function(name As String) TalvoTia.frmDmsBaseWithMenu.GetAllChildren(main).First(Function(c) c.Name = name).Text
            Assert.Equal("Anna Smith", field("tbUserName"))
            Assert.Equal("Branch 1", field("tbBranchNo"))
        End Using
    End Sub

    <Fact>
    Public Sub ConnectsThePhoneLineWithItsSavedSettingsOnceLoggedIn()
        LogInStaff7()
        Dim cti = Navigator.NavigatorPhone.Core.PhoneEnvironment.SpecialFolder.CtiDirectory
        IO.Directory.CreateDirectory(cti)
        ' The provider assembly and line named here are what showing the window connects with.
        IO.File.WriteAllText(cti & "\PhoneSettings.json", "{""AssemblyFullName"":""PhoneProvider.dll"",""TapiLine"":""201""}")
        Try
            Using main As New Global.Navigator.frmSolrifen
                main.Show()
                Dim provider = Assert.IsType(Of PhoneProvider.StandInPhoneProvider)(Navigator.Plugins.NavigatorPhone.PhoneCallService.Provider)
                Assert.Equal((True, "201"), (provider.Connected, provider.TapiLine))
                ' Disconnects so the shared provider doesn't stay connected into later tests.
                provider.Disconnect()
            End Using
        Finally
            IO.File.Delete(cti & "\PhoneSettings.json")
        End Try
    End Sub

    <Fact>
    Public Sub OpensAndSaysWhyWhenTheSavedPhoneLineCannotBeConnected()
        LogInStaff7()
        Dim cti = Navigator.NavigatorPhone.Core.PhoneEnvironment.SpecialFolder.CtiDirectory
        IO.Directory.CreateDirectory(cti)
        ' Other.dll can't be found, so starting the phone service fails with
        ' FileNotFoundException.
        IO.File.WriteAllText(cti & "\PhoneSettings.json", "{""AssemblyFullName"":""Other.dll"",""TapiLine"":""201""}")
        Dim messages As New List(Of String)
        Try
            Using dialogs = ModalDialogs.Handle(Sub(d)
                                                    ' Reads each message box's text from its private
                                                    ' msgbox_text field, then closes the box so the
                                                    ' window can finish opening.
                                                    messages.Add(CStr(DmsPurchaseOrderTests.Member(d, "msgbox_text")))
                                                    d.Close()
                                                End Sub), main As New Global.Navigator.frmSolrifen
                main.Show()
                Assert.True(main.Visible)
            End Using
            ' The reason as the runtime words the missing provider (Mono: "Invalid Image").
            Dim reason = Assert.Throws(Of IO.FileNotFoundException)(Sub() Navigator.Plugins.NavigatorPhone.PhoneCallService.Start()).Message
            ' Exactly one message was shown: a fixed prefix followed by the runtime's own
            ' exception text.
            Assert.Equal({"The phone system could not be connected: " & reason}, messages)
        Finally
            IO.File.Delete(cti & "\PhoneSettings.json")
        End Try
    End Sub

    <Fact>
    Public Sub ClearsTheRecordsCachedInTheLastSessionAtStart()
        ' A record file left in the cache folder under AppData by an earlier session.
        Dim cached = IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory, "cache", "STAFF-99.record")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(cached))
        IO.File.WriteAllText(cached, "OLD NAME")
        ' The start's clearing step, as Sub Main runs it before the connection is made.
        GetType(Global.Navigator.frmSolrifen).Assembly.GetType("Navigator.Program").GetMethod("ClearTemporaryFolders", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        Assert.False(IO.File.Exists(cached))
    End Sub
End Class
