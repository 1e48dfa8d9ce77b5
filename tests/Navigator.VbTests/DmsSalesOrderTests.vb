' Runs DmsSalesOrder's vehicle sales screens end to end. Each test seeds records through
' clsDmsData, registers server replies with the DmsServerFixture and opens a screen either through
' its main-menu row's class and method or through SalesOrder.SupplementaryInvoice as the vehicle
' record calls it. Windows are worked by a per-test step function through
' DmsPurchaseOrderTests.Drive, keyed on form type name and step count, and most steps close any
' window they do not expect. Run, SupplementaryInvoice and RecallDeal wrap the shared set-up, and
' LogIn resets the cached user and seeds data before anything opens. Each test splits the data of
' the one server call it checks on þ and compares chosen fields.
Imports System.Reflection
Imports System.Windows.Forms
Imports DmsSalesOrder
Imports DorleVo
Imports Navigator.Core.Common.Logging
Imports Xunit

' Jobs of DmsSalesOrder (018): each screen opened as its main-menu row (Vehicles) opens it, or as
' the vehicle record opens it, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsSalesOrderTests
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
        ' Runs before every test, as xUnit builds a new instance per test.
        LocalFolders.Prepare()
    End Sub

    ''' <summary>Runs the main-menu row of this caption as a click runs it (its class and method).</summary>
    Private Shared Sub OpenFromMenu(caption As String)
        ' Builds the main menu for a new User and takes the first item, over all groups, whose
        ' text is the caption; its Tag carries the row as a tuple.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim row = CType(menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption).Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsSalesOrder.dll", row.DllFile)
            ' The class is looked up in Approval's assembly, which the assertion ties to
            ' DmsSalesOrder.dll; GetType throws when it is absent.
            CallByName(Activator.CreateInstance(GetType(Approval).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
    End Sub

    Private Shared Sub ResetUser()
        ' Clears the static dmsuser cached on frmDmsBase so no user from an earlier test carries
        ' over.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>Staff 7 as a granted login leaves it (with the session's settings); a 20% VAT rate, vehicle 77.1.</summary>
    Private Shared Sub LogIn()
        NavigatorMainWindowTests.LogInStaff7()
        ResetUser()
        ' User reads its settings from this static field, so it is pointed at the session's global
        ' settings.
        GetType(DmsObjects.User).GetField("sessionSettings", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Extensions.Global.Settings)
        Dim seed As New clsDmsData
        seed.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.ReadRecord)
        ' Rate 0.2 in field 2 value 1: a 25000 net option then carries 5000 VAT, as
        ' RaisesASupplementaryInvoiceOnASoldVehicle expects.
        seed.data("Vat", 2, 1) = "0.2"
        seed.WriteRecord("Vat")
        seed.createrecord("V", "VEHICLES.DATA", "77.1", clsDmsData.ReadAction.ReadRecord)
        ' The vehicle record is written raw, one þ between fields, with Used in field 4.
        seed.record("V").StringVal = "FORD.FIESTAþþþUsedþþþþþ2"
        seed.WriteRecord("V")
    End Sub

    ''' <summary>
    ''' Runs the menu row while stepOf drives its windows (see DmsPurchaseOrderTests.Drive), the
    ''' server programs answered by answer; gives what reached the server.
    ''' </summary>
    Private Function Run(caption As String, stepOf As Func(Of Form, Integer, Boolean), answer As Func(Of String, String, String)) As DmsServerFixture.ProgramAnswers
        LogIn()
        ' Not in a Using: the caller disposes the answers after reading Calls.
        Dim answers = _server.Answering(answer)
        ' The logger factory as Sub Main creates it (Vehicle's constructor asks it for a logger).
        Dim factory = ApplicationLogging.LoggerFactory
        ' The existing factory, possibly Nothing, is restored in Finally even if a step throws, so
        ' a factory made here does not outlast the run.
        If factory Is Nothing Then ApplicationLogging.CreateLoggerFactory()
        Try
            ' Message texts are collected into a list no one reads; these flows check server calls
            ' only.
            Using driver = DmsPurchaseOrderTests.Drive(stepOf, New List(Of String))
                OpenFromMenu(caption)
            End Using
        Finally
            ApplicationLogging.LoggerFactory = factory
        End Try
        Return answers
    End Function

    Private Shared Function Child(Of T As Control)(f As Control, name As String) As T
        Return DmsPurchaseOrderTests.Child(Of T)(f, name)
    End Function

    Private Shared Sub Press(f As Control, name As String)
        ' Late-bound, so any control with a PerformClick method can be pressed, whatever its type.
        CallByName(Child(Of Control)(f, name), "PerformClick", CallType.Method)
    End Sub

    Private Shared Function Member(f As Object, name As String) As Object
        Return DmsPurchaseOrderTests.Member(f, name)
    End Function

    Private Shared Function Dms(f As Form) As clsDmsData
        ' Tests write field values into the form's clsDmsData in place of typing into its boxes.
        Return CType(f, TalvoTia.frmDmsBase).dms
    End Function

    ''' <summary>Picks the first row of the form's report once it is filled (False until then).</summary>
    Private Shared Function PickFirst(f As Form, report As String) As Boolean
        Dim r = Child(Of DmsReport)(f, report)
        ' False until the report fills, so Drive retries this step later.
        If r.DataRowCount = 0 Then Return False
        DmsPurchaseOrderTests.DoubleClickRow(r, 0)
        Return True
    End Function

    ''' <summary>A user-defined dealer option (net 250.00) added through frmDealerOptionUserDefined.</summary>
    Private Shared Sub AddTowBar(f As Form)
        ' The price is in hundredths: 25000 is the 250.00 net.
        Dms(f).data("OneOff", 1) = "Tow bar"
        Dms(f).data("OneOff", 2) = "25000"
        Press(f, "btnAdd")
    End Sub

    ''' <summary>The one call of this program the client made.</summary>
    Private Shared Function CallOf(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        ' Single throws if the program was called more than once or not at all.
        Return answers.Calls.Single(Function(c) c.Key = prog).Value
    End Function

    <Fact>
    Public Sub BuildsAndRaisesAVehicleSalesOrder()
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         Select Case f.GetType().Name & n
                             Case "frmCustomerSearch0"
                                 Dms(f).data("Xref", 1) = "SMITH"
                                 Press(f, "btnSearch")
                             ' The second step waits for the search results, then picks C100.
                             Case "frmCustomerSearch1" : Return PickFirst(f, "grdSearchList")
                             Case "StockList0" : Press(f, "btnSearch")
                             Case "StockList1" : Return PickFirst(f, "rptStockList")
                             Case "frmSalesOrder0" : Press(f, "btnDealerOptions")
                             Case "frmDealerOptions0" : Press(f, "btnAdd")
                             Case "frmDealerOptionUserDefined0" : AddTowBar(f)
                             Case "frmSalesOrder1" : Press(f, "btnRaiseOrder")
                             Case "frmRaiseOrder0" : Press(f, "btnConfirm")
                             ' Any other window or step closes, so an unexpected dialog ends
                             ' instead of hanging.
                             Case Else : f.Close()
                         End Select
                         Return True
                     End Function
        Dim answer = Function(prog As String, data As String) As String
                         Select Case prog
                             ' The next number 41 becomes sales order 41.1 in the written order.
                             Case "WIN.GET.NEXT.NUMBER" : Return "41"
                             Case "WIN.VEHICLES.QUOTE.CUSTOMER" : Return "1"
                             Case "WIN.REPORT.POPULATE"
                                 ' Built by hand rather than with Report, as the customer table
                                 ' has more columns.
                                 If data.StartsWith("POPULATE.CUSTOMER.TABLEþ") Then Return "Listþ1þIdýNameýýýýýýýýVehiclesþ10ý10þC100ýSMITHýýýýýýýý1"
                                 Return DmsPurchaseOrderTests.Report("STOCKýMODEL", "77.1ýFIESTA")
                         End Select
                         Return Nothing
                     End Function
        Using answers = Run("New Sales Order", stepOf, answer)
            Dim order = CallOf(answers, "WIN.VEHICLE.WRITE.SALESORDER").Split("þ"c)
            ' Order number, customer, stock number, then the option's description and price in
            ' fields 7 and 8.
            Assert.Equal({"41.1", "C100", "77.1", "Tow bar", "25000"}, {order(0), order(1), order(2), order(7), order(8)})
            ' The quote call links stock 77.1 to the new order 41.1.
            Assert.StartsWith("77.1þ41.1þ", CallOf(answers, "WIN.VEHICLES.QUOTE.CUSTOMER"))
        End Using
    End Sub

    <Fact>
    Public Sub RaisesASupplementaryInvoiceOnASoldVehicle()
        LogIn()
        Dim vehicle As New PrideRel.DynamicArray
        ' Field 25 holds 18500, sent back as the invoice date, and field 100 the stock number.
        vehicle.Replace(25, "18500")
        vehicle.Replace(100, "77.1")
        Dim messages As New List(Of String)
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         Select Case f.GetType().Name & n
                             Case "frmVehicleSupplementaryInvoice0"
                                 ' Selects the accessory tab, then presses Add on the accessory
                                 ' form embedded in it.
                                 CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(Member(f, "tabAccessory"), DevExpress.XtraTab.XtraTabPage)
                                 Press(CType(Member(f, "frmAccessory"), Form), "btnAdd")
                             Case "frmDealerOptionUserDefined0" : AddTowBar(f)
                             ' The invoice form's second step comes after the option dialog has
                             ' closed.
                             Case "frmVehicleSupplementaryInvoice1" : Press(f, "btnInvoice")
                             Case Else : f.Close()
                         End Select
                         Return True
                     End Function
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.GET.STANDARD.PARAMETERS", "NominalBackPostDateþ18000"}, {"WIN.VEHICLES.SUPPLEMENTARY.INVOICE", "1þINV9"}}),
              driver = DmsPurchaseOrderTests.Drive(stepOf, messages)
            ' As the vehicle record's Supplementary Invoice menu (031 FrmViewVehicleStatus) calls it.
            DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing).SupplementaryInvoice(vehicle)
            Dim inv = CallOf(answers, "WIN.VEHICLES.SUPPLEMENTARY.INVOICE").Split("þ"c)
            ' Stock, date, staff, then the option: description, retail, sale, VAT.
            Assert.Equal({"77.1", "18500", "7", "Tow bar", "25000", "25000", "5000"}, inv.Take(7))
        End Using
        ' The invoice raises no message box.
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Raises a supplementary invoice on sold vehicle 77.1 (its field 117 the private account A117)
    ''' while invoiceStep works the invoice form (step 0) and its dialogs; gives the invoice sent.
    ''' </summary>
    Private Function SupplementaryInvoice(invoiceStep As Func(Of Form, Integer, Boolean)) As String()
        LogIn()
        Dim vehicle As New PrideRel.DynamicArray
        vehicle.Replace(25, "18500")
        vehicle.Replace(100, "77.1")
        ' Field 117 holds the private account the invoice-to choice sends.
        vehicle.Replace(117, "A117")
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         Select Case f.GetType().Name & n
                             Case "frmVehicleSupplementaryInvoice1" : Press(f, "btnInvoice")
                             ' invoiceStep must return True for frmVehicleSupplementaryInvoice0,
                             ' or the invoice form closes before step 1 invoices; any dialog it
                             ' declines is closed.
                             Case Else : If Not invoiceStep(f, n) Then f.Close()
                         End Select
                         Return True
                     End Function
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.GET.STANDARD.PARAMETERS", "NominalBackPostDateþ18000"}, {"WIN.VEHICLES.SUPPLEMENTARY.INVOICE", "1þINV9"}}),
              driver = DmsPurchaseOrderTests.Drive(stepOf, New List(Of String))
            DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing).SupplementaryInvoice(vehicle)
            ' Return inside Using still disposes the answers, after CallOf has read them.
            Return CallOf(answers, "WIN.VEHICLES.SUPPLEMENTARY.INVOICE").Split("þ"c)
        End Using
    End Function

    <Fact>
    Public Sub InvoicesADiscountedWarrantyWithItsMilesAndTerm()
        Dim seed As New clsDmsData
        seed.createrecord("W", "MODEL.DATA", "GENERAL.WARRANTIES", clsDmsData.ReadAction.ReadRecord)
        seed.record("W").StringVal = "60þ3þ30000þ20000þ6000" ' 60k miles, 3 years, sale, cost, VAT
        seed.WriteRecord("W")
        Dim inv = SupplementaryInvoice(Function(f, n)
                                           Select Case f.GetType().Name & n
                                               Case "frmVehicleSupplementaryInvoice0"
                                                   ' The warranty tab's Discount menu on the first row, then Accept.
                                                   CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(Member(f, "tabWarranty"), DevExpress.XtraTab.XtraTabPage)
                                                   Dim page = Member(f, "frmWarrantyPage")
                                                   ' Calls the warranty page's private menu handler
                                                   ' with 1 and 0 in place of a right-click.
                                                   page.GetType().GetMethod("DmsTable1_MenuClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(page, {1, 0})
                                               ' Button1 accepts the discount.
                                               Case "frmDiscount0" : Press(f, "Button1")
                                               Case Else : Return False
                                           End Select
                                           Return True
                                       End Function)
        ' Miles (10) and term (11) of the warranty, then its sale price (12).
        Assert.Equal({"60", "3", "30000"}, {inv(9), inv(10), CDec(inv(11)).ToString("0")})
    End Sub

    <Fact>
    Public Sub InvoicesToThePrivateAccountPicked()
        Dim inv = SupplementaryInvoice(Function(f, n)
                                           If f.GetType().Name & n <> "frmVehicleSupplementaryInvoice0" Then Return False
                                           ' "Private (Account)" picked in the invoice-to box.
                                           Member(Member(f, "DmsLookup2"), "txtLookup").ItemIndex = 2
                                           Return True
                                       End Function)
        ' The staff number (3) stays; account type 2 (20) invoices to the customer's private account (21).
        Assert.Equal({"7", "2", "A117"}, {inv(2), inv(19), inv(20)})
    End Sub

    <Fact>
    Public Sub InvoicesTheDeliveryNameAsEdited()
        Dim inv = SupplementaryInvoice(Function(f, n)
                                           Select Case f.GetType().Name & n
                                               Case "frmVehicleSupplementaryInvoice0"
                                                   ' The delivery name is set before the details form
                                                   ' opens, so that form shows J SMITH and appends to
                                                   ' it.
                                                   Dms(f).data("Inv", 22) = "J SMITH"
                                                   Press(f, "btnDeliveryAddress")
                                               Case "frmDeliveryDetails0"
                                                   ' The name box shows the invoice's delivery name; the user adds to it.
                                                   Dms(f).data("Inv", 22) = Dms(f).data("Inv", 22) & " LTD"
                                                   Press(f, "btnClose")
                                               Case Else : Return False
                                           End Select
                                           Return True
                                       End Function)
        Assert.Equal("J SMITH LTD", inv(21))
    End Sub

    ''' <summary>
    ''' Quote 5.1 (customer C100, vehicle 77.1) picked from the Deal Approvals list: recall is the
    ''' recall form's button (Nothing: the form is closed), dealStep then works the deal's windows.
    ''' </summary>
    Private Function RecallDeal(recall As String, dealStep As Func(Of Form, Integer, Boolean)) As DmsServerFixture.ProgramAnswers
        Dim seed As New clsDmsData
        seed.createrecord("Q", "VEHICLES.QUOTES", "5.1", clsDmsData.ReadAction.ReadRecord)
        seed.record("Q").StringVal = "C100þ77.1þFORD.FIESTAþ"
        ' Value 5 of field 18 is set to the staff number 7.
        seed.data("Q", 18, 5) = "7"
        seed.WriteRecord("Q")
        Return Run("Deal Approvals", Function(f, n)
                                         Select Case f.GetType().Name & n
                                             Case "frmDealApprovals0" : Return PickFirst(f, "DmsReport1")
                                             Case "frmRecallApprovedQuote0"
                                                 ' The recall button is found by member name, e.g.
                                                 ' btnViewOnly.
                                                 If recall Is Nothing Then f.Close() Else CType(Member(f, recall), DevExpress.XtraBars.BarItem).PerformClick()
                                             Case Else
                                                 ' frmDealApprovals is stepped again once the deal
                                                 ' flow returns and is closed then; any window
                                                 ' dealStep declines is closed too.
                                                 If TypeOf f Is frmDealApprovals OrElse Not dealStep(f, n) Then f.Close()
                                         End Select
                                         Return True
                                     End Function, Function(prog, data) If(prog = "WIN.REPORT.POPULATE", DmsPurchaseOrderTests.Report("Order NoýCustomer", "5ýC100"), Nothing))
    End Function

    <Fact>
    Public Sub RecallsAQuoteAwaitingApprovalAndUpdatesItsDeposit()
        Using answers = RecallDeal("btnViewOnly", Function(f, n)
                                                      Select Case f.GetType().Name & n
                                                          Case "frmSalesOrder0" : Press(f, "btnUpdateDeposit")
                                                          Case "frmUpdateDeposit0"
                                                              Dms(f).data("Deposit", 2) = "50000"
                                                              Press(f, "btnUpdate")
                                                          Case Else : Return False
                                                      End Select
                                                      Return True
                                                  End Function)
            ' One approval-list request, for staff 7.
            Assert.Equal("WIN.SALESMANAGER.APPROVAL.LISTþ7þ1", CallOf(answers, "WIN.REPORT.POPULATE"))
            ' The new deposit 50000 goes out with stock 77.1.
            Assert.Equal("77.1þ50000", CallOf(answers, "WIN.VEHICLE.SALESORDER.UPDATE.DEPOSIT"))
        End Using
    End Sub

    <Fact>
    Public Sub PricesGapInsuranceOntoTheDeal()
        Using answers = RecallDeal(Nothing, Function(f, n)
                                                Select Case f.GetType().Name & n
                                                    Case "frmSalesOrder0" : Press(f, "btnGapInsurance")
                                                    Case "frmCytatecCalculatePremium0"
                                                        Dms(f).data("Insurance", 1) = "4"
                                                        Press(f, "btnCalculate")
                                                    Case "frmSalesOrder1" : Press(f, "btnSave")
                                                    Case Else : Return False
                                                End Select
                                                Return True
                                            End Function)
            ' 4 years' no-claims: the floor of 5500, legal expenses 500, then 5% on top; cost 80%.
            Dim order = CallOf(answers, "WIN.VEHICLE.WRITE.SALESORDER").Split("þ"c)
            ' Finds the option's position in field 7's ý-separated descriptions and reads the same
            ' position in fields 8 and 32.
            Dim line = Array.IndexOf(order(7).Split("ý"c), "GAP Insurance")
            ' 5500 plus 500 is 6000, and 5% on top gives 6300; 80% of 6000 gives the 4800 cost.
            Assert.Equal({"5.1", "6300", "4800"}, {order(0), order(8).Split("ý"c)(line), order(32).Split("ý"c)(line)})
        End Using
    End Sub

    <Fact>
    Public Sub PutsABandedRoadFundLicenceOnTheDeal()
        Dim seed As New clsDmsData
        seed.createrecord("P", "MODEL.DATA", "RFL.PRICES", clsDmsData.ReadAction.ReadRecord)
        seed.record("P").StringVal = "þ14000þ12þþ1" ' band 1 for 12 months at 140.00
        seed.WriteRecord("P")
        seed.createrecord("B", "PROFILE.TABLES", "RFL.BANDS", clsDmsData.ReadAction.ReadRecord)
        ' Band A covers 0 to 100.
        seed.record("B").StringVal = "Aþ0þ100"
        seed.WriteRecord("B")
        Using answers = RecallDeal(Nothing, Function(f, n)
                                                Select Case f.GetType().Name & n
                                                    Case "frmSalesOrder0" : Press(f, "btnRoadFund")
                                                    Case "frmRoadFundLicence0"
                                                        ' The row is chosen through the private row-click
                                                        ' handler, then added.
                                                        f.GetType().GetMethod("DmsTable1_RowClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {1})
                                                        Press(f, "btnAdd")
                                                    Case "frmSalesOrder1" : Press(f, "btnSave")
                                                    Case Else : Return False
                                                End Select
                                                Return True
                                            End Function)
            ' Term, amount and the band's description (new vehicle: with FRF) in field 15.
            Assert.Equal("12ý14000ýBand A RFL + FRF", CallOf(answers, "WIN.VEHICLE.WRITE.SALESORDER").Split("þ"c)(15))
        End Using
    End Sub

    <Fact>
    Public Sub MakesTheRecalledDealCommissionOnly()
        Using answers = RecallDeal(Nothing, Function(f, n)
                                                Select Case f.GetType().Name & n
                                                    Case "frmSalesOrder0" : Press(f, "btnCommissionOnly")
                                                    Case "frmSalesOrderCommissionOnly0"
                                                        Dms(f).data("Account", 1) = "A200"
                                                        Press(f, "btnCreate")
                                                    Case "frmSalesOrder1" : Press(f, "btnSave")
                                                    Case Else : Return False
                                                End Select
                                                Return True
                                            End Function)
            ' Invoiced to the account (17.19) with the vehicle price (4) zeroed.
            Dim order = CallOf(answers, "WIN.VEHICLE.WRITE.SALESORDER").Split("þ"c)
            ' Value 18 of field 17 is the account, counted from 0 after Split.
            Assert.Equal({"5.1", "0", "A200"}, {order(0), order(4), order(17).Split("ý"c)(18)})
        End Using
    End Sub

    <Fact>
    Public Sub InvoicesNoSecondOptionWhenTheUserDefinedOptionDialogIsCancelled()
        LogIn()
        Dim vehicle As New PrideRel.DynamicArray
        vehicle.Replace(25, "18500")
        vehicle.Replace(100, "77.1")
        ' The user-defined dialog opens twice: the first time adds the tow bar, the second time it
        ' is cancelled.
        Dim added = False
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         Select Case f.GetType().Name & n
                             ' The invoice form's first two steps both open the option dialog;
                             ' step 2 invoices.
                             Case "frmVehicleSupplementaryInvoice0", "frmVehicleSupplementaryInvoice1"
                                 CType(Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(Member(f, "tabAccessory"), DevExpress.XtraTab.XtraTabPage)
                                 Press(CType(Member(f, "frmAccessory"), Form), "btnAdd")
                             Case "frmDealerOptionUserDefined0"
                                 If added Then Press(f, "btnCancel") Else AddTowBar(f)
                                 added = True
                             Case "frmVehicleSupplementaryInvoice2" : Press(f, "btnInvoice")
                             Case Else : f.Close()
                         End Select
                         Return True
                     End Function
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.GET.STANDARD.PARAMETERS", "NominalBackPostDateþ18000"}, {"WIN.VEHICLES.SUPPLEMENTARY.INVOICE", "1þINV9"}}),
              driver = DmsPurchaseOrderTests.Drive(stepOf, New List(Of String))
            DmsObjects.Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing).SupplementaryInvoice(vehicle)
            ' Field 3 carries the one option that was added.
            Assert.Equal("Tow bar", CallOf(answers, "WIN.VEHICLES.SUPPLEMENTARY.INVOICE").Split("þ"c)(3))
        End Using
    End Sub
End Class
