Imports System.Reflection
Imports System.Windows.Forms
Imports DorleVo
Imports PelvaDex
Imports Xunit

' Jobs of PelvaDex (039): each screen opened as its main-menu row under Utilities opens it (the
' row's entry class and method), against the DMS server stand-in, behind the licence check.
<Collection("DmsServer")>
Public Class PelvaDexTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>The user as a login leaves it; the base forms' shared user made again.</summary>
    Private Shared Sub LogIn()
        NavigatorMainWindowTests.LogInStaff7()
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it.</summary>
    Private Shared Sub OpenFromMenu(caption As String)
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal(("Utilities", "PelvaDex.dll"), (row.Group, row.DllFile))
            CallByName(Activator.CreateInstance(GetType(Utilities).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    ''' <summary>Each step posted to the form's message loop (see DmsManufacturerInterfacesTests.Drive); any other modal box is closed.</summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               f.BeginInvoke(Sub() stepOf(f, n))
                                               Return True
                                           End Function, messages)
    End Function

    Private Shared Function Stored(file As String, id As String) As clsDmsData
        Dim dms As New clsDmsData
        dms.createrecord("r", file, id, clsDmsData.ReadAction.ReadRecord)
        Return dms
    End Function

    <Fact>
    Public Sub Job2_LoadsTheBranchOfTheUserIntoBranchSetup()
        LogIn()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.BRANCH.SETUP.GET", "MAIN STREET BRANCH"}}),
              driver = Drive(Function(f, n)
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Branch Setup")
            Assert.Contains(answers.Calls, Function(c) c.Key = "WIN.BRANCH.SETUP.GET")
        End Using
    End Sub

    <Fact>
    Public Sub Job8_VendorToolsStayBehindTheSupportStaffCheck()
        LogIn()
        Dim opened As New List(Of String), messages As New List(Of String)
        Using driver = Drive(Function(f, n)
                                 opened.Add(f.GetType().Name & ":" & f.Text)
                                 f.Close()
                                 Return True
                             End Function, messages)
            OpenFromMenu("DMS Setup")
            OpenFromMenu("DMS Commands")
        End Using
        Assert.DoesNotContain(opened, Function(o) o.StartsWith("frmDms"))
        Assert.Equal(2, opened.Count + messages.Count)
    End Sub
End Class
