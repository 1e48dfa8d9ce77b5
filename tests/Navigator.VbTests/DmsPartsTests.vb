' Runs DmsParts screens as their main-menu rows open them, with the server fixture answering each
' named program through a reply function and recording every call. OpenFromMenu logs staff 7 in,
' builds the menu, finds the row by caption and calls the row's class and method by name; Drive
' watches the modal forms that appear and, once one is on top, hands it to the test's step
' function with the count of times that form was stepped before. Each step function keys on the
' form's type name plus that count, fills the form's clsDmsData fields and presses its buttons.
' Message boxes never reach the step function; their text is collected in messages, and the
' asserts read the requests back field by field with Sent.
Imports System.Windows.Forms
Imports DmsParts
Imports DorleVo
Imports Xunit

' Jobs of DmsParts (026): each screen opened as its main-menu row opens it (Parts/Retail and the
' row's method), behind the licence check, against the DMS server stand-in.
<Collection("DmsServer")>
Public Class DmsPartsTests
    Private ReadOnly _server As DmsServerFixture

    ''' <summary>
    ''' xUnit builds a new instance for every test, so LocalFolders.Prepare runs before each one.
    ''' </summary>
    Public Sub New(server As DmsServerFixture)
        _server = server
        LocalFolders.Prepare()
    End Sub

    ''' <summary>The main-menu row of this caption run as a click runs it; each form seen is handed to stepOf, which closes it when done.</summary>
    Private Shared Function OpenFromMenu(caption As String, stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As List(Of String)
        ' The type name of every form handed on, in the order seen, for the caller to check.
        Dim seen As New List(Of String)
        ' Staff 7 is the user whose number appears in the requests asserted below.
        NavigatorMainWindowTests.LogInStaff7()
        ' A granted login leaves its settings with the User class too (User.Parameter reads them).
        GetType(DmsObjects.User).GetField("sessionSettings", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, Extensions.Global.Settings)
        ' Using disposes menu before driver, so the dialog handling stays active until the menu is
        ' gone.
        Using driver = Drive(Function(f, n)
                                 seen.Add(f.GetType().Name)
                                 Return stepOf(f, n)
                             End Function, messages),
              menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            ' The groups' items are flattened and the first with exactly this caption is taken;
            ' First throws if the menu has no such row.
            Dim item = menu.Elements.SelectMany(Function(g) g.Elements).First(Function(i) i.Text = caption)
            ' A disabled row would not open on a click, so the test stops here rather than later
            ' with no form seen.
            Assert.True(item.Enabled)
            ' The row is kept in the item's Tag as a named tuple; the cast fails if the builder
            ' stored anything else.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            Assert.Equal("DmsParts.dll", row.DllFile)
            ' The class is looked up in the assembly of Parts and its method called late-bound on
            ' a new instance, as the row names them; the screens opened run their modal loops
            ' inside this call while Drive steps them.
            CallByName(Activator.CreateInstance(GetType(Parts).Assembly.GetType(row.ClassName, True)), row.Method, CallType.Method)
        End Using
        Return seen
    End Function

    ''' <summary>
    ''' DmsPurchaseOrderTests.Drive with a 90-second give-up (server round trips through the stand-in
    ''' were seen to stall for up to 50 s in a class run) and Mono's own message boxes (MessageBoxForm,
    ''' shown by XtraMessageBox and MsgBox) closed with their caption noted in messages.
    ''' </summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        ' taken counts how often each form was stepped, busy holds forms with a step queued or
        ' running, and giveUp is 90 seconds after Drive is set up.
        Dim taken As New Dictionary(Of Form, Integer), busy As New HashSet(Of Form), giveUp = Now.AddSeconds(90)
        Return ModalDialogs.Handle(Sub(f)
                                       ' Past the deadline every form seen is just closed, so a
                                       ' stalled screen ends the test instead of hanging it.
                                       If Now > giveUp Then f.Close() : Exit Sub
                                       ' Only the topmost visible modal form is stepped, and never
                                       ' while a step for it is pending; a form skipped here is
                                       ' left for a later call of the handler.
                                       If busy.Contains(f) OrElse f IsNot Application.OpenForms.Cast(Of Form).Last(Function(x) x.Modal AndAlso x.Visible) Then Exit Sub
                                       busy.Add(f)
                                       ' BeginInvoke queues the step on the form's own message
                                       ' loop, so it runs after the handler returns, with the form
                                       ' up.
                                       f.BeginInvoke(Sub()
                                                         Try
                                                             ' By the time the queued step runs the form may
                                                             ' already have been closed or disposed.
                                                             If f.IsDisposed OrElse Not f.Visible Then Exit Sub
                                                             ' The DMS message box is answered with its first
                                                             ' button, after its text is noted.
                                                             If TypeOf f Is frmDmsMessageBox Then
                                                                 messages.Add(DmsPurchaseOrderTests.Child(Of Control)(f, "lblText").Text)
                                                                 DmsPurchaseOrderTests.Child(Of DmsButton)(f, "DmsButton1").PerformClick()
                                                             ElseIf f.GetType().Name = "MessageBoxForm" Then
                                                                 messages.Add(f.Text)
                                                                 f.Close()
                                                             Else
                                                                 ' n is the count of earlier steps of this form: 0 on
                                                                 ' its first visit, 1 on the next.
                                                                 Dim n = If(taken.ContainsKey(f), taken(f), 0)
                                                                 taken(f) = n + 1
                                                                 ' A step returning False undoes the count, so the
                                                                 ' form gets the same n next time; PickFirst uses
                                                                 ' this to wait for a report to fill.
                                                                 If Not stepOf(f, n) Then taken(f) = n
                                                             End If
                                                         Finally
                                                             ' busy is cleared even when the step throws, so the
                                                             ' form can still be stepped or closed later.
                                                             busy.Remove(f)
                                                         End Try
                                                     End Sub)
                                   End Sub)
    End Function

    ''' <summary>Runs the row with the server answering through reply (Nothing hands a call on); the calls made.</summary>
    Private Function Run(caption As String, reply As Func(Of String, String, String), stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As List(Of KeyValuePair(Of String, String))
        ' The calls are taken before the Using ends and returned for the test's asserts.
        Using answers = _server.Answering(reply)
            OpenFromMenu(caption, stepOf, messages)
            Return answers.Calls
        End Using
    End Function

    Private Shared Function Sent(calls As List(Of KeyValuePair(Of String, String)), prog As String) As String()
        ' The last call of the program is taken, so a program sent more than once is judged by its
        ' final request; Last throws if it was never sent.
        Return calls.Last(Function(c) c.Key = prog).Value.Split("þ"c)
    End Function

    Private Shared Sub Press(f As Object, name As String)
        ' PerformClick is called late-bound, so any control type with that method can be pressed.
        CallByName(DmsPurchaseOrderTests.Member(f, name), "PerformClick", CallType.Method)
    End Sub

    Private Shared Function Dms(f As Object) As clsDmsData
        ' Each screen keeps its record fields in a private clsDmsData named dms; writing its
        ' fields fills the form as typing would.
        Return CType(DmsPurchaseOrderTests.Member(f, "dms"), clsDmsData)
    End Function

    Private Shared Sub ShowTab(f As Form, page As String)
        ' Buttons and reports on a tab page are used only after their page is made current.
        CType(DmsPurchaseOrderTests.Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(DmsPurchaseOrderTests.Member(f, page), DevExpress.XtraTab.XtraTabPage)
    End Sub

    ''' <summary>True once the report holds rows; then its first row is double-clicked.</summary>
    Private Shared Function PickFirst(f As Object, report As String) As Boolean
        Dim r = CType(DmsPurchaseOrderTests.Member(f, report), DmsReport)
        ' Returning False before rows arrive lets Drive step the form again with the same n.
        If r.DataRowCount = 0 Then Return False
        DmsPurchaseOrderTests.DoubleClickRow(r, 0)
        Return True
    End Function

    ''' <summary>
    ''' Adds part P100 with quantity 2 to a counter sale, pays 4798 in cash, and checks the details
    ''' request, the invoice posted and the till print of the invoice number given back.
    ''' </summary>
    <Fact>
    Public Sub SellsTwoOfAPartOverTheCounterForCash()
        ' rows starts at -1, so an assert of 1 also shows the step reached that line.
        Dim messages As New List(Of String), rows = -1
        Dim calls = Run("Parts Sales", Function(p, d)
                                           Select Case p
                                               Case "WIN.PARTS.DETAILS" : Return "1þP100þMirrorþ1999þ1999þ20þA1þþþþ5þþþþ1200"
                                               Case "WIN.PARTS.INVOICE" : Return "1þINV42þþ4798"
                                           End Select
                                           Return Nothing
                                       End Function,
                        Function(f, n)
                            ' The key is the type name plus the visit count, so "FrmPartsSales0"
                            ' is the sale screen's first visit.
                            Select Case f.GetType().Name & n
                                Case "FrmPartsSales0"
                                    ' The part is typed in lower case; the details request
                                    ' asserted below carries it as P100.
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                                    ' Field 3 of the Part record is set to 2, the quantity that
                                    ' shows in field 2 of the invoice request.
                                    Dms(f).data("Part", 3) = "2"
                                    Press(f, "BtnAddPart")
                                    rows = CType(DmsPurchaseOrderTests.Member(f, "RptInvoice"), DmsReport).DataRowCount
                                    ' Completing the receipt opens frmPaymentMethod, stepped in
                                    ' the next case.
                                    Press(f, "BtnCompleteReceipt2")
                                Case "frmPaymentMethod0"
                                    CType(DmsPurchaseOrderTests.Member(f, "DmsMultiPaymentMethod1"), DmsMultiPaymentMethod).AmountTendered = "4798"
                                    Press(f, "btnConfirm")
                                ' Any other form is closed so the menu call can return.
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal(1, rows)
        Assert.Equal({"P100", "", "1", "7"}, Sent(calls, "WIN.PARTS.DETAILS").Take(4))
        Dim invoice = Sent(calls, "WIN.PARTS.INVOICE")
        ' Eleven fields are picked out of the invoice request; the quantity 2 is in field 2 and
        ' the tendered 4798 in field 41.
        Assert.Equal({"P100", "Mirror", "2", "1999", "1999", "800", "5", "1", "1", "7", "4798"}, {invoice(0), invoice(1), invoice(2), invoice(3), invoice(4), invoice(5), invoice(23), invoice(28), invoice(31), invoice(32), invoice(41)})
        ' INV42 is field 1 of the invoice reply, so the till print follows a granted invoice.
        Assert.Equal("INV42", Sent(calls, "WIN.INVOICE.PRINT.TILL")(0))
    End Sub

    ''' <summary>
    ''' A transfer request refused by the server shows the server's reason and fetches no document
    ''' to print.
    ''' </summary>
    <Fact>
    Public Sub ReportsARefusedTransferRequestWithoutPrintingIt()
        Dim messages As New List(Of String)
        ' A reply whose first field is 0 refuses the request, with the reason as its second field.
        Dim calls = Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.TRANSFER.REQUEST", "0þBranch 2 is closed", Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "FrmPartsSales0" : Press(f, "BtnCompleteTransfer2")
                                Case "frmConfirmTransfer0"
                                    ' The branch set on the confirm form is carried in field 27 of
                                    ' the request.
                                    CType(f, frmConfirmTransfer).BranchNo = "2"
                                    Press(f, "btnOk")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal("2", Sent(calls, "WIN.PARTS.TRANSFER.REQUEST")(27))
        ' The reason is shown just as the server gave it, and it is the only message.
        Assert.Equal({"Branch 2 is closed"}, messages)
        ' No WIN.GETDOC call means no document was fetched for printing.
        Assert.DoesNotContain(calls, Function(c) c.Key = "WIN.GETDOC")
    End Sub

    ''' <summary>
    ''' Selecting a row of the pick-list tab recalls that pick list as a quote.
    ''' </summary>
    <Fact>
    Public Sub RecallsThePickListOfTheRowChosen()
        Dim messages As New List(Of String)
        ' One report row whose ý-separated columns start with the pick list number PL5.
        Dim calls = Run("Parts Sales", Function(p, d) If(p = "WIN.POS.GET.PICKLIST", "1þPL5ýJ9ýA SmithýTodayý1999ýREF1", Nothing),
                        Function(f, n)
                            If n = 0 Then
                                ShowTab(f, "TabPickList")
                                ' The RowSelected handler is invoked directly with row 1, the row
                                ' of PL5.
                                f.GetType().GetMethod("tblPickList_RowSelected", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {1})
                            End If
                            f.Close()
                            Return True
                        End Function, messages)
        ' The recall request carries PL5 and then "1".
        Assert.Equal({"PL5", "1"}, Sent(calls, "WIN.PARTS.RECALL.QUOTE").Take(2))
    End Sub

    ''' <summary>
    ''' Cancelling the job confirmation stops the sale from marking the job's pre-pick.
    ''' </summary>
    <Fact>
    Public Sub SendsNoPrePickWhenTheJobIsCancelled()
        Dim messages As New List(Of String)
        ' Every call is handed on, so only the requests are checked.
        Dim calls = Run("Parts Sales", Function(p, d) Nothing,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "FrmPartsSales0"
                                    ' Field 26 of the invoice is given job J9 before the quote is
                                    ' made against it.
                                    Dms(f).data("PartsInvoice", 26) = "J9"
                                    Press(f, "BtnQuoteJob")
                                Case "frmConfirmJob0" : Press(f, "btnCancel")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' The job's screen data is still read for J9 before the confirmation.
        Assert.Equal("J9", Sent(calls, "WIN.WORKS.SCREEN.DATA")(0))
        Assert.DoesNotContain(calls, Function(c) c.Key = "WIN.WORKS.UPDATE.PREPICK.CHECKED")
    End Sub

    ''' <summary>
    ''' A staff member whose parts margin is full may not sell below the part's price; the line is
    ''' refused with a message.
    ''' </summary>
    <Fact>
    Public Sub RefusesALowerPriceToStaffWithAFullMargin()
        ' The record puts MGR in field 20 and "10000" in field 58: the name is field 1, 19
        ' separators reach field 20, and 38 more reach field 58. The message below reports that
        ' value as 100%.
        TestItems.Put("STAFF", "7", "ANNA SMITH" & StrDup(19, "þ"c) & "MGR" & StrDup(38, "þ"c) & "10000")
        Try
            Dim messages As New List(Of String), rows = -1
            Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.DETAILS", "1þP100þMirrorþ1999þ1999þ20þA1þþþþ5þþþþ1200", Nothing),
                Function(f, n)
                    If n = 0 Then
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                        ' Field 4 of the Part record, the price, is set to 999, below the 1999 of
                        ' the details reply.
                        Dms(f).data("Part", 4) = "999"
                        Press(f, "BtnAddPart")
                        rows = CType(DmsPurchaseOrderTests.Member(f, "RptInvoice"), DmsReport).DataRowCount
                    End If
                    f.Close()
                    Return True
                End Function, messages)
            ' No row was added to the invoice.
            Assert.Equal(0, rows)
            Assert.Equal({"Unable to discount part, staff member ANNA SMITH's parts margin is set to 100%!"}, messages)
        Finally
            ' Staff 7 is put back without field 58, so later tests meet no margin.
            TestItems.Put("STAFF", "7", "ANNA SMITH" & StrDup(19, "þ"c) & "MGR")
        End Try
    End Sub

    ''' <summary>
    ''' Chooses order ORD5 from the list, books its one line in with delivery note DN1, and checks
    ''' the retrieve and goods-in requests and both messages.
    ''' </summary>
    <Fact>
    Public Sub BooksInTheLinesOfAnOrderChosenFromTheList()
        Dim messages As New List(Of String), rows = -1
        Dim calls = Run("Parts Goods In", Function(p, d)
                                              Select Case p
                                                  Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("OrderýSupplier", "ORD5ýSUP1")
                                                  ' Field 5 of this reply is empty; the goods-in test
                                                  ' with a failed posting sends "2" there instead.
                                                  Case "WIN.PARTS.RETRIEVE.ORDER" : Return "SUP1þþþ21533þþþþORD5þþP100þ2þ1250þMirrorþA1þ1999þ0þþ2399"
                                                  Case "WIN.PARTS.GOODS.IN" : Return "1þþGN77"
                                              End Select
                                              Return Nothing
                                          End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                ' The select button opens frmRetrieveOrder, whose list is stepped
                                ' next.
                                Case "frmPartsGoodsIn0" : Press(f, "btnSelectOrder")
                                ' PickFirst keeps this visit repeating until the order list holds
                                ' rows.
                                Case "frmRetrieveOrder0" : Return PickFirst(f, "DmsReport1")
                                ' The second visit of the goods-in screen, after the order has
                                ' been picked.
                                Case "frmPartsGoodsIn1"
                                    rows = CType(DmsPurchaseOrderTests.Member(f, "DmsReport1"), DmsReport).DataRowCount
                                    ' Field 3 of the goods note takes the delivery note number
                                    ' DN1.
                                    Dms(f).data("GoodsNote", 3) = "DN1"
                                    Press(f, "btnFinished")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' The retrieve request is exactly the order chosen and "1".
        Assert.Equal({"ORD5", "1"}, Sent(calls, "WIN.PARTS.RETRIEVE.ORDER"))
        Assert.Equal(1, rows)
        Dim note = Sent(calls, "WIN.PARTS.GOODS.IN")
        ' note(19) is "1" here, where field 5 of the order reply is empty.
        Assert.Equal({"SUP1", "DN1", "1", "7", "ORD5", "P100", "2", "1250", "1"}, {note(0), note(2), note(5), note(6), note(7), note(9), note(10), note(11), note(19)})
        ' The confirmation is answered with its first button; the second message carries GN77,
        ' field 2 of the goods-in reply.
        Assert.Equal({"Complete Goods In?", "Goods In Note No is: GN77"}, messages)
    End Sub

    ''' <summary>
    ''' Raises a stock order from the stock order screen and checks that a tab for it is opened.
    ''' </summary>
    <Fact>
    Public Sub RaisesAStockOrderAndShowsIt()
        Dim messages As New List(Of String), tabs As New List(Of String)
        Dim calls = Run("Stock Orders", Function(p, d) If(p = "WIN.PARTS.CREATE.STOCK.ORDER", "Order SO9 raisedþþSO9", Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmStockOrderMain0" : Press(f, "btnNew")
                                Case "frmCreateStockOrder0"
                                    ' Fields 1 to 3 of the order are filled and sent as the first
                                    ' three fields of the create request.
                                    Dms(f).data("Order", 1) = "DR1"
                                    Dms(f).data("Order", 2) = "MR1"
                                    Dms(f).data("Order", 3) = "FORD"
                                    Press(f, "btnProcess")
                                ' The main screen's second visit, after the create form has
                                ' closed.
                                Case "frmStockOrderMain1"
                                    tabs.AddRange(CType(DmsPurchaseOrderTests.Member(f, "TabControl1"), DevExpress.XtraTab.XtraTabControl).TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
                                    f.Close()
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal({"DR1", "MR1", "FORD", "", "1", "7"}, Sent(calls, "WIN.PARTS.CREATE.STOCK.ORDER").Take(6))
        ' The order's tab is captioned with SO9, the number in the reply.
        Assert.Contains("Order SO9", tabs)
    End Sub

    ''' <summary>
    ''' Loads P100 on the part record screen, changes its retail price to 24.99 and saves it.
    ''' </summary>
    <Fact>
    Public Sub LoadsAPartRecordAndSavesItsNewRetailPrice()
        Dim messages As New List(Of String)
        Dim calls = Run("Part Records", Function(p, d)
                                            Select Case p
                                                Case "WIN.PARTS.GET.DETAIL" : Return "1þP100þMirrorþþþ1999"
                                                ' The write request is echoed back whole as the
                                                ' reply.
                                                Case "WIN.PARTS.WRITE.DETAIL" : Return d
                                            End Select
                                            Return Nothing
                                        End Function,
                        Function(f, n)
                            If n = 0 Then
                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p100"
                                ' The first press of btnUpdate loads the part; after the retail
                                ' price changes, the second press saves it.
                                Press(f, "btnUpdate")
                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtRetail").Text = "24.99"
                                Press(f, "btnUpdate")
                            End If
                            f.Close()
                            Return True
                        End Function, messages)
        Assert.Equal({"P100", "1", "1"}, Sent(calls, "WIN.PARTS.GET.DETAIL").Take(3))
        Dim saved = Sent(calls, "WIN.PARTS.WRITE.DETAIL")
        ' Five fields picked from the write request: number, description, the new price 24.99, and
        ' "1" and "7".
        Assert.Equal({"P100", "Mirror", "24.99", "1", "7"}, {saved(1), saved(2), saved(5), saved(48), saved(92)})
    End Sub

    ''' <summary>
    ''' Counts 3 of P100 in the stock check, which posts an adjustment and adds a row with no
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub PostsACountedPartInTheStockCheck()
        Dim messages As New List(Of String), rows = -1
        Dim calls = Run("Stock Check", Function(p, d)
                                           Select Case p
                                               Case "WIN.PARTS.GET.DETAIL" : Return "1þP100þMirror"
                                               Case "WIN.PARTS.STOCK.ADJ" : Return "1þSC4þB1"
                                           End Select
                                           Return Nothing
                                       End Function,
                        Function(f, n)
                            If n = 0 Then
                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p100"
                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtQty").Text = "3"
                                Press(f, "btnCheck")
                                rows = CType(DmsPurchaseOrderTests.Member(f, "DmsReport1"), DmsReport).DataRowCount
                            End If
                            f.Close()
                            Return True
                        End Function, messages)
        ' The detail request carries the part as typed, in lower case, while the adjustment
        ' carries P100 as the detail reply gave it.
        Assert.Equal({"p100", "1"}, Sent(calls, "WIN.PARTS.GET.DETAIL").Take(2))
        ' The whole adjustment request; its fifth field stays empty in an ordinary check.
        Assert.Equal({"1", "7", "P100", "3", "", "", "1"}, Sent(calls, "WIN.PARTS.STOCK.ADJ"))
        Assert.Equal(1, rows)
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Returns 2 of P100 to supplier SUP1 on a returns note and prints the note number the server
    ''' gives back.
    ''' </summary>
    <Fact>
    Public Sub ReturnsAnOldUnitToTheSupplier()
        Dim messages As New List(Of String), rows = -1
        Dim calls = Run("Return Old Units", Function(p, d)
                                                Select Case p
                                                    Case "WIN.PARTS.GET.DETAIL" : Return "1þP100þMirror"
                                                    ' The surcharge reply, asked for when the part is
                                                    ' added.
                                                    Case "WIN.GET.SURCHARGE.PRICE" : Return "1500þ2"
                                                    Case "WIN.PARTS.RETURN.OLD.UNITS" : Return "1þGN8"
                                                End Select
                                                Return Nothing
                                            End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                ' btnReturnoldUnits opens the returns note inside the screen, so
                                ' the screen itself is visited again.
                                Case "frmPartsReturnOldUnits0" : Press(f, "btnReturnoldUnits")
                                Case "frmPartsReturnOldUnits1"
                                    ' The note is an MDI child of the screen, so it is found among
                                    ' MdiChildren rather than handed to the step.
                                    Dim note = f.MdiChildren.OfType(Of frmPartsOldUnitReturnsNote).Single()
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(note, "txtPart").Text = "P100"
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(note, "TXTqTY").Text = "2"
                                    Press(note, "btnAdd")
                                    rows = CType(DmsPurchaseOrderTests.Member(note, "tblReturnsNoteDetails"), DmsTable).RowCount
                                    ' Field 3 of the note's Data record takes the supplier before
                                    ' completing.
                                    Dms(note).data("Data", 3) = "SUP1"
                                    Press(note, "btnComplete")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal({"P100", "1"}, Sent(calls, "WIN.PARTS.GET.DETAIL").Take(2))
        ' The surcharge request is the part, "1" and the quantity 2.
        Assert.Equal({"P100", "1", "2"}, Sent(calls, "WIN.GET.SURCHARGE.PRICE"))
        Assert.Equal(1, rows)
        Assert.Equal({"1", "7", "SUP1", "P100", "2"}, Sent(calls, "WIN.PARTS.RETURN.OLD.UNITS").Take(5))
        ' GN8, field 1 of the return reply, is fetched as a document to print.
        Assert.Equal("GN8", Sent(calls, "WIN.GETDOC")(2))
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Raises a shop order from the shop managers' toolkit and opens its view.
    ''' </summary>
    <Fact>
    Public Sub RaisesAShopOrderAndOpensItsView()
        Dim messages As New List(Of String), seen As New List(Of String)
        ' The order number SO123 is field 2 of the reply.
        Dim calls = Run("Shop Managers Toolkit", Function(p, d) If(p = "WIN.PARTS.CREATE.STOCK.ORDER", "1þþSO123", Nothing),
                        Function(f, n)
                            seen.Add(f.GetType().Name)
                            Select Case f.GetType().Name & n
                                Case "frmRetailShopManagersToolkit0" : Press(f, "btnCreateOrder")
                                Case "frmRetailShopOrder0"
                                    ' Field 1 of the order takes WEEK1 and field 3 the supplier;
                                    ' field 2 stays empty, as the request shows.
                                    Dms(f).data("Order", 1) = "WEEK1"
                                    Dms(f).data("Order", 3) = "SUP1"
                                    Press(f, "btnProcess")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal({"WEEK1", "", "SUP1", "", "1", "7", "", "1"}, Sent(calls, "WIN.PARTS.CREATE.STOCK.ORDER"))
        ' The header request carries 123, the reply's SO123 without its letters, then "1".
        Assert.Equal({"123", "1"}, Sent(calls, "WIN.PARTS.STOCK.ORDER.HEADER"))
        ' The order's view is among the forms handed on.
        Assert.Contains("frmRetailOrderView", seen)
    End Sub

    ''' <summary>
    ''' Orders a part specially from the counter sale and checks the order request.
    ''' </summary>
    <Fact>
    Public Sub OrdersAPartSpeciallyFromTheCounterSale()
        Dim messages As New List(Of String)
        Dim calls = Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.CREATE.SPECIAL.ORDER", "1þSO55þ", Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "FrmPartsSales0" : Press(f, "BtnSpecialOrder")
                                Case "frmCreateSpecialOrder0"
                                    ' Fields 3 to 5 of the special order, sent as fields 2 to 4 of
                                    ' the request.
                                    Dms(f).data("SpecOrder", 3) = "STK9"
                                    Dms(f).data("SpecOrder", 4) = "Wing mirror"
                                    Dms(f).data("SpecOrder", 5) = "SUP1"
                                    Press(f, "btnCreate")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Dim order = Sent(calls, "WIN.PARTS.CREATE.SPECIAL.ORDER")
        Assert.Equal({"STK9", "Wing mirror", "SUP1", "1", "7"}, {order(2), order(3), order(4), order(6), order(7)})
        ' The message list includes "Spot on!".
        Assert.Contains("Spot on!", messages)
    End Sub

    ''' <summary>
    ''' Authorises transfer TR12 from the to-authorise tab of the parts transfers screen.
    ''' </summary>
    <Fact>
    Public Sub AuthorisesATransferRequestFromAnotherBranch()
        Dim messages As New List(Of String)
        Dim calls = Run("Parts Managers Toolkit", Function(p, d)
                                                      Select Case p
                                                          Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("RefýFrom", "TR12ý2")
                                                          ' Fields 0 to 6 of the detail reply are empty, so
                                                          ' the part line starts at field 7.
                                                          Case "WIN.PARTS.TRANSFER.DETAIL" : Return "þþþþþþþP100þMirrorþ2þ1999"
                                                          Case "WIN.PARTS.TRANSFER.AUTHORISE.REQUEST" : Return "1"
                                                      End Select
                                                      Return Nothing
                                                  End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmPartsManagersToolkit0" : Press(f, "btnTransfers")
                                ' The toolkit's second visit, with the transfers screen now one of
                                ' its MDI children.
                                Case "frmPartsManagersToolkit1"
                                    Dim transfers = f.MdiChildren.OfType(Of frmPartsTransfers).Single()
                                    ShowTab(transfers, "tabToAuthorise")
                                    ' PickFirst returns False until the list holds rows, so this
                                    ' visit repeats with the same n.
                                    Return PickFirst(transfers, "rptToAuthorise")
                                Case "frmPartsTransferView0" : Press(f, "btnAuthorise")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' The authorise request is the transfer reference and the staff number.
        Assert.Equal({"TR12", "7"}, Sent(calls, "WIN.PARTS.TRANSFER.AUTHORISE.REQUEST"))
        ' The first message asks for confirmation and is answered by its first button; the second
        ' reports the result.
        Assert.Equal({"Authorise Request", "Authorise complete."}, messages)
    End Sub

    ''' <summary>
    ''' Adds a note to mail order MO5, closes the order, and checks the note and close requests.
    ''' </summary>
    <Fact>
    Public Sub NotesAMailOrderFromTheShopToolkit()
        ' MO5 is written to MAIL.ORDERS first so the mail order screen finds its record.
        Dim stored As New clsDmsData
        stored.createrecord("MailOrder", "MAIL.ORDERS", "MO5", clsDmsData.ReadAction.ReadRecord)
        stored.data("MailOrder", 1) = "ONLINE"
        stored.WriteRecord("MailOrder")
        Dim messages As New List(Of String)
        ' The list is matched on the request text, which starts with the list's name, rather than
        ' on the program name.
        Dim calls = Run("Shop Managers Toolkit", Function(p, d) If(d.StartsWith("WIN.RETAIL.MAILORDER.LIST"), DmsPurchaseOrderTests.Report("OrderýName", "MO5ýJ Bloggs"), Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmRetailShopManagersToolkit0" : Press(f, "btnMailOrderProcessing")
                                Case "frmRetailMailOrderProcessing0" : Return PickFirst(f, "DmsReport1")
                                Case "frmRetailMailOrder0"
                                    ShowTab(f, "tabNotes")
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "DmsTextBox15").Text = "Rang customer"
                                    Press(f, "btnAddNote")
                                ' The mail order's second visit, after the note has been added,
                                ' closes it with its own button.
                                Case "frmRetailMailOrder1" : Press(f, "btnClose")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal({"MO5", "Rang customer", "7"}, Sent(calls, "WIN.RETAIL.MAIL.ORDER.NOTE").Take(3))
        Assert.Equal("MO5", Sent(calls, "WIN.RETAIL.MAILORDER.TEST.CLOSE")(0))
        Assert.Empty(messages)
    End Sub
    ''' <summary>
    ''' Imports a CSV price file for FORD and checks that the server received the file's exact
    ''' bytes.
    ''' </summary>
    <Fact>
    Public Sub ImportsASupplierPriceFileFromTheManagersToolkit()
        ' A temporary file with a heading line and one part line.
        Dim csv = IO.Path.GetTempFileName(), content = "PartNo,Description,Price,CostPrice" & vbLf & "P100,Mirror,1999,1200" & vbLf
        IO.File.WriteAllText(csv, content)
        Dim messages As New List(Of String)
        Dim calls = Run("Parts Managers Toolkit", Function(p, d) If(p = "WIN.PARTS.PRICE.FILE.IMPORT", "1", Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmPartsManagersToolkit0" : Press(f, "btnPartsPriceImport")
                                Case "frmPartPriceFileImport0"
                                    Dms(f).data("Data", 1) = "FORD"
                                    ' Field 2 holds the local path of the file to send.
                                    Dms(f).data("Data", 2) = csv
                                    Press(f, "BtnImport")
                                ' The import form is kept open, with the same n, until the
                                ' completion message has been noted.
                                Case "frmPartPriceFileImport1" : If Not messages.Contains("Import Complete!") Then Return False Else f.Close()
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' Deleted once the run is over; the asserts read the server's copy.
        IO.File.Delete(csv)
        Dim import = Sent(calls, "WIN.PARTS.PRICE.FILE.IMPORT")
        Assert.Equal("FORD", import(0))
        ' Field 1 of the import request is a server path, whose contents are read back and
        ' compared with the local file.
        Assert.Equal(content, Text.Encoding.UTF8.GetString(New clsDmsData().ReadFile(import(1))))
        Assert.Equal({"Import Complete!"}, messages)
    End Sub

    ''' <summary>
    ''' A rename of bin locations runs only when the criteria on screen still match those of the
    ''' last search.
    ''' </summary>
    <Fact>
    Public Sub RenamesBinLocationsOnlyAfterASearchWithTheSameCriteria()
        Dim messages As New List(Of String), refused = ""
        ' The search reply; its second field is 3.
        Dim calls = Run("Parts Managers Toolkit", Function(p, d) If(p = "WIN.SEARCH.BIN.LOCATIONS", "þ3", Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmPartsManagersToolkit0" : Press(f, "btnItmBinLocationsChange")
                                Case "frmPartsRenameBinLocs0"
                                    Dms(f).data("data", 2) = "A1"
                                    ' The search for A1 is made before the rename to B1, so the
                                    ' first replace goes through.
                                    Press(f, "dmsBtnFind")
                                    Dms(f).data("data", 5) = "B1"
                                    Press(f, "dmsBtnReplace")
                                    Press(f, "dmsBtnFind")
                                    ' Ticking chkSW after the second search changes the criteria,
                                    ' so the second replace is refused.
                                    CType(DmsPurchaseOrderTests.Member(f, "chkSW"), CheckBox).Checked = True
                                    Press(f, "dmsBtnReplace")
                                    refused = CType(DmsPurchaseOrderTests.Member(f, "lblInfo"), Control).Text
                                    f.Close()
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal("The search criteria have changed. Please search again.", refused)
        Dim renames = calls.Where(Function(c) c.Key = "WIN.REPLACE.BIN.LOCATIONS").ToList()
        ' Only the first replace reached the server.
        Assert.Single(renames)
        ' The rename request starts with "1", the search text A1, "0", the machine name and the
        ' new text B1.
        Assert.Equal({"1", "A1", "0", Environment.MachineName, "B1"}, renames(0).Value.Split("þ"c).Take(5))
    End Sub

    ''' <summary>
    ''' A 10 percent discount on the part's 1999 leaves 1799.
    ''' </summary>
    <Fact>
    Public Sub TakesTheWholePercentEnteredOffThePartsPrice()
        Dim messages As New List(Of String), price = ""
        Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.DETAILS", "1þP100þMirrorþ1999þ1999þ20þA1þþþþ5þþþþ1200", Nothing),
            Function(f, n)
                Select Case f.GetType().Name & n
                    Case "FrmPartsSales0"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                        ' BtnUpdatePrice opens frmPartDiscount, stepped in the next case while
                        ' this step waits.
                        Press(f, "BtnUpdatePrice")
                        price = Dms(f).data("Part", 4)
                        f.Close()
                    Case "frmPartDiscount0"
                        ' Field 4 of the discount record is set to 1 before the percentage is
                        ' entered.
                        Dms(f).data("PartDiscount", 4) = "1"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtDiscount").Text = "10"
                        Press(f, "btnOk")
                    Case Else : f.Close()
                End Select
                Return True
            End Function, messages)
        ' 10 percent of 1999 is 199.9; 1999 less that is 1799.1, and the price kept is 1799.
        Assert.Equal("1799", price)
    End Sub

    ''' <summary>
    ''' After a goods-in posting fails, pressing Finished again posts the same note again with the
    ''' order's value in field 19.
    ''' </summary>
    <Fact>
    Public Sub PostsAGoodsInAgainWithTheOrdersCostLevelAfterAFailedPosting()
        Dim messages As New List(Of String), failed = False
        Dim calls = Run("Parts Goods In", Function(p, d)
                                              Select Case p
                                                  Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("OrderýSupplier", "ORD5ýSUP1")
                                                  ' Field 5 of this reply is "2", which shows up as
                                                  ' note(19) of both posts.
                                                  Case "WIN.PARTS.RETRIEVE.ORDER" : Return "SUP1þþþ21533þþ2þþORD5þþP100þ2þ1250þMirrorþA1þ1999þ0þþ2399"
                                                  Case "WIN.PARTS.GOODS.IN"
                                                      ' The first posting is refused with a reason; every
                                                      ' later one is granted.
                                                      If failed Then Return "1þþGN77"
                                                      failed = True
                                                      Return "0þSupplier on stop"
                                              End Select
                                              Return Nothing
                                          End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmPartsGoodsIn0" : Press(f, "btnSelectOrder")
                                Case "frmRetrieveOrder0" : Return PickFirst(f, "DmsReport1")
                                Case "frmPartsGoodsIn1"
                                    Dms(f).data("GoodsNote", 3) = "DN1"
                                    Press(f, "btnFinished")
                                    ' Finished is pressed twice: once for the failed posting and
                                    ' once for the one that goes through.
                                    Press(f, "btnFinished")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Dim posts = calls.Where(Function(c) c.Key = "WIN.PARTS.GOODS.IN").Select(Function(c) c.Value.Split("þ"c)).ToList()
        Assert.Equal(2, posts.Count)
        ' Both posts carry "1" in field 5 and "2" in field 19, so the retry keeps the order's
        ' value rather than a default.
        Assert.All(posts, Sub(note) Assert.Equal({"1", "2"}, {note(5), note(19)}))
        ' Each attempt asks for confirmation; the refusal shows its reason prefixed with "Error:
        ' ".
        Assert.Equal({"Complete Goods In?", "Error: Supplier on stop", "Complete Goods In?", "Goods In Note No is: GN77"}, messages)
    End Sub

    ''' <summary>
    ''' Entering a part already on the goods in shows a message and empties the part field, rather
    ''' than leaving the part last looked up.
    ''' </summary>
    <Fact>
    Public Sub ClearsAPartEnteredAgainInsteadOfShowingTheLastOneLookedUp()
        Dim messages As New List(Of String), entered = "?"
        Run("Parts Goods In", Function(p, d)
                                  Select Case p
                                      Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("OrderýSupplier", "ORD5ýSUP1")
                                      Case "WIN.PARTS.RETRIEVE.ORDER" : Return "SUP1þþþ21533þþþþORD5þþP100þ2þ1250þMirrorþA1þ1999þ0þþ2399"
                                      ' The detail reply that would show P200.
                                      Case "WIN.PARTS.GET.DETAIL" : Return "1þP200þWiper blade"
                                  End Select
                                  Return Nothing
                              End Function,
            Function(f, n)
                Select Case f.GetType().Name & n
                    Case "frmPartsGoodsIn0" : Press(f, "btnSelectOrder")
                    Case "frmRetrieveOrder0" : Return PickFirst(f, "DmsReport1")
                    Case "frmPartsGoodsIn1"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p200"
                        ' P100 is already on the goods in from the order, so entering it again is
                        ' refused.
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p100"
                        entered = Dms(f).data("Part", 1)
                        f.Close()
                    Case Else : f.Close()
                End Select
                Return True
            End Function, messages)
        Assert.Equal({"Part already on Goods In, update existing quantity!"}, messages)
        ' The part field is empty, not P200.
        Assert.Equal("", entered)
    End Sub

    ''' <summary>
    ''' A refused invoice leaves the sale's line on screen and prints nothing.
    ''' </summary>
    <Fact>
    Public Sub KeepsTheSaleOnScreenWhenTheServerRefusesTheInvoice()
        Dim messages As New List(Of String), rows = -1
        Dim calls = Run("Parts Sales", Function(p, d)
                                           Select Case p
                                               Case "WIN.PARTS.DETAILS" : Return "1þP100þMirrorþ1999þ1999þ20þA1þþþþ5þþþþ1200"
                                               Case "WIN.PARTS.INVOICE" : Return "0þAccount on stop"
                                           End Select
                                           Return Nothing
                                       End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "FrmPartsSales0"
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                                    Dms(f).data("Part", 3) = "2"
                                    Press(f, "BtnAddPart")
                                    Press(f, "BtnCompleteReceipt2")
                                    ' rows is read after the refusal, so the line is still there.
                                    rows = CType(DmsPurchaseOrderTests.Member(f, "RptInvoice"), DmsReport).DataRowCount
                                    f.Close()
                                Case "frmPaymentMethod0"
                                    CType(DmsPurchaseOrderTests.Member(f, "DmsMultiPaymentMethod1"), DmsMultiPaymentMethod).AmountTendered = "4798"
                                    Press(f, "btnConfirm")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' The reason from the reply is among the messages shown.
        Assert.Contains("Account on stop", messages)
        Assert.DoesNotContain(calls, Function(c) c.Key = "WIN.INVOICE.PRINT.TILL")
        Assert.Equal(1, rows)
    End Sub

    ''' <summary>
    ''' A manufacturer part number on the order line is not posted with the goods in.
    ''' </summary>
    <Fact>
    Public Sub PostsNoManufacturerPartNoOfAnOrderAsItsLinesEstimatedCost()
        Dim messages As New List(Of String)
        Dim calls = Run("Parts Goods In", Function(p, d)
                                              Select Case p
                                                  Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("OrderýSupplier", "ORD5ýSUP1")
                                                  ' This reply ends with MAN1, the manufacturer part
                                                  ' number.
                                                  Case "WIN.PARTS.RETRIEVE.ORDER" : Return "SUP1þþþ21533þþ2þþORD5þþP100þ2þ1250þMirrorþA1þ1999þ0þþ2399þþþMAN1"
                                                  Case "WIN.PARTS.GOODS.IN" : Return "1þþGN77"
                                              End Select
                                              Return Nothing
                                          End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmPartsGoodsIn0" : Press(f, "btnSelectOrder")
                                Case "frmRetrieveOrder0" : Return PickFirst(f, "DmsReport1")
                                Case "frmPartsGoodsIn1"
                                    Dms(f).data("GoodsNote", 3) = "DN1"
                                    Press(f, "btnFinished")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Dim note = Sent(calls, "WIN.PARTS.GOODS.IN")
        ' note(20) stays empty though the order line carried MAN1.
        Assert.Equal({"P100", ""}, {note(9), note(20)})
    End Sub

    ''' <summary>
    ''' The retail goods in shows the order's retail price 2399 as 23.99 and, like the parts goods
    ''' in, posts no manufacturer part number.
    ''' </summary>
    <Fact>
    Public Sub ShowsAnOrdersRetailPriceInPoundsAndPostsNoManufacturerPartNoAsEstimatedCostOnTheRetailGoodsIn()
        Dim messages As New List(Of String), retailIncVat As Object = Nothing
        Dim calls = Run("Retail Goods In", Function(p, d)
                                               Select Case p
                                                   Case "WIN.REPORT.POPULATE" : Return DmsPurchaseOrderTests.Report("OrderýSupplier", "ORD5ýSUP1")
                                                   Case "WIN.PARTS.RETRIEVE.ORDER" : Return "SUP1þþþ21533þþ2þþORD5þþP100þ2þ1250þMirrorþA1þ1999þ0þþ2399þþþMAN1"
                                                   Case "WIN.PARTS.GOODS.IN" : Return "1þþGN77"
                                               End Select
                                               Return Nothing
                                           End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmRetailGoodsIn0" : Press(f, "btnSelectOrder")
                                Case "frmRetrieveOrder0" : Return PickFirst(f, "DmsReport1")
                                Case "frmRetailGoodsIn1"
                                    ' The private dataset of ordered lines is read before any line
                                    ' is added.
                                    retailIncVat = CType(DmsPurchaseOrderTests.Member(f, "_dsOrdered"), DataSet).Tables(0).Rows(0)("RetailIncVat")
                                    ' All ordered lines are added before the note is finished.
                                    Press(f, "btnAddAllOrdered")
                                    Dms(f).data("GoodsNote", 3) = "DN1"
                                    Press(f, "btnFinished")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' 2399 in the order reply is shown as the decimal 23.99, one hundredth of it.
        Assert.Equal(23.99D, retailIncVat)
        Dim note = Sent(calls, "WIN.PARTS.GOODS.IN")
        Assert.Equal({"P100", ""}, {note(9), note(20)})
    End Sub

    ''' <summary>
    ''' A mail order found only in the cleared file is closed without an update request.
    ''' </summary>
    <Fact>
    Public Sub ClosesAClearedMailOrderWithoutSendingItToTheLiveOrders()
        ' MO6 exists only in MAIL.ORDERS,CLEARED.
        TestItems.Put("MAIL.ORDERS,CLEARED", "MO6", "ONLINE")
        Dim messages As New List(Of String)
        Dim calls = Run("Shop Managers Toolkit", Function(p, d) If(d.StartsWith("WIN.RETAIL.MAILORDER.LIST"), DmsPurchaseOrderTests.Report("OrderýName", "MO6ýJ Bloggs"), Nothing),
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmRetailShopManagersToolkit0" : Press(f, "btnMailOrderProcessing")
                                Case "frmRetailMailOrderProcessing0" : Return PickFirst(f, "DmsReport1")
                                Case "frmRetailMailOrder0" : Press(f, "btnClose")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' The record is read through WIN.READ.ITEM from the cleared file.
        Assert.Contains(calls, Function(c) c.Key = "WIN.READ.ITEM" AndAlso c.Value.StartsWith("MAIL.ORDERS,CLEAREDþMO6"))
        ' No update is sent, so the closed order stays out of the live orders.
        Assert.DoesNotContain(calls, Function(c) c.Key = "WIN.RETAIL.MAIL.ORDER.UPDATE")
        Assert.Empty(messages)
    End Sub

    ''' <summary>A part reply whose fields 1-3 and the link fields 72 (file) and 73 (description) are filled.</summary>
    Private Shared Function PartWithLink(file As String, description As String) As String
        ' fields(72) has 73 elements, indexes 0 to 72; index 0 is field 1, so indexes 71 and 72
        ' are fields 72 and 73. Unset elements join as empty fields.
        Dim fields(72) As String
        fields(0) = "1" : fields(1) = "P100" : fields(2) = "Mirror" : fields(71) = file : fields(72) = description
        Return String.Join("þ", fields)
    End Function

    ''' <summary>
    ''' Loading a part lists its stored link in the links report, description first.
    ''' </summary>
    <Fact>
    Public Sub ListsTheLinksStoredWithTheLoadedPart()
        Dim messages As New List(Of String), links As New List(Of String)
        Run("Part Records", Function(p, d) If(p = "WIN.PARTS.GET.DETAIL", PartWithLink("fitting.pdf", "Fitting guide"), Nothing),
            Function(f, n)
                If n = 0 Then
                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p100"
                    Press(f, "btnUpdate")
                    Dim report = CType(DmsPurchaseOrderTests.Member(f, "rptLinks"), DmsReport)
                    For row = 0 To report.DataRowCount - 1
                        ' Column 0 holds the description and column 1 the file name.
                        links.Add(report.Item(row, 0) & "|" & report.Item(row, 1))
                    Next
                End If
                f.Close()
                Return True
            End Function, messages)
        Assert.Equal({"Fitting guide|fitting.pdf"}, links)
    End Sub

    ''' <summary>
    ''' Uploading a file whose name is already on the server stores it as wiring_1.txt and leaves
    ''' the earlier file as it was.
    ''' </summary>
    <Fact>
    Public Sub UploadsAPartFileBesideAnEarlierFileOfTheSameName()
        ' The server's files folder, where uploaded part files are stored.
        Dim server = IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerRootFolder(), "files\")
        ' The earlier file, already on the server under the same name.
        Call New clsDmsData().WriteFile(server & "wiring.txt", Text.Encoding.UTF8.GetBytes("earlier"))
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ' The local file to upload, same name, different content.
        IO.File.WriteAllText(IO.Path.Combine(folder, "wiring.txt"), "new")
        Dim messages As New List(Of String), linked = ""
        Run("Part Records", Function(p, d) If(p = "WIN.PARTS.GET.DETAIL", "1þP100þMirror", Nothing),
            Function(f, n)
                Select Case f.GetType().Name & n
                    Case "frmViewPart0"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtPartNo").Text = "p100"
                        Press(f, "btnUpdate")
                        ShowTab(f, "tabLinks")
                        ' btnUploadFile opens frmUploadFile, stepped in the next case before this
                        ' step goes on.
                        Press(f, "btnUploadFile")
                        ' Field 72 value 1 of the part is the file name the upload stored.
                        linked = Dms(f).data("Part", 72, 1)
                        f.Close()
                    Case "frmUploadFile0"
                        Dms(f).data("File", 1) = "Wiring diagram"
                        Dms(f).data("File", 2) = IO.Path.Combine(folder, "wiring.txt")
                        Press(f, "btnUpload")
                    Case Else : f.Close()
                End Select
                Return True
            End Function, messages)
        IO.Directory.Delete(folder, True)
        Assert.Equal("wiring_1.txt", linked)
        ' The earlier file keeps its content and the new one is written beside it.
        Assert.Equal("earlier", Text.Encoding.UTF8.GetString(New clsDmsData().ReadFile(server & "wiring.txt")))
        Assert.Equal("new", Text.Encoding.UTF8.GetString(New clsDmsData().ReadFile(server & "wiring_1.txt")))
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' After editing and deleting the first stock order parameter row, the row picked next is the
    ''' one edited, and the list saved holds Medium and Fastest.
    ''' </summary>
    <Fact>
    Public Sub EditsTheStockOrderParameterRowPickedAfterDeletingAnEditedOne()
        Dim messages As New List(Of String)
        Dim rows = {"Slowý1ý2ý3ý4ý5ý6ý7ý8ý9", "Mediumý1ý2ý3ý4ý5ý6ý7ý8ý9", "Fastý1ý2ý3ý4ý5ý6ý7ý8ý9"}
        Dim calls = Run("Stock Orders", Function(p, d)
                                            If p = "WIN.REPORT.POPULATE" AndAlso d.StartsWith("WIN.PARTS.STOCK.ORDER.PARAMS.GETþ") Then
                                                ' A report reply of the list's name, "1", the column
                                                ' names, ten column values and the three rows.
                                                Return "Listþ1þNameýS1ýS2ýC1ýC2ýA1ýA2ýSafetyýTopUpýWeeksþ" & String.Join("ý", Enumerable.Repeat("10", 10)) & "þ" & String.Join("þ", rows)
                                            End If
                                            Return If(p = "WIN.PARTS.STOCK.ORDER.PARAMS.SET", "1", Nothing)
                                        End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmStockOrderMain0" : Press(f, "btnParameters")
                                Case "frmStockOrderMain1"
                                    ' The parameters form is nested in the main screen, so it is
                                    ' found among all its children.
                                    Dim params = TalvoTia.frmDmsBaseWithMenu.GetAllChildren(f).OfType(Of frmStockOrderParameters).Single()
                                    Dim report = CType(DmsPurchaseOrderTests.Member(params, "rptParams"), DmsReport)
                                    ' Returning False waits, with the same n, until all three rows
                                    ' are in.
                                    If report.DataRowCount < 3 Then Return False
                                    DmsPurchaseOrderTests.DoubleClickRow(report, 0)
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(params, "txtDescription").Text = "Slower"
                                    Press(params, "btnUpdate")
                                    ' Slow was edited to Slower and is picked again to be deleted.
                                    DmsPurchaseOrderTests.DoubleClickRow(report, 0)
                                    Press(params, "btnDelete")
                                    ' After deleting row 0, row 1 is Fast, which is renamed
                                    ' Fastest.
                                    DmsPurchaseOrderTests.DoubleClickRow(report, 1)
                                    DmsPurchaseOrderTests.Child(Of DmsTextBox)(params, "txtDescription").Text = "Fastest"
                                    Press(params, "btnUpdate")
                                    Press(params, "btnClose")
                                    f.Close()
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        ' Slower is gone, Medium is untouched, and Fast is now Fastest.
        Assert.Equal("MediumýFastest", Sent(calls, "WIN.PARTS.STOCK.ORDER.PARAMS.SET")(0))
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' A mail order opened from a sale with a customer takes that customer's name and address.
    ''' </summary>
    <Fact>
    Public Sub AddressesAMailOrderToTheCustomerAlreadyOnTheSale()
        ' Customer C41 with ý-separated name parts in field 1 and the address in field 2.
        TestItems.Put("CUSTOMERS", "C41", "MrýJoeýBloggsþ12 High Street")
        Dim messages As New List(Of String), name = "", address = ""
        Dim calls = Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.DETAILS", "1þP100þMirrorþ1999þ1999þ20þA1þþþþ5þþþþ1200", Nothing),
            Function(f, n)
                Select Case f.GetType().Name & n
                    Case "FrmPartsSales0"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                        Dms(f).data("Part", 3) = "2"
                        Press(f, "BtnAddPart")
                        ' Field 25 value 1 of the invoice is the sale's customer.
                        Dms(f).data("PartsInvoice", 25, 1) = "C41"
                        ' Shift+F12, as the mail order button shows only with its licence.
                        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.F12 Or Keys.Shift)})
                        f.Close()
                    Case "frmPartsSalesMailOrder0"
                        ' Fields 5 and 6 of the mail order take the name and address from C41.
                        name = Dms(f).data("MailOrder", 5)
                        address = Dms(f).data("MailOrder", 6)
                        f.Close()
                    Case Else : f.Close()
                End Select
                Return True
            End Function, messages)
        Assert.Equal("MrýJoeýBloggs", name)
        Assert.Equal("12 High Street", address)
        ' The account check is sent the sale's total.
        Assert.Equal({"C41", "1", "4798"}, Sent(calls, "WIN.PARTS.CUSTOMER"))
    End Sub

    ''' <summary>
    ''' Accepting a mail order return fetches its credit document for printing and then deletes the
    ''' return.
    ''' </summary>
    <Fact>
    Public Sub PrintsTheDocumentOfAnAcceptedMailOrderReturn()
        Dim messages As New List(Of String)
        Dim calls = Run("Shop Managers Toolkit", Function(p, d)
                                                     ' The returns list is recognised by the request text
                                                     ' and gives one row, RT3 of MO6.
                                                     If p = "WIN.REPORT.POPULATE" AndAlso d.StartsWith("WIN.RETAIL.MAILORDER.RETURNS.REPORTþ") Then Return DmsPurchaseOrderTests.Report("Returns NoýOrder", "RT3ýMO6")
                                                     Return If(p = "WIN.RETAIL.MAILORDER.RETURNS.PROCESS", "1þCR77", Nothing)
                                                 End Function,
                        Function(f, n)
                            Select Case f.GetType().Name & n
                                Case "frmRetailShopManagersToolkit0" : Press(f, "btnMailOrderProcessing")
                                Case "frmRetailMailOrderProcessing0" : Press(f, "btnRefunds")
                                ' The returns list's report is named DmsReport; PickFirst waits
                                ' until it has rows.
                                Case "frmRetailMailOrderReturnsList0" : Return PickFirst(f, "DmsReport")
                                Case "frmRetailMailOrderReturn0" : Press(f, "btnAccept")
                                Case Else : f.Close()
                            End Select
                            Return True
                        End Function, messages)
        Assert.Equal("RT3", Sent(calls, "WIN.RETAIL.MAILORDER.RETURNS.PROCESS")(0))
        ' CR77, field 1 of the process reply, is fetched as a document.
        Assert.Equal("CR77", Sent(calls, "WIN.GETDOC")(2))
        ' The return is deleted after it is accepted.
        Assert.Equal({"RT3", "1"}, Sent(calls, "WIN.RETAIL.MAILORDER.RETURN.DELETE"))
    End Sub

    ''' <summary>
    ''' The daily check takes its part from TODAYS.DAILY.STOCK.TAKE and posts the count with DAILY
    ''' in the adjustment.
    ''' </summary>
    <Fact>
    Public Sub PostsTheCountsOfTheDailyStockCheckAsTheDailyCheck()
        ' The day's part for the daily check.
        TestItems.Put("PARAMETERS", "TODAYS.DAILY.STOCK.TAKE", "P100")
        Dim messages As New List(Of String)
        Dim calls = Run("Stock Check", Function(p, d)
                                           Select Case p
                                               Case "WIN.PARTS.GET.DETAIL" : Return "1þP100þMirror"
                                               Case "WIN.PARTS.STOCK.ADJ" : Return "1þSC4þDAILY"
                                           End Select
                                           Return Nothing
                                       End Function,
                        Function(f, n)
                            If n = 0 Then
                                ' The daily check button fills in the part, so only the quantity
                                ' is typed.
                                Press(f, "btnDailyCheck")
                                DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "txtQty").Text = "3"
                                Press(f, "btnCheck")
                            End If
                            f.Close()
                            Return True
                        End Function, messages)
        ' Unlike the ordinary stock check, field 4 of the adjustment holds DAILY.
        Assert.Equal({"1", "7", "P100", "3", "DAILY", "", "1"}, Sent(calls, "WIN.PARTS.STOCK.ADJ"))
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Ticking "already on order" on the customer order form marks the sale's line On Order.
    ''' </summary>
    <Fact>
    Public Sub NotesAPartOrderedForTheCustomerAsAlreadyOnOrderWhenTicked()
        Dim messages As New List(Of String), orderDate = ""
        ' Field 10 is 0 here where other tests send 5, and the sale then reports insufficient
        ' stock.
        Dim detail = "1þP100þMirrorþ1999þ1999þ20þA1þþþþ0þþþþ1200þþþþþþþ0"
        Run("Parts Sales", Function(p, d) If(p = "WIN.PARTS.DETAILS", detail, Nothing),
            Function(f, n)
                Select Case f.GetType().Name & n
                    Case "FrmPartsSales0"
                        DmsPurchaseOrderTests.Child(Of DmsTextBox)(f, "TxtPartNo").Text = "p100"
                        Dms(f).data("Part", 3) = "2"
                        Press(f, "BtnAddPart")
                        orderDate = Dms(f).data("PartsInvoice", 40, 1)
                        f.Close()
                    Case "frmCustomerOrder0"
                        ' The tick is made before confirming the customer order.
                        DmsPurchaseOrderTests.Child(Of DmsCheckBox)(f, "txtAlreadyOnOrder").Checked = True
                        Press(f, "btnConfirm")
                    Case Else : f.Close()
                End Select
                Return True
            End Function, messages)
        Assert.Contains("Insufficient Stock! Order Parts for Customer?", messages)
        ' Field 40 value 1 of the invoice notes the line as On Order.
        Assert.Equal("On Order", orderDate)
    End Sub
End Class
