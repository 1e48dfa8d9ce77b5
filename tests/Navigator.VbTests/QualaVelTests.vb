Imports System.Windows.Forms
Imports QualaVel
Imports Xunit

' Jobs of QualaVel (031): each Vehicles row of the main menu run as a click runs it, behind the
' licence check, against the DMS server stand-in; the modal window it opens is seen and closed.
<Collection("DmsServer")>
Public Class QualaVelTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        NavigatorMainWindowTests.LogInStaff7()
    End Sub

    ''' <summary>Runs the menu row; each modal window is closed on its first step. Returns the windows' types.</summary>
    Private Function Open(caption As String, answers As DmsServerFixture.ProgramAnswers) As List(Of String)
        Dim opened As New List(Of String), messages As New List(Of String)
        ' The logger factory as Sub Main creates it (Vehicle's constructor asks it for a logger).
        Dim factory = Navigator.Core.Common.Logging.ApplicationLogging.LoggerFactory
        If factory Is Nothing Then Navigator.Core.Common.Logging.ApplicationLogging.CreateLoggerFactory()
        Try
        Using driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       opened.Add(f.GetType().Name)
                                                       f.BeginInvoke(Sub() f.Close())
                                                       Return True
                                                   End Function, messages)
            Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
                Dim item = menu.Elements.First(Function(g) g.Text = "Vehicles").Elements.First(Function(i) i.Text = caption)
                Assert.True(item.Enabled)
                Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
                CallByName(Activator.CreateInstance(GetType(Vehicle).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
            End Using
        End Using
        Finally
            Navigator.Core.Common.Logging.ApplicationLogging.LoggerFactory = factory
        End Try
        Return opened
    End Function

    Private Shared Function Called(answers As DmsServerFixture.ProgramAnswers) As String()
        SyncLock answers.Calls
            Return answers.Calls.Select(Function(c) c.Key).Distinct().ToArray()
        End SyncLock
    End Function

    <Fact>
    Public Sub Job1_OpensTheVehicleStockView()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Contains("frmVehicleStock", Open("Vehicle Stock", answers))
            Assert.Contains("WIN.VEHICLE.STOCK.VISUAL.DATA", Called(answers))
        End Using
    End Sub

    <Fact>
    Public Sub Job2_AddNewVehicleCancelledAddsNothing()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Contains("frmAddNewVehicle", Open("Add New Vehicle", answers))
            Assert.DoesNotContain("WIN.VEHICLE.XREF", Called(answers))
        End Using
    End Sub

    <Fact>
    Public Sub Job5_OpensTheAppraisalSearch()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Contains("frmAppraisalSearch", Open("Appraisal Search", answers))
        End Using
    End Sub

    <Fact>
    Public Sub Job6_RunsTheStockList()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Contains("StockList", Open("Stock List", answers))
        End Using
    End Sub

    <Fact>
    Public Sub Job6_RunsTheProfitReport()
        Using answers = _server.Answering(New Dictionary(Of String, String))
            Assert.Contains("frmProfitReport", Open("Profit Report", answers))
        End Using
    End Sub
End Class
