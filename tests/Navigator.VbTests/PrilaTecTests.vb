Imports System.Reflection
Imports System.Windows.Forms
Imports PrilaTec
Imports Xunit

' Jobs of PrilaTec (017): each workshop screen opened as its main-menu row opens it (the row's class
' and method), against the DMS server stand-in.
<Collection("DmsServer")>
Public Class PrilaTecTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>The main-menu row of this caption, run as a click on it runs it (a form row is shown modally here).</summary>
    Private Shared Function OpenFromMenu(caption As String) As Object
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal(("Workshop", "PrilaTec.dll"), (row.Group, row.DllFile))
            Dim target = Activator.CreateInstance(GetType(Reception).Assembly.GetType(row.ClassName, True))
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
                Return Nothing
            End If
            Return CallByName(target, row.Method, CallType.Method)
        End Using
    End Function

    ''' <summary>
    ''' Drives the dialogs (see DmsPurchaseOrderTests.Drive), each step posted to the form's loop: act runs once
    ''' on the first dialog, then every dialog is closed.
    ''' </summary>
    Private Shared Function CloseAll(Optional act As Action(Of Form) = Nothing) As ModalDialogs
        Dim acted As Boolean
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               If Not acted AndAlso act IsNot Nothing Then
                                                   acted = True
                                                   f.BeginInvoke(Sub() act(f))
                                                   Return True
                                               End If
                                               f.BeginInvoke(Sub() f.Close())
                                               Return True
                                           End Function, New List(Of String))
    End Function

    <Fact>
    Public Sub Job2_NewAppointmentStartsByFindingTheCustomer()
        Dim opened As New List(Of Type)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f) opened.Add(f.GetType()))
            OpenFromMenu("New Appointment")
        End Using
        ' Booking starts by finding the customer.
        Assert.Equal("JalriTo.frmCustomerSearch", opened.First().FullName)
    End Sub

    <Fact>
    Public Sub Job7_TechniciansClockOpensOnTheTouchScreen()
        Dim children As New List(Of Type)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = CloseAll(Sub(f) children.AddRange(f.MdiChildren.Select(Function(c) c.GetType())))
            OpenFromMenu("Technicians Clock")
        End Using
        Assert.Contains(GetType(FrmTechClockScreen), children)
    End Sub

    <Fact>
    Public Sub Job12_VhcTemplatesAreSetUpOnlyWithTheNavigatorVhcLicence()
        Dim enabled As New List(Of Boolean)
        Dim previous = Extensions.Global.DmsUser.Licence
        Try
            For Each licence In {"", "NAVIGATORVHC"}
                Extensions.Global.DmsUser.Licence = licence
                GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
                Using answers = _server.Answering(New Dictionary(Of String, String)),
                      driver = CloseAll(Sub(f) enabled.Add(CType(DmsPurchaseOrderTests.Member(f, "VhcTemplateDesigner"), DevExpress.XtraBars.BarItem).Enabled))
                    OpenFromMenu("Workshop Setup")
                End Using
            Next
        Finally
            Extensions.Global.DmsUser.Licence = previous
            GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
        End Try
        Assert.Equal({False, True}, enabled)
    End Sub
End Class
