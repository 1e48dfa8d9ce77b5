' Runs rows of the DmsAssets part of the main menu and checks the data that each back-end program
' receives from the shared DmsServerFixture. RunRow logs in, builds the main menu, finds a row by
' its caption, and either shows the row's form modally or calls the row's method by name. A driver
' from DmsPurchaseOrderTests passes each modal form to a stepOf callback along with a step number.
' CallOf turns a list of actions into that callback, closes the forms once the watched program has
' been called, and returns that program's data, which most tests split on "þ" and check by
' position.
Imports System.Reflection
Imports System.Windows.Forms
Imports DmsAssets
Imports DorleVo
Imports Xunit

' Jobs of DmsAssets (007): Accounts and Hire System rows of the main menu, run as a click runs
' them, behind the licence check, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsAssetsTests
    ''' <summary>
    ''' This is the fixture shared by the "DmsServer" collection. Each test opens its own Answering
    ''' scope on it, which records calls and gives the replies.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit passes the collection's fixture instance in through this constructor.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>Runs the main-menu row of this caption as a click runs it (a form row shown modal, so the driver reaches it); stepOf drives each modal form seen.</summary>
    Private Shared Sub RunRow(caption As String, stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String))
        ' The login comes before the menu is built, and the row's Enabled state is asserted below.
        NavigatorMainWindowTests.LogInStaff7()
        ' The driver and the menu are both disposed after the row's form closes or its method
        ' returns, even when an assertion fails.
        Using driver = DmsPurchaseOrderTests.Drive(stepOf, messages),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' The menu groups are flattened to their items. First throws if no item has this
            ' caption, and that fails the test.
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            Assert.True(item.Enabled)
            ' The row's Tag must be this seven-field named tuple, or the cast throws.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsAssets.dll", row.DllFile)
            ' The class is resolved only in the assembly that holds Hire. Passing True makes
            ' GetType throw when the name is not found.
            Dim target = Activator.CreateInstance(GetType(Hire).Assembly.GetType(row.ClassName, True))
            ' An empty method name marks a form row. It is shown modally so that the driver sees
            ' it, and it is disposed once the dialog returns.
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
            Else
                ' Otherwise the named method is called late-bound on the new instance.
                CallByName(target, row.Method, CallType.Method)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Click is for bar items that are found as members of the form. Press is for DmsButton child
    ''' controls.
    ''' </summary>
    Private Shared Sub Click(f As Form, name As String)
        CType(DmsPurchaseOrderTests.Member(f, name), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    Private Shared Sub Press(f As Form, name As String)
        DmsPurchaseOrderTests.Child(Of DmsButton)(f, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Single throws when there is no MDI child of that type name, or more than one, so an action
    ''' on a form that has not opened yet fails at once.
    ''' </summary>
    Private Shared Function Mdi(f As Form, name As String) As TalvoTia.frmDmsBase
        Return CType(f.MdiChildren.Single(Function(c) c.GetType().Name = name), TalvoTia.frmDmsBase)
    End Function

    ''' <summary>The data prog got (a report asks for its rows through WIN.REPORT.POPULATE, prog first), or Nothing.</summary>
    Private Shared Function Called(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        ' AndAlso binds tighter than OrElse, so a call matches when it is the program itself or a
        ' WIN.REPORT.POPULATE whose data starts with the program name and "þ". For such a report
        ' call, Substring drops the name and the separator: with prog "WIN.X" and data "WIN.XþA",
        ' the result is "A". Only the first match is returned.
        Return answers.Calls.Where(Function(c) c.Key = prog OrElse c.Key = "WIN.REPORT.POPULATE" AndAlso c.Value.StartsWith(prog & "þ")).
            Select(Function(c) If(c.Key = prog, c.Value, c.Value.Substring(prog.Length + 1))).FirstOrDefault()
    End Function

    ''' <summary>
    ''' Runs the row; each step does the next act on the topmost modal form (the row's form, then the
    ''' dialogs the acts open); once prog was called the forms are closed. Returns the data prog got.
    ''' </summary>
    Private Function CallOf(caption As String, prog As String, replies As Dictionary(Of String, String), ParamArray acts As Action(Of Form)()) As String
        ' done counts the actions already run. It is separate from the driver's step number n, so
        ' the actions run in order whatever n is.
        Dim messages As New List(Of String), done = 0
        ' The replies apply only inside this scope, and the recorded calls are read before it
        ' ends.
        Using answers = _server.Answering(replies)
            RunRow(caption, Function(f, n)
                                If done < acts.Length Then
                                    done += 1
                                    Try
                                        acts(done - 1)(f)
                                    Catch ex As Exception
                                        messages.Add(ex.ToString())
                                        f.Close()
                                    End Try
                                ElseIf Called(answers, prog) IsNot Nothing Then
                                    f.Close()
                                End If
                                Return True
                            End Function, messages)
            ' The failure text joins every collected message with " | ".
            Assert.True(Called(answers, prog) IsNot Nothing, prog & " not called; " & String.Join(" | ", messages))
            Return Called(answers, prog)
        End Using
    End Function

    <Fact>
    Public Sub RechargesANewAssetOfTheRegister()
        Dim data = CallOf("Asset Maintenance", "WIN.ASSETS.RECHARGE.INVOICE",
                          New Dictionary(Of String, String) From {{"WIN.ASSETS.GET", "A100"}, {"WIN.ASSETS.RECHARGE.INVOICE", "1"}},
                          Sub(f) Click(f, "barBtnNew"),
                          Sub(f)
                              Dim asset = f.MdiChildren.OfType(Of frmDmsAssetsMaintainAsset).Single()
                              ' The manual recharge handler is not public, so it is invoked
                              ' through reflection with a null sender.
                              asset.GetType().GetMethod("btnManualRecharge_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(asset, {Nothing, EventArgs.Empty})
                          End Sub,
                          Sub(f)
                              Dim dms = CType(f, TalvoTia.frmDmsBase).dms
                              dms.data("Invoice", 10) = "C100" : dms.data("Invoice", 11) = "Tyres" : dms.data("Invoice", 12) = "250"
                              Press(f, "btnInvoice")
                          End Sub).Split("þ"c)
        ' Invoice fields 10 to 12 land at zero-based indices 9 to 11 after the split. The asset
        ' number from the WIN.ASSETS.GET reply follows at index 12.
        Assert.Equal({"C100", "Tyres", "250", "A100"}, data.Skip(9).Take(4))
        Assert.Equal("7", data(16))
    End Sub

    <Fact>
    Public Sub PostsTheMaintenanceInvoiceOfAPurchaseOrder()
        Dim data = CallOf("Asset Maintenance", "WIN.ASSETS.POST.MAINTENANCE.INVOICE",
                          New Dictionary(Of String, String) From {{"WIN.ASSETS.RETRIEVE.PURCHASE.ORDER", "PO5þS10þþ20800þ120þþþþþþþþþþþþþ20"}, {"WIN.ASSETS.POST.MAINTENANCE.INVOICE", "1"}},
                          Sub(f) Click(f, "btnPostMaintenanceInvoice"),
                          Sub(f)
                              Dim invoice = Mdi(f, "frmAssetPostMaintenananceInvoice")
                              invoice.dms.data("Invoice", 1) = "PO5"
                              Press(invoice, "btnSearchPurchaseOrder")
                              Press(invoice, "btnPost")
                          End Sub).Split("þ"c)
        ' The first two fields sent to the post program are expected to match the first two fields
        ' of the reply to WIN.ASSETS.RETRIEVE.PURCHASE.ORDER.
        Assert.Equal({"PO5", "S10"}, data.Take(2))
        Assert.Equal("7", data(16))
    End Sub

    <Fact>
    Public Sub PostsTheMonthlyAssetAccruals()
        Dim data = CallOf("Asset Maintenance", "WIN.ASSETS.MONTHLY.ACCRUAL", New Dictionary(Of String, String),
                          Sub(f) Click(f, "barbtnPost"),
                          Sub(f)
                              Dim accrual = Mdi(f, "frmAssetMonthlyAccrual")
                              accrual.dms.data("RunDate", 1) = "20800"
                              Press(accrual, "btnPrrocess")
                          End Sub)
        ' This result is not split, so the whole data string is compared as one value.
        Assert.Equal("20800þ1þ7", data)
    End Sub

    <Fact>
    Public Sub ShowsTheOrderOfAnAssetHistoryRow()
        ' scheduled holds whether Label10 is visible on the order form that opens from the history
        ' row.
        Dim messages As New List(Of String), scheduled = False
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.ASSETS.GET", "A100"}, {"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("DateýOrderýSupplierýType", "20800ýPO5ýS10ýGARAGE")}, {"WIN.ASSETS.RETRIEVE.PURCHASE.ORDER", "PO5þS10þþ20800þ120þþþ1"}})
            RunRow("Asset Maintenance", Function(f, n)
                                            ' The order form is checked before the step number, so
                                            ' it is handled whichever step it appears on.
                                            If TypeOf f Is frmAssetDisplayOrder Then
                                                scheduled = DmsPurchaseOrderTests.Child(Of DmsLabel)(f, "Label10").Visible
                                                f.Close()
                                            ElseIf n = 0 Then
                                                Click(f, "barBtnNew")
                                            ElseIf n = 1 Then
                                                Dim history = DmsPurchaseOrderTests.Child(Of DmsReport)(Mdi(f, "frmDmsAssetsMaintainAsset"), "rptHistory")
                                                ' False is returned, without a double-click, while
                                                ' the history report has no rows yet.
                                                If history.DataRowCount = 0 Then Return False
                                                DmsPurchaseOrderTests.DoubleClickRow(history, 0)
                                            Else
                                                f.Close()
                                            End If
                                            Return True
                                        End Function, messages)
            ' Called returns the whole data of a direct call, so it must equal the order number
            ' from the history row and nothing more.
            Assert.Equal("PO5", Called(answers, "WIN.ASSETS.RETRIEVE.PURCHASE.ORDER"))
        End Using
        Assert.True(scheduled)
    End Sub

    <Fact>
    Public Sub SearchesHireAgreementsOfTheBranch()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("AgreementýCustomer", "H12ýSMITH")}})
            Dim searched = Function()
                               ' Any recorded call whose data begins with the search program name
                               ' counts, whatever the call's own key.
                               Return answers.Calls.Any(Function(c) c.Value.StartsWith("WIN.HIRE.AGREEMENT.SEARCH"))
                           End Function
            Dim stepOf = Function(f As Form, n As Integer) As Boolean
                             Dim find = f.MdiChildren.OfType(Of frmHireAgreementFind).FirstOrDefault()
                             Select Case n
                                 Case 0 : Click(f, "btnSearch")
                                 Case 1 : If find Is Nothing Then Return False
                                     DmsPurchaseOrderTests.Child(Of DmsButton)(find, "btnSearch").PerformClick()
                                 ' The main hire form is closed only after the search has been
                                 ' seen.
                                 Case Else : If Not searched() Then Return False
                                     Click(f, "btnClose")
                             End Select
                             Return True
                         End Function
            RunRow("Hire System", stepOf, messages)
            Assert.True(searched())
        End Using
        ' After btnClose, no frmHireSystemMain is left among the open forms.
        Assert.Empty(Application.OpenForms.OfType(Of frmHireSystemMain))
    End Sub

    <Fact>
    Public Sub LendsAVehicleToAnotherBranch()
        Dim data = CallOf("Hire System", "WIN.HIRE.LOAN.CREATE", New Dictionary(Of String, String) From {{"WIN.HIRE.LOAN.CREATE", "1"}},
                          Sub(f) Click(f, "btnLoanVehicle"),
                          Sub(f)
                              Dim loan = Mdi(f, "frmHireLoanVehicle")
                              ' A loan to the user's own branch is refused; the loan to branch 2 goes through.
                              loan.dms.data("Loan", 6) = "A100" : loan.dms.data("Loan", 7) = "1"
                              Press(loan, "btnConfirm")
                              loan.dms.data("Loan", 7) = "2"
                              Press(loan, "btnConfirm")
                          End Sub).Split("þ"c)
        ' Indices 0, 5, 6 and 7 are checked. Index 6 holds "2", the value of the second confirm,
        ' not the refused "1".
        Assert.Equal({"1", "A100", "2", "7"}, {data(0), data(5), data(6), data(7)})
    End Sub

    <Fact>
    Public Sub SearchesLoanVehiclesUpToTheLoanEndDate()
        Dim data = CallOf("Hire System", "WIN.ASSET.SEARCH", New Dictionary(Of String, String),
                          Sub(f) Click(f, "btnLoanVehicle"),
                          Sub(f) Press(Mdi(f, "frmHireLoanVehicle"), "btnSelect")).Split("þ"c)
        ' A new loan runs from today to tomorrow: the search's fields 6 and 7.
        Assert.Equal(CInt(data(5)) + 1, CInt(data(6)))
    End Sub

    <Fact>
    Public Sub ReadsTheHireHistoryOfADriverLicence()
        Dim data = CallOf("Hire System", "WIN.HIRE.LICENCE.HISTORY", New Dictionary(Of String, String),
                          Sub(f) Click(f, "btnLicenceUpdate"),
                          Sub(f) DmsPurchaseOrderTests.Child(Of DmsTextBox)(Mdi(f, "frmHireLicenceUpdate"), "DmsTextBox1").Text = "SMITH705127AB9CD")
        ' The data must be the typed licence number alone.
        Assert.Equal("SMITH705127AB9CD", data)
    End Sub

    <Fact>
    Public Sub InvoicesTheContractsOfTheBranch()
        ' The dates are typed, and the server's WIN.OCONV writes them, as in the UK.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is set for the date text and restored in the Finally block, so other tests
        ' keep the original culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Dim data = CallOf("Contracts", "WIN.CONTRACTS.INVOICE", New Dictionary(Of String, String) From {{"WIN.CONTRACTS.INVOICE", "1"}, {"WIN.OCONV", "15/03/2025"}},
                              Sub(f) Click(f, "btnInvoicing"),
                              Sub(f)
                                  Dim invoicing = Mdi(f, "frmContractsInvoicing")
                                  DmsPurchaseOrderTests.Child(Of DmsTextBox)(invoicing, "DmsTextBox1").Text = "15/03/2025"
                                  Press(invoicing, "btnSelectDate")
                                  Press(invoicing, "btnInvoice")
                              End Sub)
            ' Day numbers from 31/12/1967; the invoice date is the 28th of the month before.
            Dim day = Function(d As Date) CStr((d - New Date(1967, 12, 31)).TotalDays)
            ' With this day function, 1 Jan 1968 gives "1". The expected data is "1", the typed
            ' date's day number and the day number of 28 Feb 2025, joined by "þ".
            Assert.Equal("1þ" & day(#3/15/2025#) & "þ" & day(#2/28/2025#), data)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub WritesANewContractOnceOnClose()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.CONTRACTS.WRITE", "1þC42"}})
            RunRow("Contracts", Function(f, n)
                                    Select Case n
                                        Case 0 : Click(f, "btnContract")
                                        Case 1 : Press(Mdi(f, "frmContractsContractMaintenance"), "btnClose")
                                        Case Else : f.Close()
                                    End Select
                                    Return True
                                End Function, messages)
            ' Exactly one WIN.CONTRACTS.WRITE call may happen, however many steps close forms.
            Assert.Single(answers.Calls.Where(Function(c) c.Key = "WIN.CONTRACTS.WRITE"))
        End Using
        ' The expected message has no space between the contract number from the reply and
        ' "Created".
        Assert.Contains("Contract No: C42Created", messages)
    End Sub

    <Fact>
    Public Sub RenewsTheRoadFundLicenceOfAnAsset()
        Dim day = Function(d As Date) CStr((d - New Date(1967, 12, 31)).TotalDays)
        ' The reply puts "A100" at index 0, the expiry day number at index 13 after thirteen
        ' separators, "12" at index 14, and "165" at index 127 after a further 113 separators.
        Dim data = CallOf("Asset Maintenance", "WIN.ASSETS.POST.RFL",
                          New Dictionary(Of String, String) From {{"WIN.ASSETS.GET", "A100" & New String("þ"c, 13) & day(#3/31/2025#) & "þ12" & New String("þ"c, 113) & "165"}, {"WIN.ASSETS.POST.RFL", "1"}},
                          Sub(f) Click(f, "bbtnPostRfl"),
                          Sub(f)
                              ' Setting AssetNo and closing the search form is what hands asset
                              ' A100 to the next form.
                              CType(f, frmAssetSearch).AssetNo = "A100"
                              f.Close()
                          End Sub,
                          Sub(f) Press(Mdi(f, "frmDmsAssetsPostRfl"), "DmsButton1")).Split("þ"c)
        ' The new licence starts the day after the old expiry and ends a year on, at the end of the month before.
        Assert.Equal({"A100", "12", day(#4/1/2025#), day(#3/31/2026#), "165", "7"}, data.Take(6))
    End Sub

    <Fact>
    Public Sub SendsTheAnnualMaintenanceOfAnAsset()
        Dim data = CallOf("Asset Maintenance", "WIN.ASSETS.SET", New Dictionary(Of String, String) From {{"WIN.ASSETS.GET", "A100"}},
                          Sub(f) Click(f, "barBtnNew"),
                          Sub(f)
                              Dim asset = Mdi(f, "frmDmsAssetsMaintainAsset")
                              ' Asset field 142 is expected at zero-based index 141 of the data
                              ' that closing the form sends.
                              asset.dms.data("asset", 142) = "1200"
                              asset.Close()
                          End Sub).Split("þ"c)
        ' ElementAtOrDefault gives Nothing when the data has fewer than 142 fields, so Equal fails
        ' instead of throwing.
        Assert.Equal("1200", data.ElementAtOrDefault(141))
    End Sub

    <Fact>
    Public Sub KeepsCloseTillOffForAClosedTill()
        ' closeOn starts as True, so the test passes only if btnClose was actually read as
        ' disabled.
        Dim messages As New List(Of String), closeOn = True
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("TillýAmount", "#1ý100")}})
            RunRow("Hire System", Function(f, n)
                                      Dim till = f.MdiChildren.OfType(Of frmHireTillRec).FirstOrDefault()
                                      Select Case n
                                          Case 0 : Click(f, "btnTillRec")
                                          Case 1 : If till Is Nothing Then Return False
                                              Press(till, "btnReport")
                                          ' This step returns whether the till report has rows
                                          ' yet. The button state is read only on a later step.
                                          Case 2 : Return DmsPurchaseOrderTests.Child(Of DmsReport)(till, "DmsReport").DataRowCount > 0
                                          Case Else
                                              closeOn = DmsPurchaseOrderTests.Child(Of DmsButton)(till, "btnClose").Enabled
                                              f.Close()
                                      End Select
                                      Return True
                                  End Function, messages)
        End Using
        Assert.False(closeOn)
    End Sub

    <Fact>
    Public Sub KeepsTheMonthlyAccrualOpenOnAFailedRun()
        Dim messages As New List(Of String), open = False
        ' The reply's second field, "Period closed", is expected back in messages with the prefix
        ' "Error: ".
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.ASSETS.MONTHLY.ACCRUAL", "0þPeriod closed"}})
            RunRow("Asset Maintenance", Function(f, n)
                                            Select Case n
                                                Case 0 : Click(f, "barbtnPost")
                                                Case 1
                                                    Dim accrual = Mdi(f, "frmAssetMonthlyAccrual")
                                                    accrual.dms.data("RunDate", 1) = "20800"
                                                    Press(accrual, "btnPrrocess")
                                                    ' The accrual form is checked straight after the
                                                    ' press, while the step is still on it.
                                                    open = Not accrual.IsDisposed
                                                Case Else : f.Close()
                                            End Select
                                            Return True
                                        End Function, messages)
        End Using
        Assert.True(open)
        Assert.Contains("Error: Period closed", messages)
    End Sub

    <Fact>
    Public Sub ClosesAnAssetWithNoProposedSaleDateYet()
        Dim messages As New List(Of String), closed = False
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.ASSETS.GET", "A100"}})
            RunRow("Asset Maintenance", Function(f, n)
                                            Select Case n
                                                Case 0 : Click(f, "barBtnNew")
                                                Case 1
                                                    Dim asset = Mdi(f, "frmDmsAssetsMaintainAsset")
                                                    asset.dms.data("asset", 2) = "FORD FIESTA" : asset.dms.data("asset", 3) = "AB12CDE" : asset.dms.data("asset", 11) = "1"
                                                    ' These asset fields are filled before the close
                                                    ' button is pressed, and the test then expects the
                                                    ' form to be disposed.
                                                    asset.dms.data("asset", 43) = "20800"
                                                    Press(asset, "dmsBtnCloseForm")
                                                    closed = asset.IsDisposed
                                                Case Else : f.Close()
                                            End Select
                                            Return True
                                        End Function, messages)
        End Using
        ' The failure text lists the collected messages.
        Assert.True(closed, String.Join(" | ", messages))
    End Sub
End Class
