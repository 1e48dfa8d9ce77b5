' Drives DmsPurchaseOrder's purchase-order screens end to end against the shared DMS server
' fixture. That fixture records each server program call and returns the reply the test gives.
' Drive hooks every modal window through ModalDialogs.Handle and hands the topmost one to a
' per-test step function, keyed on the form's type name and how many steps that form has taken; it
' answers message boxes itself. Child, Member and DoubleClickRow reach controls and members by
' name or by reflection. Each test logs in as staff 7, opens an entry with CallByName, then checks
' the recorded calls and the collected message texts.
Imports System.Reflection
Imports System.Windows.Forms
Imports DmsPurchaseOrder
Imports DorleVo
Imports Xunit

' DmsPurchaseOrder (021): its Accounts menu entries (a new PurchaseOrder and the
' method the menu row names, called as the menu calls it) raise and authorise an expense order and
' post a sub-contract invoice. (Functions.LoadMeByName looks beside the test host, not in bin.)
<Collection("DmsServer")>
Public Class DmsPurchaseOrderTests
    ''' <summary>
    ''' Shared by the DmsServer collection; Answering returns a disposable whose Calls pair each
    ''' program name the client sent with its data.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>A grid report reply: title, headers and one row.</summary>
    Friend Shared Function Report(headers As String, row As String) As String
        Return "Listþ1þ" & headers & "þ10ý10þ" & row
    End Function

    Friend Shared Function Child(Of T As Control)(f As Control, name As String) As T
        ' Searches the whole control tree rather than direct children only, and First throws when
        ' no control of type T has that name, so a renamed control fails the test at once.
        Return TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of T).First(Function(c) c.Name = name)
    End Function

    Friend Shared Function Member(f As Object, name As String) As Object
        Const all = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim p = f.GetType().GetProperty(name, all)
        ' A property of that name wins over a field; when neither exists GetField yields Nothing
        ' and the call throws, failing the test.
        Return If(p IsNot Nothing, p.GetValue(f), f.GetType().GetField(name, all Or BindingFlags.FlattenHierarchy).GetValue(f))
    End Function

    Friend Shared Sub DoubleClickRow(report As DmsReport, row As Integer)
        ' The row is focused first so the double-click handler acts on it rather than on whatever
        ' row had focus.
        CType(report.MainView, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = row
        Dim grid = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(report).OfType(Of DataGridView).First()
        ' OnDoubleClick is protected, so it is invoked by reflection to raise DoubleClick on the
        ' report's first DataGridView as a user's double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Acts on the topmost modal window only, through step(form, n) where n counts the steps that form
    ''' has taken; step returns False while the form is not ready. Messages lists the message boxes.
    ''' Each step is posted to the form's message loop (f.BeginInvoke): a dialog the step opens then runs
    ''' outside the timer's tick, so the timer still ticks (under Mono a timer does not tick again while
    ''' its handler runs). After 30 seconds every modal window is closed, so nothing can hang.
    ''' </summary>
    Friend Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        ' taken counts steps per form; busy stops a form from getting a second step while one is
        ' still queued on its message loop; giveUp is fixed once, when Drive is called.
        Dim taken As New Dictionary(Of Form, Integer), busy As New HashSet(Of Form), giveUp = Now.AddSeconds(30)
        Return ModalDialogs.Handle(Sub(f)
                                       ' Past the deadline each handled form is closed instead of
                                       ' stepped.
                                       If Now > giveUp Then f.Close() : Exit Sub
                                       ' Only the last visible modal form in Application.OpenForms
                                       ' is stepped, so a form waits while a dialog it opened is
                                       ' still up.
                                       If busy.Contains(f) OrElse f IsNot Application.OpenForms.Cast(Of Form).Last(Function(x) x.Modal AndAlso x.Visible) Then Exit Sub
                                       busy.Add(f)
                                       f.BeginInvoke(Sub()
                                                         Try
                                                             ' The form may have closed between BeginInvoke and
                                                             ' this delegate running.
                                                             If f.IsDisposed OrElse Not f.Visible Then Exit Sub
                                                             If TypeOf f Is frmDmsMessageBox Then
                                                                 ' Message boxes take no step count: their text is
                                                                 ' recorded and their first button pressed.
                                                                 messages.Add(Child(Of Control)(f, "lblText").Text)
                                                                 Child(Of DmsButton)(f, "DmsButton1").PerformClick()
                                                                 Exit Sub
                                                             End If
                                                             ' The count is advanced before stepOf runs, because
                                                             ' a step that opens a modal dialog does not return
                                                             ' until that dialog closes. A False from stepOf
                                                             ' restores the count, so the same step is retried on
                                                             ' a later tick.
                                                             Dim n = If(taken.ContainsKey(f), taken(f), 0)
                                                             taken(f) = n + 1
                                                             If Not stepOf(f, n) Then taken(f) = n
                                                         Finally
                                                             ' Freed even when stepOf throws, so the form can be
                                                             ' stepped again.
                                                             busy.Remove(f)
                                                         End Try
                                                     End Sub)
                                   End Sub)
    End Function

    <Fact>
    Public Sub RaisesAndAuthorisesAnExpensePurchaseOrder()
        NavigatorMainWindowTests.LogInStaff7()
        Dim authorised = False
        ' Replies by program name and gives Nothing for any other. The authorise call sets
        ' authorised, so every later GET reply drops its trailing 1.
        Dim reply = Function(prog As String, data As String) As String
                        Select Case prog
                            Case "WIN.REPORT.POPULATE"
                                ' The nominal lookup and the order list share WIN.REPORT.POPULATE
                                ' and are told apart by the data's leading report name.
                                If data.StartsWith("WIN.PURCHASE.ORDER.NOMINAL.LIST") Then Return Report("CodeýBranchýDeptýTypeýDescription", "7100ý1ýADMýEýStationery")
                                Return Report("Order NoýDescription", "PO77ýPaper")
                            Case "WIN.PURCHASE.EXPENSE.ORDER.CREATE" : Return "1þPO77"
                            Case "WIN.PURCHASE.EXPENSE.ORDER.AUTHORISE" : authorised = True : Return "1"
                            Case "WIN.PURCHASE.EXPENSE.ORDER.GET" : Return "þþþþþþþþPaperþ1250þþþþ1þþþþþþ" & If(authorised, "", "1")
                        End Select
                        Return Nothing
                    End Function
        Dim messages As New List(Of String), authoriseEnabled As New List(Of Boolean)
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         Dim report = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of DmsReport).FirstOrDefault()
                         ' A form holding a DmsReport is not ready until that report has rows;
                         ' returning False makes Drive retry the same step.
                         If report IsNot Nothing AndAlso report.DataRowCount = 0 Then Return False
                         ' The key joins type name and step count, e.g. frmPurchaseOrderCreate0, 1
                         ' and 2 are the create form's three steps: search the nominal, add a
                         ' line, create.
                         Select Case f.GetType().Name & n
                             Case "frmPurchaseOrdersystem0" : CType(Member(f, "btnCreatePurchaseOrder"), DevExpress.XtraBars.BarItem).PerformClick()
                             Case "frmPurchaseOrderCreate0" : Child(Of DmsButton)(f, "btnSearchNominal").PerformClick()
                             Case "frmPurchaseOrderSelectNominal0" : Child(Of DmsButton)(f, "btnSelect").PerformClick()
                             Case "frmPurchaseOrderCreate1" : Child(Of DmsButton)(f, "btnAdd").PerformClick()
                             Case "frmPurchaseOrderAddLine0"
                                 CType(Member(f, "txtDescription"), TextBox).Text = "Paper"
                                 CType(Member(f, "txtPrice"), TextBox).Text = "12.50"
                                 CType(Member(f, "btnOk"), DmsButton).PerformClick()
                             Case "frmPurchaseOrderCreate2" : Child(Of DmsButton)(f, "btnCreate").PerformClick()
                             ' The list form's second step comes after the create dialog has
                             ' closed: it opens the first order, PO77.
                             Case "frmPurchaseOrdersystem1" : DoubleClickRow(report, 0)
                             Case "frmPurchaseExpenseOrderView0", "frmPurchaseExpenseOrderView1"
                                 Dim authorise = CType(Member(f, "btnAuthorise"), DevExpress.XtraBars.BarItem)
                                 authoriseEnabled.Add(authorise.Enabled)
                                 ' The view form is stepped again once the authorise click
                                 ' returns. Step 0 records Authorise enabled and clicks it, step 1
                                 ' records it after the re-read and closes, giving
                                 ' authoriseEnabled its two entries.
                                 If n = 0 Then authorise.PerformClick() Else CType(Member(f, "btnClose"), DevExpress.XtraBars.BarItem).PerformClick()
                             ' The list's third step exits, ending the entry call.
                             Case "frmPurchaseOrdersystem2" : CType(Member(f, "btnExit"), DevExpress.XtraBars.BarItem).PerformClick()
                         End Select
                         Return True
                     End Function
        Using answers = _server.Answering(reply), driver = Drive(stepOf, messages)
            ' Returns only after every window the entry opened has closed, so all calls are
            ' recorded before the asserts read them.
            CallByName(New PurchaseOrder, "showPurchaseOrderSystem", CallType.Method)
            Dim create = answers.Calls.Single(Function(c) c.Key = "WIN.PURCHASE.EXPENSE.ORDER.CREATE").Value.Split("þ"c)
            ' Staff 7 from the login, the nominal row's code, branch, department and description,
            ' an empty field, then the line: Paper at 12.50 sent as 1250.
            Assert.Equal({"7", "7100", "1", "ADM", "Stationery", "", "Paper", "1250"}, {create(2), create(4), create(5), create(6), create(7), create(8), create(9), create(10)})
            ' The authorise call carries the created order number and the staff number.
            Assert.Equal("PO77þ7", answers.Calls.Single(Function(c) c.Key = "WIN.PURCHASE.EXPENSE.ORDER.AUTHORISE").Value)
        End Using
        ' The create confirmation is the only message box in the flow.
        Assert.Equal({"Order No is PO77"}, messages)
        Assert.Equal({True, False}, authoriseEnabled)
    End Sub

    <Fact>
    Public Sub KeepsTheNominalChoiceOpenWhenTheBranchHasNoNominalCodes()
        NavigatorMainWindowTests.LogInStaff7()
        ' No server answers are registered here, so the nominal list stays empty.
        Using f As New frmPurchaseOrderSelectNominal
            f.Show()
            Dim until = Now.AddSeconds(2)
            ' DoEvents for two seconds lets the shown form load before Select is pressed.
            While Now < until
                Application.DoEvents()
            End While
            Child(Of DmsButton)(f, "btnSelect").PerformClick()
            ' With no row chosen, the dialog must neither return OK nor close itself.
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
            Assert.False(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub PostsASubContractInvoiceAgainstAnOrder()
        NavigatorMainWindowTests.LogInStaff7()
        Dim dms As New clsDmsData
        ' Order SC9 is written before the screens open: supplier S100 in field 2 and values 100
        ' and 25 in field 7.
        dms.createrecord("Order", "ORDERS", "SC9", clsDmsData.ReadAction.ReadRecord)
        dms.data("Order", 2) = "S100"
        dms.data("Order", 7, 1) = "100"
        dms.data("Order", 7, 2) = "25"
        dms.WriteRecord("Order")
        Dim messages As New List(Of String)
        Dim stepOf = Function(f As Form, n As Integer) As Boolean
                         If TypeOf f Is frmPostPurchaseOrder Then
                             Dim report = Child(Of DmsReport)(f, "DmsReport1")
                             ' The post form's list is picked only once filled; the sub-contract
                             ' invoice form it opens is then printed.
                             If report.DataRowCount = 0 Then Return False
                             DoubleClickRow(report, 0)
                         ElseIf TypeOf f Is frmPostSubContractInv Then
                             Child(Of DmsButton)(f, "btnPrint").PerformClick()
                         End If
                         Return True
                     End Function
        Using answers = _server.Answering(New Dictionary(Of String, String) From {
                {"WIN.REPORT.POPULATE", Report("Order NoýSupplier", "SC9ýS100")}, {"WIN.GOODS.IN", "1þþGI55"}}), driver = Drive(stepOf, messages)
            CallByName(New PurchaseOrder, "PostSubContract", CallType.Method)
            ' The first call is the order-list request, its data starting with that report name.
            Assert.StartsWith("WIN.PURCHASE.ORDER.LISTþ1þþ1", answers.Calls.First().Value)
            Dim goodsIn = answers.Calls.Single(Function(c) c.Key = "WIN.GOODS.IN").Value.Split("þ"c)
            ' The goods-in call names supplier S100 as 01S100, order SC9 and staff 7 among its
            ' fields.
            Assert.Equal({"01S100", "4", "SC9", "1", "370", "125", "7"}, {goodsIn(0), goodsIn(4), goodsIn(5), goodsIn(6), goodsIn(7), goodsIn(16), goodsIn(17)})
        End Using
        Assert.Equal({"Goods in ref: GI55"}, messages)
        ' After posting, the order-post form has closed.
        Assert.Empty(Application.OpenForms.OfType(Of frmPostPurchaseOrder))
    End Sub
End Class
