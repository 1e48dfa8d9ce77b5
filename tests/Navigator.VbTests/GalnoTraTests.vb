' Drives the accounting screens through their menu rows against the shared DMS server fixture,
' scripting each form by reflection and checking the program calls and data the screens send. A
' test sets the user's privileges with Privileged, answers server programs through
' _server.Answering, and opens a row with OpenFromMenu while a driver from Drive runs a step
' function on each form that comes up. Called then pulls out the data a named program received,
' with report calls unwrapped. CallsOf packages the common "act once, then wait for one program
' call" pattern, Reconciling wraps the Cash Book reconciliation screens with a licence swapped in,
' and Cyronia wraps the purchase invoice allocation dialog. Tests that change the licence,
' parameters, culture or environment put them back in Finally blocks, and Dispose resets the
' privileges after each test.
Imports System.Reflection
Imports System.Windows.Forms
Imports GalnoTra
Imports Xunit

' GalnoTra (044): each opened through its menu row (the row's class and method), or
' from the screen that opens it in the code, against the DMS server stand-in; HMRC's VAT service
' is a listener on 127.0.0.1 whose address the DMS's MTD setup gives.
<Collection("DmsServer")>
Public Class GalnoTraTests
    Implements IDisposable
    ''' <summary>
    ''' Shared by every class in the DmsServer collection and injected by xUnit through the
    ''' constructor; each test opens its own Answering scope on it, and those scopes record the
    ''' calls the asserts read.
    ''' </summary>
    Private ReadOnly _server As DmsServerFixture

    Public Sub New(server As DmsServerFixture)
        _server = server
    End Sub

    ''' <summary>The user as a login with these privileges leaves it; the base forms' shared user made again.</summary>
    Private Shared Sub Privileged(ParamArray codes As String())
        ' The login comes first, so the privilege record written next lands on the user that login
        ' set up rather than being replaced by it.
        NavigatorMainWindowTests.LogInStaff7()
        ' The record is the role, a þ, then the codes joined by ý: Privileged("290") gives
        ' "Managerþ290", and Privileged() gives "Managerþ" because joining an empty array yields
        ' an empty string.
        Extensions.Global.DmsUser.PrivilegeRecord = "Managerþ" & String.Join("ý", codes)
        ' Sets frmDmsBase's static, non-public dmsuser property to Nothing by reflection, so forms
        ' opened from now on build it again from the record and licence just set instead of
        ' reusing an earlier one.
        GetType(TalvoTia.frmDmsBase).GetProperty("dmsuser", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the class after each test, so codes granted by one test (such as 290) do
        ' not reach the next.
        Privileged()
    End Sub

    ''' <summary>The row of this caption (under Accounts unless named), run as a click runs it (a form row shown modal, so the driver reaches it).</summary>
    Private Shared Sub OpenFromMenu(caption As String, Optional group As String = "Accounts")
        ' The menu is built for a new default User and disposed once the row has run; First throws
        ' if the group or caption is missing, so a renamed row fails loudly instead of opening
        ' nothing.
        Using menu = New DmsObjects.MainMenuBuilder(New DmsObjects.User()).Build()
            Dim item = menu.Elements.First(Function(g) g.Text = group).Elements.First(Function(i) i.Text = caption)
            ' A disabled row fails the test here, before any form or method runs.
            Assert.True(item.Enabled)
            ' The item's Tag holds the menu row as a seven-field tuple; only DllFile, ClassName
            ' and Method are used to open it.
            Dim row = CType(item.Tag, (Group As String, Caption As String, DllFile As String, ClassName As String, Method As String, Privilege As String, Licence As String))
            ' The assembly name is the DLL's file name without its extension, so a DllFile of
            ' Ledger.dll with class Ledger.frmX becomes "Ledger.frmX, Ledger"; passing True makes
            ' an unknown type throw instead of returning Nothing.
            Dim target = Activator.CreateInstance(Type.GetType(row.ClassName & ", " & IO.Path.GetFileNameWithoutExtension(row.DllFile), True))
            ' A row with no method is a form, shown modally so the driver can step it and disposed
            ' on return; any other row has its method called late-bound on the new instance.
            If row.Method = "" Then
                Using f = CType(target, Form)
                    f.ShowDialog()
                End Using
            Else
                CallByName(target, row.Method, CallType.Method)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Each step is posted with BeginInvoke to run on the form's UI thread after the message being
    ''' handled, and the shared driver is always told True; a False from stepOf closes the form
    ''' instead, which for a modal form returns from its ShowDialog.
    ''' </summary>
    Private Shared Function Drive(stepOf As Func(Of Form, Integer, Boolean), messages As List(Of String)) As ModalDialogs
        ' The True returned here is given before the posted step has run, so it never carries
        ' stepOf's answer; closing the form is the only way a step ends the run.
        Return DmsPurchaseOrderTests.Drive(Function(f, n)
                                               f.BeginInvoke(Sub()
                                                                 If Not stepOf(f, n) Then f.Close()
                                                             End Sub)
                                               Return True
                                           End Function, messages)
    End Function

    ''' <summary>
    ''' Finds the method whatever its visibility, so private handlers such as btnPost_Click can be
    ''' called with their usual sender and EventArgs; a misspelt name leaves GetMethod returning
    ''' Nothing and the call failing, and exceptions from the method arrive wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Function Run(f As Object, name As String, ParamArray args As Object()) As Object
        Return f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Function

    ''' <summary>
    ''' Single throws when no child or more than one child of that type name is open, so a test that
    ''' opens a screen twice must close the first copy before looking it up.
    ''' </summary>
    Private Shared Function Mdi(f As Form, name As String) As Form
        Return f.MdiChildren.Single(Function(c) c.GetType().Name = name)
    End Function

    ''' <summary>
    ''' Every screen used here derives from frmDmsBase; its dms object is how the tests read and set
    ''' record fields by record name and field number.
    ''' </summary>
    Private Shared Function Dms(f As Object) As DorleVo.clsDmsData
        Return CType(f, TalvoTia.frmDmsBase).dms
    End Function

    ''' <summary>
    ''' Takes the first recorded call that is either a direct call to prog or a report call whose
    ''' data starts with prog and þ; for report calls the name and separator are cut off, so
    ''' "WIN.SL.STATEMENTSþ1þ2" gives "1þ2". Nothing means prog was not called yet, which step
    ''' functions use to keep waiting.
    ''' </summary>
    Private Shared Function Called(answers As DmsServerFixture.ProgramAnswers, prog As String) As String
        ' A report asks for its rows through WIN.REPORT.POPULATE with the program's name first.
        Return answers.Calls.Where(Function(c) c.Key = prog OrElse c.Key.StartsWith("WIN.REPORT.POPULATE") AndAlso c.Value.StartsWith(prog & "þ")).
            Select(Function(c) If(c.Key = prog, c.Value, c.Value.Substring(prog.Length + 1))).FirstOrDefault()
    End Function

    ''' <summary>Opens the row; on the first step act(form) runs, later steps close the form once prog was called (or after the driver's time).</summary>
    Private Function CallsOf(caption As String, prog As String, act As Action(Of Form), Optional replies As Dictionary(Of String, String) = Nothing) As String
        ' acted makes act run exactly once, on the first step, whichever form that step is for.
        Dim messages As New List(Of String), acted = False
        Using answers = _server.Answering(If(replies, New Dictionary(Of String, String))),
              driver = Drive(Function(f, n)
                                 ' The single-line If runs all three statements only when acted is
                                 ' False, so the first step acts and stays open.
                                 If Not acted Then acted = True : act(f) : Return True
                                 ' Each later step keeps the form open while prog is still
                                 ' uncalled; once it has been called the step returns False and
                                 ' Drive closes the form.
                                 Return Called(answers, prog) Is Nothing
                             End Function, messages)
            OpenFromMenu(caption)
            ' Read after OpenFromMenu returns, so it is Nothing if the form closed before prog was
            ' called, and the caller's assert then fails on it.
            Return Called(answers, prog)
        End Using
    End Function

    <Fact>
    Public Sub ListsTheTransactionsOfASalesLedgerAccount()
        Privileged()
        Dim data = CallsOf("Sales Ledger", "WIN.SL.TRANSACTION.LIST", Sub(f)
                                                                           ' AccountEnquiry opens the account screen as an MDI
                                                                           ' child of the ledger form; setting the id and
                                                                           ' calling PopulateAccount takes the place of typing
                                                                           ' the account number.
                                                                           Run(f, "AccountEnquiry")
                                                                           Dim account = Mdi(f, "frmSalesLedgerAccount")
                                                                           Dms(account).data("SalesLedgerId", 1) = "C100"
                                                                           Run(account, "PopulateAccount")
                                                                       End Sub)
        Assert.Contains("C100", data)
    End Sub

    <Fact>
    Public Sub SendsCustomerStatementsForTheAccountRange()
        Privileged()
        Dim data = CallsOf("Sales Ledger", "WIN.SL.STATEMENTS", Sub(f)
                                                                     ' Statements opens its own MDI child, whose range
                                                                     ' record takes the first and last accounts in fields
                                                                     ' 1 and 2.
                                                                     Run(f, "Statements")
                                                                     Dim statements = Mdi(f, "frmSalesLedgerStatements")
                                                                     Dms(statements).data("range", 1) = "A100"
                                                                     Dms(statements).data("range", 2) = "A200"
                                                                     Run(statements, "SendStatements")
                                                                 End Sub)
        ' After splitting on þ, the range ends are the fifth and sixth fields (four are skipped),
        ' in the order typed.
        Assert.Equal({"A100", "A200"}, data.Split("þ"c).Skip(4).Take(2))
    End Sub

    <Fact>
    Public Sub PostsASupplierInvoiceWhoseNominalLinesMakeItsNet()
        Privileged()
        Dim data As String = Nothing
        ' Runs under en-GB culture so the nominal date copied into field 7 and the dates the
        ' screen parses use the day-first form.
        British(Sub() data = CallsOf("Purchase Ledger", "WIN.PL.POST.INVOICE",
                                     Sub(f)
                                         Run(f, "PostInvoice")
                                         Dim post = Mdi(f, "frmPurchaseLedgerInvoicePost")
                                         ' Supplier S200's invoice INV9, dated on the nominal date, of 120.00 with 20.00 VAT, all on nominal 5000.
                                         For Each v In {"4=S200", "5=INV9", "6=F1", "7=" & Dms(post).data("Invoice", 2), "8=12000", "9=2000"}
                                             ' Each "n=value" pair sets Invoice field n: "8=12000"
                                             ' is the 120.00 total and "9=2000" the 20.00 VAT,
                                             ' both in pence, and field 7 takes the date already
                                             ' in field 2.
                                             Dms(post).data("Invoice", CInt(v.Split("="c)(0))) = v.Split("="c)(1)
                                         Next
                                         Dms(post).data("Nominal", 1) = "5000"
                                         ' The nominal line of 10000 is the net: 12000 total less
                                         ' 2000 VAT, so the lines balance and the post can go
                                         ' through.
                                         Dms(post).data("Nominal", 2) = "10000"
                                         ' AddNominal moves the line from the Nominal record onto
                                         ' the invoice before the post button is run.
                                         Run(post, "AddNominal")
                                         Run(post, "btnPost_Click", Nothing, EventArgs.Empty)
                                     End Sub))
        Dim sent = data.Split("þ"c)
        ' Fields 4 to 6 of the posted data are the supplier, invoice number and the F1 value from
        ' fields 4 to 6 of the screen.
        Assert.Equal({"S200", "INV9", "F1"}, sent.Skip(3).Take(3))
        ' Fields 11 to 13 carry the added nominal line: code 5000, amount 10000 and a 1.
        Assert.Equal({"5000", "10000", "1"}, sent.Skip(10).Take(3))
        ' Fields 19 and 20 are checked as 1 and 7.
        Assert.Equal({"1", "7"}, sent.Skip(18).Take(2))
    End Sub

    <Fact>
    Public Sub StillShowsTheInvoiceAfterACancelledNominalPick()
        Privileged()
        Dim shown As String = Nothing, messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       ' The nominal search form that the search button
                                                       ' opens is dismissed through its btnSelectShortcut
                                                       ' button, the pick this test treats as cancelled.
                                                       If f.GetType().Name = "frmNominalCode" Then
                                                           CallByName(DmsPurchaseOrderTests.Member(f, "btnSelectShortcut"), "PerformClick", CallType.Method)
                                                           Return True
                                                       End If
                                                       Run(f, "PostInvoice")
                                                       Dim post = Mdi(f, "frmPurchaseLedgerInvoicePost")
                                                       ' The search button lives inside the txtNomCode
                                                       ' control, so it is reached through two Member
                                                       ' lookups; the form it opens is handled by the
                                                       ' branch above.
                                                       CallByName(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(post, "txtNomCode"), "btnNominalSearch"), "PerformClick", CallType.Method)
                                                       ' The invoice number is set after the search form
                                                       ' has gone, to check the screen still binds its
                                                       ' fields.
                                                       Dms(post).data("Invoice", 5) = "INV9"
                                                       ' The text shown in DmsTextBox4's inner MemoEdit1
                                                       ' must follow Invoice field 5.
                                                       shown = CType(DmsPurchaseOrderTests.Member(DmsPurchaseOrderTests.Member(post, "DmsTextBox4"), "MemoEdit1"), Control).Text
                                                       f.Close()
                                                       Return True
                                                   End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        Assert.Equal("INV9", shown)
    End Sub

    <Fact>
    Public Sub PicksTheSupplierOfTheInvoiceByName()
        Privileged()
        Dim picked As String = Nothing, messages As New List(Of String)
        ' The account search program answers with column names, a second field, then one row for
        ' S300.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.SEARCH.ACCOUNT", "AccountýNameþ10ý30þS300ýTYRE WORLD"}}),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       If f.GetType().Name = "frmAccountSearch" Then
                                                           ' Until the search table has rows nothing is
                                                           ' selected on this step.
                                                           If CType(DmsPurchaseOrderTests.Member(f, "DmsTable1"), DorleVo.DmsTable).RowCount = 0 Then Return False
                                                           ' Selecting row 1 picks the only result, S300, as a
                                                           ' user's row selection would.
                                                           Run(f, "DmsTable1_RowSelected", 1)
                                                           Return True
                                                       End If
                                                       Run(f, "PostInvoice")
                                                       Dim post = Mdi(f, "frmPurchaseLedgerInvoicePost")
                                                       Dim account = DmsPurchaseOrderTests.Member(post, "DmsAccountList1")
                                                       ' Typing TYRE and clicking search opens the account
                                                       ' search form, which the branch above answers.
                                                       CType(DmsPurchaseOrderTests.Member(account, "TextBox1"), Control).Text = "TYRE"
                                                       CallByName(DmsPurchaseOrderTests.Member(account, "btnSearch"), "PerformClick", CallType.Method)
                                                       ' Read after the search returns: Invoice field 4 is
                                                       ' the supplier the pick wrote back.
                                                       picked = Dms(post).data("Invoice", 4)
                                                       f.Close()
                                                       Return True
                                                   End Function, messages)
            OpenFromMenu("Purchase Ledger")
            ' The search request's first field is 2 and its second the typed text.
            Assert.StartsWith("2þTYRE", Called(answers, "WIN.SEARCH.ACCOUNT"))
        End Using
        Assert.Equal("S300", picked)
    End Sub

    <Fact>
    Public Sub PostsSupplierPayments()
        Privileged()
        Dim data = CallsOf("Purchase Ledger", "WIN.PL.PAYMENTS", Sub(f)
                                                                      ' Payments opens the payments screen, and
                                                                      ' PostPayments is run on it at once with whatever it
                                                                      ' loaded.
                                                                      Run(f, "Payments")
                                                                      Run(Mdi(f, "frmPurchaseLedgerPayments"), "PostPayments")
                                                                  End Sub)
        ' The second þ field of the posted data is split on ý and must be 7 then 1.
        Assert.Equal({"7", "1"}, data.Split("þ"c)(1).Split("ý"c))
    End Sub

    <Fact>
    Public Sub ReversesAJournalBatchAndPostsTheReversal()
        Privileged()
        Dim messages As New List(Of String)
        ' The reversal reply is a whole journal: two nominals, opposite amounts, flags and the
        ' batch reference on each line.
        Using answers = _server.Answering(New Dictionary(Of String, String) From {{"WIN.NL.REVERSE.BATCH", "20030þþ7000ý7100þ-100.00ý100.00þ1ý1þB55ýB55"}}),
              driver = Drive(Function(f, n)
                                 Select Case f.GetType().Name
                                     Case "frmNominalLedger"
                                         ' The ledger starts the reversal on its first step only,
                                         ' and any later step on it returns False, closing it.
                                         If n = 0 Then Run(f, "ReverseJournal")
                                         Return n = 0
                                     ' The reverse form takes batch B55 and its Reverse button is
                                     ' clicked; the journal it produces is shown next.
                                     Case "frmNominalReverseJournal" : Dms(f).data("Ref", 1) = "B55" : DmsPurchaseOrderTests.Child(Of Button)(f, "btnReverse").PerformClick()
                                     ' The journal screen is posted as it was filled from the
                                     ' reversal reply.
                                     Case "FrmNominalLedgerJournal" : DmsPurchaseOrderTests.Member(f, "btnPostJournal").PerformClick()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("Nominal Ledger")
            ' The reverse program gets just the batch reference typed.
            Assert.Equal("B55", Called(answers, "WIN.NL.REVERSE.BATCH"))
            ' The posted journal is the reversal reply exactly as returned, with two fields, 7 and
            ' 1, added at the end.
            Assert.Equal("20030þþ7000ý7100þ-100.00ý100.00þ1ý1þB55ýB55þ7þ1", Called(answers, "WIN.NL.JOURNAL.POST"))
        End Using
    End Sub

    ''' <summary>Runs act with dates typed and shown as the dealer's (British) users write them.</summary>
    Private Shared Sub British(act As Action)
        ' Culture is per thread; it is saved first and put back in Finally even if act throws, so
        ' later tests see the original culture.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            act()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>The Cash Book row's Reconcile on bank account 2, chosen as the user chooses it, with this licence; finish(screen) runs once it may act (False: done).</summary>
    Private Function Reconciling(screen As String, licence As String, answer As Func(Of String, String, String), finish As Func(Of Form, Boolean), messages As List(Of String)) As DmsServerFixture.ProgramAnswers
        ' The licence is swapped for the run and restored in Finally; Privileged runs after each
        ' change so the base forms rebuild their user with the licence in force.
        Dim saved = Extensions.Global.DmsUser.Licence
        Try
            Extensions.Global.DmsUser.Licence = licence
            Privileged()
            ' answers is returned to the caller, which reads its recorded Calls once every screen
            ' has closed.
            Using answers = _server.Answering(answer),
                  driver = Drive(Function(f, n)
                                     ' The bank chooser is answered with account 2 each time it
                                     ' appears, and its OK handler is run directly.
                                     If f.GetType().Name = "frmChooseCashBook" Then Dms(f).data("Bank", 1) = "2" : Run(f, "btnOk_Click", Nothing, EventArgs.Empty)
                                     ' Steps on any other form leave it open; only the Cash Book's
                                     ' own steps go further.
                                     If f.GetType().Name <> "frmCashBook" Then Return True
                                     ' The Cash Book's first step opens Reconcile; later steps
                                     ' pass the named MDI child to finish, whose False closes the
                                     ' Cash Book.
                                     If n = 0 Then Run(f, "Reconcile") : Return True
                                     Return finish(Mdi(f, screen))
                                 End Function, messages)
                ' The whole run, including every step, is under en-GB culture.
                British(Sub() OpenFromMenu("Cash Book"))
                Return answers
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            Privileged()
        End Try
    End Function

    <Fact>
    Public Sub CompletesTheBankReconciliationOnceNothingIsOutstanding()
        Dim messages As New List(Of String)
        ' Opening 1000.00 on day 20000, closing 1400.00 on day 20030, 250.00 and 150.00 cleared: nothing outstanding.
        Dim answers = Reconciling("frmCashBookReconciliation", "", Function(prog, data) If(prog = "WIN.CASH.BOOK.GET.CURRENT.BALANCE", "þ20000þ1000.00þ20030þ1400.00þþ250.00ý150.00", If(prog = "WIN.CASH.BOOK.COMPLETE.RECONCILIATION", "1", Nothing)),
                                  Function(rec)
                                      ' While field 4 of CashBookHeader is empty the balance reply
                                      ' has not been loaded, so the screen is left open.
                                      If Dms(rec).data("CashBookHeader", 4) = "" Then Return True
                                      ' Closing the loaded screen is the step after which the test
                                      ' expects the completion question among the messages.
                                      Run(rec, "btnClose_Click", Nothing, EventArgs.Empty)
                                      Return False
                                  End Function, messages)
        Assert.Contains("Complete Bank Reconciliation?", messages)
        ' After 01, bank 2 and 7, the call carries the opening day 20000, the closing day 20030
        ' and the closing balance 1400.00 from the balance reply.
        Assert.Equal("01þ2þ7þ20000þ20030þ1400.00", Called(answers, "WIN.CASH.BOOK.COMPLETE.RECONCILIATION"))
    End Sub

    <Fact>
    Public Sub MatchesAnOpenBankingLineToTheCashBook()
        Dim messages As New List(Of String)
        Dim answers = Reconciling("frmCashBookNewReconciliation", "OpenBanking",
                                  Function(prog, data)
                                      ' Only the opening and closing figures are given here; the
                                      ' transaction lists come from the two report replies below.
                                      If prog = "WIN.CASH.BOOK.GET.CURRENT.BALANCE" Then Return "þ20000þ1000.00þ20030þ1400.00"
                                      ' Report programs are matched on the data's start, since
                                      ' they come through the report populate call with their name
                                      ' first.
                                      If data.StartsWith("WIN.CASH.BOOK.GET.BANK.TRANSACTIONS") Then Return DmsPurchaseOrderTests.Report("LinkýClearedýRefýPayeeýAmount", "BT9ý20031ýFPýACMEý-125.50")
                                      If data.StartsWith("WIN.CASH.BOOK.GET.TRANSACTIONS") Then Return DmsPurchaseOrderTests.Report("IdýNom. DateýRefýDetailsýPaid OutýPaid InýBranchýNominalýKeyýDate ClearedýLink", "CB7ý20030ýCHQ1ýACME LTDý125.50")
                                      Return Nothing
                                  End Function,
                                  Function(rec)
                                      ' DataSource is read late-bound, so Count works on whatever
                                      ' list the report holds; an unloaded report keeps the screen
                                      ' open.
                                      Dim cashBook = DmsPurchaseOrderTests.Member(rec, "rptUnreconciled").DataSource
                                      If cashBook Is Nothing OrElse cashBook.Count = 0 Then Return True
                                      Run(rec, "rptBankTransactions_RowClicked", 0)
                                      Run(rec, "rptUnreconciled_RowSelected", 0)
                                      Return False
                                  End Function, messages)
        Dim sent = Called(answers, "WIN.CASH.BOOK.RECONCILE.TRANSACTION").Split("þ"c)
        ' Fields 7 to 9 of the reconcile call pair CB7 with the bank line's cleared day 20031 and
        ' its link BT9.
        Assert.Equal({"CB7", "20031", "BT9"}, sent.Skip(6).Take(3))
        ' Field 21 of the same call must be 1.
        Assert.Equal("1", sent(20))
    End Sub

    ' The Cash Book row opens the hub on the account chosen, whose statement-import flag
    ' then opens the new reconciliation.
    <Fact>
    Public Sub OpensTheNewReconciliationForTheChosenAccountThatImportsStatements()
        ' Turns on the statement-import parameter for bank 2 in the test items; Finally sets it
        ' back to empty.
        TestItems.Put("PARAMETERS", "BANK.STATEMENT.IMPORT.2.01", "1")
        Try
            Dim account = ""
            Reconciling("frmCashBookNewReconciliation", "", Function(prog, data) Nothing,
                        Function(rec)
                            ' Reads the account the new reconciliation was given; returning False
                            ' then closes the Cash Book at once.
                            account = CType(rec, frmCashBookNewReconciliation).BankAccount
                            Return False
                        End Function, New List(Of String))
            Assert.Equal("2", account)
        Finally
            TestItems.Put("PARAMETERS", "BANK.STATEMENT.IMPORT.2.01", "")
        End Try
    End Sub

    <Fact>
    Public Sub PrintsTheTillReconciliation()
        ' Grants privilege code 290 for this test only; Dispose takes it away again.
        Privileged("290")
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' The ledger's first step opens the till reconciliation; its
                                 ' other steps fall through to False and close it.
                                 If f.GetType().Name = "frmSalesLedger" AndAlso n = 0 Then Run(f, "btnTillRec_ItemClick", Nothing, Nothing) : Return True
                                 ' The till screen's first step runs its report; every other step
                                 ' returns False, closing that form.
                                 If f.GetType().Name = "frmTillReconciliation" AndAlso n = 0 Then Run(f, "btnReport_Click", Nothing, EventArgs.Empty) : Return True
                                 Return False
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
            ' The report is fetched through WIN.GETDOC with TILLREC in its data.
            Assert.Contains(answers.Calls, Function(c) c.Key = "WIN.GETDOC" AndAlso c.Value.Contains("TILLREC"))
        End Using
    End Sub

    <Fact>
    Public Sub ReadsTheCompanysVatQuarterForItsBoxes()
        Privileged()
        Dim quarter As String = Nothing
        ' act reads the Vat record as loaded when the screen first steps; the reply gives the
        ' summary program three day numbers, which must reach the record unchanged.
        Dim data = CallsOf("VAT Status", "WIN.VAT.SUMMARY.SCREEN", Sub(f) quarter = Dms(f).record("Vat").StringVal,
                           New Dictionary(Of String, String) From {{"WIN.VAT.SUMMARY.SCREEN", "20455þ20545þ20454"}})
        ' The summary program itself is called with 01 as its data.
        Assert.Equal("01", data)
        Assert.Equal("20455þ20545þ20454", quarter)
    End Sub

    <Fact>
    Public Sub SubmitsTheVatReturnToHmrcAndClosesThePeriod()
        Privileged()
        Const vrn = "123456789"
        ' The client's own app-data folder (its read cache, HMRC's grant) is a fresh one for this test.
        Dim root = IO.Path.Combine(IO.Path.GetTempPath(), "mtd-" & Guid.NewGuid().ToString("N")), xdg = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' A local HttpListener on a free port answers as HMRC's VAT service; the client learns its
        ' address only from the MTD setup reply below.
        Dim hmrc As New Net.HttpListener, hmrcUrl = $"http://127.0.0.1:{DmsServerFixture.FreePort()}", sent As String = Nothing
        hmrc.Prefixes.Add(hmrcUrl & "/")
        hmrc.Start()
        ' The loop runs on a pool thread: requests before any POST get the open obligation with
        ' period key 24A1, a POST is stored in sent and answered 201, and every reply from then on
        ' is the submission receipt.
        Task.Run(Sub()
                     While hmrc.IsListening
                         Try
                             Dim ctx = hmrc.GetContext()
                             Dim body = New IO.StreamReader(ctx.Request.InputStream).ReadToEnd()
                             ' sent is set before the reply is chosen, so the POST itself already
                             ' gets the receipt body.
                             If ctx.Request.HttpMethod = "POST" Then sent = body : ctx.Response.StatusCode = 201
                             Dim reply = If(sent Is Nothing, "{""obligations"":[{""start"":""2024-01-01"",""end"":""2024-03-31"",""due"":""2024-05-07"",""status"":""O"",""periodKey"":""24A1""}]}",
                                            "{""processingDate"":""2024-04-10T09:30:00Z"",""paymentIndicator"":""BANK"",""formBundleNumber"":""256660290587"",""chargeRefNumber"":""XM002610011594""}")
                             Dim bytes = Text.Encoding.UTF8.GetBytes(reply)
                             ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                             ctx.Response.Close()
                         Catch
                             Return
                         End Try
                     End While
                 End Sub)
        ' The DMS's MTD setup (HMRC's address), the branch's VAT number and the current report (boxes in pence, period as day numbers).
        Dim replies = Function(prog As String, data As String) As String
                          ' The MTD setup reply carries the listener's URL among its ý- and
                          ' þ-separated fields, with client id and secret values beside it.
                          If data.StartsWith("DMS.TEXTþMTD.SETUP") Then Return "ý" & hmrcUrl & "þ8400þýclientþýsecretþ0"
                          ' Each branch in the list has the same VAT number, the one the stored
                          ' grant below is keyed on.
                          If data.StartsWith("PARAMETERSþBRANCHES.ALL") Then Return "ýý" & vrn & "þýý" & vrn & "þýý" & vrn
                          ' Seventeen separators put the boxes in field 18, in pence: box 3 is
                          ' 100000 + 2000 = 102000 and box 5 is 102000 − 40000 = 62000, the figure
                          ' the period close must carry; the next field holds the period's start
                          ' and end days.
                          If prog = "WIN.VAT.CURRENT.REPORT" Then Return New String("þ"c, 17) & "100000ý2000ý102000ý40000ý62000ý500000ý200000ý0ý0þ20455ý20545þ42þþþ9876"
                          ' Saving the submission receipt answers 1; other programs get Nothing.
                          Return If(prog = "WIN.SAVE.HMRC.VATRETURN.SUBMISSION.RECEIPT", "1", Nothing)
                      End Function
        Dim messages As New List(Of String), submitted = False
        Try
            ' On Unix .NET resolves LocalApplicationData from XDG_DATA_HOME, so the token folder
            ' below lands under root and is deleted with it.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", root)
            Dim tokens = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DmsNavigator", "Hmrc") & IO.Path.DirectorySeparatorChar
            IO.Directory.CreateDirectory(tokens)
            ' A grant with read and write VAT scope is saved for the VAT number before the screens
            ' open, and Wait blocks until the file is written.
            Call New Navigator.Authentication.Oauth2.JsonTokenRepository(tokens).CreateTokenAsync(vrn, New Navigator.Authentication.Oauth2.Models.AccessToken With {.Token = "granted", .RefreshToken = "r1", .Scope = "read:vat write:vat"}).Wait()
            Using answers = _server.Answering(replies),
                  driver = Drive(Function(f, n)
                                     Select Case f.GetType().Name
                                         Case "frmVatReturn"
                                             ' The VAT Return form opens the MTD screen on its
                                             ' first step and is closed on any later one.
                                             If n = 0 Then Run(f, "OpenMakingTaxDigital")
                                             Return n = 0
                                         Case "FrmMakingTaxDigital" ' submits once HMRC's open obligation is shown
                                             ' submitted makes the submit button run once, only
                                             ' after the due date box shows the obligation fetched
                                             ' from the listener.
                                             If Not submitted AndAlso DmsPurchaseOrderTests.Child(Of Control)(f, "tbHmrcDueDate").Text <> "" Then submitted = True : DmsPurchaseOrderTests.Child(Of Button)(f, "BtnSubmitVatReturn").PerformClick()
                                         Case "FrmCloseVatPeriodDialog"
                                             ' The next period end is typed day-first, which the
                                             ' en-GB culture of this run reads as 30 June.
                                             DmsPurchaseOrderTests.Child(Of Control)(f, "tbNextPeriodEnd").Text = "30/06/24"
                                             DmsPurchaseOrderTests.Child(Of Button)(f, "btnClose").PerformClick()
                                     End Select
                                     ' Setting DialogResult on the modal declaration closes it
                                     ' with Yes.
                                     If f.Text = "Declaration" Then f.DialogResult = DialogResult.Yes
                                     ' The registration check form is closed by returning False;
                                     ' every other form is kept open.
                                     Return f.GetType().Name <> "FrmMtdRegistrationCheck"
                                 End Function, messages)
                British(Sub() OpenFromMenu("VAT Return"))
                ' The POST body must carry the period key of the obligation the listener offered.
                Assert.Contains("""periodKey"":""24A1""", sent)
                Dim close = Called(answers, "WIN.VAT.CLOSE.PERIOD").Split("þ"c)
                ' The period close carries 7, box 5's 62000 and the charge reference from the
                ' receipt.
                Assert.Equal({"7", "62000", "XM002610011594"}, close.Skip(1).Take(3))
                ' Fields 7 and 8 are the closed period's end day 20545 and the next period's end
                ' day.
                Assert.Equal({"20545", "20636"}, close.Skip(6).Take(2))
            End Using
        Finally
            ' Restores the environment before stopping the listener and removing the temp folder,
            ' which is only deleted if the run created it.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", xdg)
            hmrc.Close()
            If IO.Directory.Exists(root) Then IO.Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub CreatesTheAlisonExport()
        Privileged()
        Dim data = CallsOf("Alison Export", "WIN.CREATE.ALISON.EXPORT", Sub(f)
                                                                             ' Fields 1, 3 and 4 are filled and field 2 is left
                                                                             ' empty, so the data sent starts "3", empty, "6",
                                                                             ' "BM1".
                                                                             Dms(f).data("Alison", 1) = "3"
                                                                             Dms(f).data("Alison", 3) = "6"
                                                                             Dms(f).data("Alison", 4) = "BM1"
                                                                             ' The export button's handler is run directly;
                                                                             ' CallsOf then waits for the export program.
                                                                             Run(f, "DmsButton1_Click", Nothing, EventArgs.Empty)
                                                                         End Sub)
        Assert.StartsWith("3þþ6þBM1", data)
    End Sub

    <Fact>
    Public Sub AuthorisesAnInternalInvoiceFromTheManagersToolkit()
        Privileged()
        Dim messages As New List(Of String)
        ' Only the internal invoices report is answered, with a single row for INT1.
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("WIN.SL.INTERNAL.INVOICES.REPORT"), DmsPurchaseOrderTests.Report("A/C NoýInvoice NoýDateýValueýDetailsýNote", "INT1ý50012ý20030ý120.00ýVALETý"), Nothing)),
              driver = Drive(Function(f, n)
                                 ' The first step opens the authorise screen; its list fills on a
                                 ' later step.
                                 If n = 0 Then Run(f, "AuthoriseInternal") : Return True
                                 Dim internal = Mdi(f, "frmSalesLedgerAuthoriseInternal"), list = DmsPurchaseOrderTests.Member(internal, "DmsReport1")
                                 ' An empty or unloaded list keeps the form open for another step.
                                 If list.DataSource Is Nothing OrElse list.DataSource.Count = 0 Then Return True
                                 ' Row 0 is clicked before Authorise, so the clear names that row;
                                 ' returning False then closes the toolkit.
                                 Run(internal, "DmsReport1_RowClicked", 0)
                                 DmsPurchaseOrderTests.Member(internal, "btnAuthorise").PerformClick()
                                 Return False
                             End Function, messages)
            OpenFromMenu("Managers Toolkit", "Workshop")
            ' The clear call carries the clicked row's account and invoice numbers, then 7 and 1.
            Assert.Equal("INT1þ50012þ7þ1", Called(answers, "WIN.SL.INTERNAL.INVOICE.CLEAR"))
        End Using
    End Sub

    <Fact>
    Public Sub WritesAnEditedAccountOnceWithItsTermsWhenANewOneIsStartedAfterAnUpdate()
        Privileged()
        Dim messages As New List(Of String), writes As List(Of String) = Nothing
        ' Account C100 on terms type 2 of 15 days (stored as 2.15), saved once, then edited before a new account.
        Using answers = _server.Answering(Function(prog, data) If(prog = "WIN.SL.READ.ACCOUNT", "ACME LTDþþþþþþþþýý2.15", Nothing)),
              driver = Drive(Function(f, n)
                                 ' All the work is done on the first step; any later step closes
                                 ' the form.
                                 If n > 0 Then Return False
                                 Run(f, "AccountEnquiry")
                                 Dim account = Mdi(f, "frmSalesLedgerAccount"), from = 0
                                 ' Loads C100 and saves it with Update, then loads it again,
                                 ' renames it and clicks New, so the edited account is still
                                 ' unsaved when New is pressed.
                                 For Each save In {"BtnUpdate_Click", "BtnNew_Click"}
                                     Dms(account).data("SalesLedgerId", 1) = "C100"
                                     Run(account, "PopulateAccount")
                                     ' from is the call count just before the New click, so only
                                     ' writes made by New are counted.
                                     If save = "BtnNew_Click" Then Dms(account).data("SlAccount", 1) = "ACME LIMITED" : from = answers.Calls.Count
                                     Run(account, save, Nothing, EventArgs.Empty)
                                 Next
                                 writes = answers.Calls.Skip(from).Where(Function(c) c.Key = "WIN.SL.WRITE.ACCOUNT").Select(Function(c) c.Value).ToList()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
        End Using
        ' New must write the account exactly once, and that write must keep the terms value 2.15
        ' between value marks.
        Assert.Contains("ý2.15ý", Assert.Single(writes))
    End Sub

    <Fact>
    Public Sub RemovesTheBankOpenedAfterItsNameIsEdited()
        Privileged()
        Dim messages As New List(Of String)
        ' The banks report answers one bank, BANK1, for the setup screen's list.
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("WIN.NOMINAL.GET.BANKS"), DmsPurchaseOrderTests.Report("BankýNext Cheque", "BANK1ý60"), Nothing)),
              driver = Drive(Function(f, n)
                                 Select Case f.GetType().Name
                                     Case "frmNominalLedger"
                                         ' The first ledger step opens Setup; once the remove call
                                         ' is seen, the ledger closes on its next step.
                                         If n = 0 Then Run(f, "Setup") : Return True
                                         If Called(answers, "WIN.NOMINAL.REMOVE.BANK") IsNot Nothing Then Return False
                                         Dim setup = Mdi(f, "frmNominalLedgerSetup"), banks = DmsPurchaseOrderTests.Member(setup, "rptBanks")
                                         If banks.DataSource Is Nothing OrElse banks.DataSource.Count = 0 Then Return True
                                         ' Selecting row 0 opens the bank form for BANK1, handled
                                         ' by the case below.
                                         Run(setup, "rptBanks_RowSelected2", 0)
                                     Case "frmAddNewBank"
                                         ' The name field is edited to BANK2 before Delete, and
                                         ' the remove call must still name BANK1, the bank that
                                         ' was opened.
                                         Dms(f).data("NewBank", 2) = "BANK2"
                                         DmsPurchaseOrderTests.Child(Of Button)(f, "btnDelete").PerformClick()
                                 End Select
                                 Return True
                             End Function, messages)
            OpenFromMenu("Nominal Ledger")
            Assert.Equal("01þBANK1", Called(answers, "WIN.NOMINAL.REMOVE.BANK"))
        End Using
    End Sub

    <Fact>
    Public Sub AsksForTheBankLineOfTheNextCashBookLineAfterAMatch()
        Dim messages As New List(Of String)
        Dim answers = Reconciling("frmCashBookNewReconciliation", "OpenBanking",
                                  Function(prog, data)
                                      ' Same replies as the single-match test, except that the
                                      ' cash book list below has a second line, CB8, for the same
                                      ' 125.50.
                                      If prog = "WIN.CASH.BOOK.GET.CURRENT.BALANCE" Then Return "þ20000þ1000.00þ20030þ1400.00"
                                      If data.StartsWith("WIN.CASH.BOOK.GET.BANK.TRANSACTIONS") Then Return DmsPurchaseOrderTests.Report("LinkýClearedýRefýPayeeýAmount", "BT9ý20031ýFPýACMEý-125.50")
                                      ' The second cash book line makes both lines candidates for
                                      ' the one bank line.
                                      If data.StartsWith("WIN.CASH.BOOK.GET.TRANSACTIONS") Then Return DmsPurchaseOrderTests.Report("IdýNom. DateýRefýDetailsýPaid OutýPaid InýBranchýNominalýKeyýDate ClearedýLink", "CB7ý20030ýCHQ1ýACME LTDý125.50þCB8ý20030ýCHQ2ýACME LTDý125.50")
                                      Return Nothing
                                  End Function,
                                  Function(rec)
                                      Dim cashBook = DmsPurchaseOrderTests.Member(rec, "rptUnreconciled").DataSource
                                      ' Waits until both cash book lines are listed.
                                      If cashBook Is Nothing OrElse cashBook.Count < 2 Then Return True
                                      Run(rec, "rptBankTransactions_RowClicked", 0)
                                      ' Matches BT9 to CB7 as in the single-match test, before the
                                      ' second line is selected.
                                      Run(rec, "rptUnreconciled_RowSelected", 0)
                                      ' The second line's own dialog, if asked, is cancelled.
                                      rec.BeginInvoke(Sub() Application.OpenForms.OfType(Of frmCashBookTransaction)().FirstOrDefault()?.Close())
                                      Run(rec, "rptUnreconciled_RowSelected", 1)
                                      Return False
                                  End Function, messages)
        ' Bank line BT9 is matched to CB7 only, not to CB8 as well without asking.
        Assert.Single(answers.Calls, Function(c) c.Key = "WIN.CASH.BOOK.RECONCILE.TRANSACTION")
    End Sub

    ''' <summary>
    ''' Supplier S200's invoice of 120.00 with 20.00 VAT and these fields, whose Cyronia button opens the allocation of
    ''' goods-in lines GI1 (100.00) and GI2 (50.00); act(form) runs on that dialog once it has loaded and on each prompt
    ''' it opens (False: not ready). Returns the fields of the invoice handed back to the post.
    ''' </summary>
    Private Function Cyronia(fields As String(), act As Func(Of Form, Boolean)) As String()
        ' Privileges are reset here, so callers need not call Privileged themselves.
        Privileged()
        Dim invoice As String = Nothing, messages As New List(Of String)
        ' Two goods-in rows, GI1 for 100.00 and GI2 for 50.00, each with nothing invoiced and its
        ' whole value as balance; they answer any report whose data starts with
        ' WIN.PL.CYRONIA.GET.
        Dim lines = DmsPurchaseOrderTests.Report("LineýGI NoýOrder NoýParent GLýElementýDelivery Note RefýInvoice NoýBranchýDepartmentýDateýGoodsýInvoicedýBalanceýAllocatedýNoteýCost",
                                                 "1ýGI1ýýP1ýE1ýDN1ýý1ý20ý20030ý100.00ý0ý100.00ýýýþ2ýGI2ýýP1ýE1ýDN2ýý1ý20ý20030ý50.00ý0ý50.00ýýý")
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("WIN.PL.CYRONIA.GET"), lines, Nothing)),
              driver = DmsPurchaseOrderTests.Drive(Function(f, n)
                                                       Select Case f.GetType().Name
                                                           Case "frmPurchaseLedgerCyroniaPost"
                                                               ' The allocation dialog counts as loaded once
                                                               ' Invoice field 20 is filled; until then act is not
                                                               ' called.
                                                               If Dms(f).data("Invoice", 20) = "" Then Return False
                                                               Return act(f)
                                                           ' Prompts the dialog raises are handed to act as
                                                           ' well, so one act can answer both.
                                                           Case "frmDmsPopup" : Return act(f)
                                                       End Select
                                                       ' The main form acts only on its first step: open
                                                       ' posting, fill the invoice, then run the Cyronia
                                                       ' button.
                                                       If n > 0 Then Return True
                                                       Run(f, "PostInvoice")
                                                       Dim post = Mdi(f, "frmPurchaseLedgerInvoicePost")
                                                       ' fields are set after the defaults, so a field
                                                       ' named in both ends up with the caller's value.
                                                       For Each v In {"4=S200", "5=INV9", "6=F1", "7=" & Dms(post).data("Invoice", 2), "8=12000", "9=2000"}.Concat(fields)
                                                           Dms(post).data("Invoice", CInt(v.Split("="c)(0))) = v.Split("="c)(1)
                                                       Next
                                                       Run(post, "btnCyronia_Click", Nothing, EventArgs.Empty)
                                                       ' Read after btnCyronia_Click returns, i.e. once act
                                                       ' has finished with the dialog.
                                                       invoice = Dms(post).record("Invoice").StringVal
                                                       f.Close()
                                                       Return True
                                                   End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        ' Split on þ, so index 7 is field 8, the invoice value in pence.
        Return invoice.Split("þ"c)
    End Function

    <Fact>
    Public Sub KeepsTheInvoiceLinesWhenAWrongCyroniaAuthorityNumberIsTyped()
        Privileged()
        ' A write-off limit of 10 and an authority number placed after 21 separators, so in field
        ' 22; both are reset in Finally.
        TestItems.Put("PARAMETERS", "CYRONIA.WRITE.OFF", "10")
        TestItems.Put("PARAMETERS", "AUTHORITY.NUMBERS", New String("þ"c, 21) & "4321")
        Try
            ' The invoice has a nominal line of 60.00; writing off all the rest needs the authority number, and 1111 is not it.
            Dim invoice = Cyronia({"11=5000", "12=6000", "13=1"}, Function(f)
                                                                    If TypeOf f Is DorleVo.frmDmsPopup Then
                                                                        ' Types the wrong number 1111 and confirms it; other
                                                                        ' forms reaching act have their close handler run.
                                                                        DmsPurchaseOrderTests.Child(Of Control)(f, "TextBox1").Text = "1111"
                                                                        DmsPurchaseOrderTests.Child(Of DorleVo.DmsButton)(f, "btnOk").PerformClick()
                                                                    Else
                                                                        Run(f, "btnClose_Click", Nothing, EventArgs.Empty)
                                                                    End If
                                                                    Return True
                                                                End Function)
            ' The invoice value stays 12000 and fields 11 to 13 keep nominal 5000, 6000 and 1.
            Assert.Equal("12000", invoice(7))
            Assert.Equal({"5000", "6000", "1"}, invoice.Skip(10).Take(3))
        Finally
            TestItems.Put("PARAMETERS", "CYRONIA.WRITE.OFF", "")
            TestItems.Put("PARAMETERS", "AUTHORITY.NUMBERS", "")
        End Try
    End Sub

    <Fact>
    Public Sub LeavesTheGoodsInLineTheInvoiceAllocatesOutOfTheCyroniaSearch()
        ' The invoice already allocates 50.00 of GI1, so a search for "GI" lists GI2 alone.
        Dim shown As New List(Of String)
        ' Fields 15 and 17 put GI1 on the invoice with 5000 already allocated.
        Cyronia({"11=5000", "12=5000", "13=1", "15=GI1", "17=5000"}, Function(f)
                                                                          Dms(f).data("Search", 1) = "GI"
                                                                          ' Runs the search handler as typing in the box
                                                                          ' would.
                                                                          Run(f, "txtGiNo_DmsUpdated")
                                                                          ' Collects the GI No column of each row the search
                                                                          ' left in the report.
                                                                          shown.AddRange(CType(DmsPurchaseOrderTests.Member(f, "rptCyronia"), DorleVo.DmsReport).DataSource.Cast(Of DataRowView).Select(Function(r) CStr(r("GI No"))))
                                                                          f.Close()
                                                                          Return True
                                                                      End Function)
        Assert.Equal({"GI2"}, shown)
    End Sub

    <Fact>
    Public Sub AsksEachTimePayAllMeetsAHeldInvoice()
        Privileged()
        Dim messages As New List(Of String), total As String = Nothing
        ' Supplier S200's only open item, invoice INV1 of 50.00, is HELD.
        Using answers = _server.Answering(Function(prog, data) If(data.StartsWith("WIN.PL.PAYMENT.LIST"), DmsPurchaseOrderTests.Report("IdýRefýDateýDueýTypeýValueýOutstandingýAgeýStatusýPaidýTrans", "T1ýINV1ý20030ý20060ýINVý50.00ý50.00ý0ýHELDýýINV"), Nothing)),
              driver = Drive(Function(f, n)
                                 If n = 0 Then Run(f, "Payments")
                                 Dim payments = Mdi(f, "frmPurchaseLedgerPayments"), list = DmsPurchaseOrderTests.Member(payments, "rptTransactions")
                                 ' The first step opens payments, loads S200 and waits for the
                                 ' list.
                                 If n = 0 Then Dms(payments).data("Account", 1) = "S200" : Run(payments, "populateAccount") : Return True
                                 ' An unloaded list keeps the screen open for another step.
                                 If list.DataSource Is Nothing OrElse list.DataSource.Count = 0 Then Return True
                                 ' Pay All, then Pay All again to undo it; each HELD prompt is answered Yes.
                                 DmsPurchaseOrderTests.Member(payments, "btnPayAll").PerformClick()
                                 DmsPurchaseOrderTests.Member(payments, "btnPayAll").PerformClick()
                                 ' Account field 3 is read after both clicks; returning False then
                                 ' closes the ledger.
                                 total = Dms(payments).data("Account", 3)
                                 Return False
                             End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        ' One HELD prompt per Pay All click, so the second click asks again rather than undoing
        ' silently.
        Assert.Equal({"This Invoice is HELD, Pay anyway?", "This Invoice is HELD, Pay anyway?"}, messages)
        ' Paying the held invoice and then undoing it leaves the total at 0.
        Assert.Equal("0", total)
    End Sub

    <Fact>
    Public Sub TakesOnlyTheLastDiscountEnteredOffTheTotal()
        Privileged()
        Dim messages As New List(Of String), total As String = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' The whole test runs on one step, and returning False then
                                 ' closes the ledger.
                                 Run(f, "Payments")
                                 Dim payments = Mdi(f, "frmPurchaseLedgerPayments")
                                 ' A discount of 5.00 typed, then corrected to 3.00.
                                 For Each discount In {"5.00", "3.00"}
                                     ' Each Text assignment is a separate edit of the same
                                     ' discount box.
                                     CType(DmsPurchaseOrderTests.Member(payments, "DmsTextBox5"), DorleVo.DmsTextBox).Text = discount
                                 Next
                                 total = Dms(payments).data("Account", 3)
                                 Return False
                             End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        ' 3.00 is −300 in pence; had both discounts been taken the total would be −800.
        Assert.Equal("-300", total)
    End Sub

    <Fact>
    Public Sub PutsNoVatOnAnOrderInvoiceFromASupplierThatPaysNone()
        Privileged()
        Dim messages As New List(Of String), vat As String = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 Run(f, "PostPoInvoice")
                                 Dim post = Mdi(f, "frmPurchaseLedgerPoPost")
                                 ' The supplier's account field 9 value 12 is set (an EC import), and an invoice of 120.00 is entered.
                                 Dms(post).data("Account", 9, 12) = "1"
                                 CType(DmsPurchaseOrderTests.Member(post, "txtInvoiceValue"), DorleVo.DmsTextBox).Text = "120.00"
                                 ' The VAT field is read straight after the value is typed, with
                                 ' no post.
                                 vat = Dms(post).data("PlInvoice", 4)
                                 Return False
                             End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        Assert.Equal("0", vat)
    End Sub

    <Fact>
    Public Sub PostsAPurchaseJournalWithEachReferenceOnItsOwnNominalLineAfterALineIsRemoved()
        Privileged()
        Dim data = CallsOf("Nominal Ledger", "WIN.PL.POST.INVOICE",
                           Sub(f)
                               Run(f, "PurchaseJournal")
                               Dim journal = Mdi(f, "frmPurchaseLedgerJournal")
                               ' No F1 value is set here, unlike the invoice post test.
                               For Each v In {"4=S200", "5=INV9", "7=" & Dms(journal).data("Invoice", 2), "8=12000", "9=2000"}
                                   Dms(journal).data("Invoice", CInt(v.Split("="c)(0))) = v.Split("="c)(1)
                               Next
                               ' Lines 5000 (REFA) and 5100 (REFB); the first is removed and 7000 (REFC) makes up the net.
                               For Each line In {"5000=4000=REFA", "5100=6000=REFB", "", "7000=4000=REFC"}
                                   ' The empty entry selects row 1 of the nominal table, which
                                   ' removes the first line, REFA, before REFC is added.
                                   If line = "" Then Run(journal, "tableNominal_RowSelected", 1) : Continue For
                                   For i = 1 To 3
                                       ' Each entry's code, amount and reference go into Nominal
                                       ' fields 1 to 3 before Add.
                                       Dms(journal).data("Nominal", i) = line.Split("="c)(i - 1)
                                   Next
                                   Run(journal, "btnAdd_Click", Nothing, EventArgs.Empty)
                               Next
                               Run(journal, "btnPost_Click", Nothing, EventArgs.Empty)
                           End Sub)
        ' Fields 11 to 14 hold the kept lines' codes, amounts, a 1 each and references as ý lists,
        ' so REFB stays with 5100 and REFC with 7000; 6000 + 4000 is the 10000 net.
        Assert.Equal({"5100ý7000", "6000ý4000", "1ý1", "REFBýREFC"}, data.Split("þ"c).Skip(10).Take(4))
    End Sub

    <Fact>
    Public Sub LetsTheUserRetryOrCancelAnInvoiceImportWhoseFileIsGone()
        Privileged()
        Dim buttons As Boolean() = Nothing, messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' This bar item opens the invoice import screen as an MDI child.
                                 Run(f, "BarButtonItem2_ItemClick_1", Nothing, Nothing)
                                 Dim import = Mdi(f, "frmPurchaseLedgerImportInvoices")
                                 ' Field 1 takes the value of clsDmsData.Date().
                                 Dms(import).data("Data", 1) = DorleVo.clsDmsData.Date()
                                 ' A fresh GUID path in temp, so the file to import is not there.
                                 Dms(import).data("Data", 6) = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
                                 Try
                                     Run(import, "btnImport_Click", Nothing, EventArgs.Empty)
                                 Catch ex As TargetInvocationException ' the failed read is still reported as before
                                 End Try
                                 ' Both Import and Cancel must stay enabled after the failed
                                 ' import, so the user can retry or cancel.
                                 buttons = {CType(DmsPurchaseOrderTests.Member(import, "btnImport"), Control).Enabled, CType(DmsPurchaseOrderTests.Member(import, "btnCancel"), Control).Enabled}
                                 Return False
                             End Function, messages)
            OpenFromMenu("Purchase Ledger")
        End Using
        Assert.Equal({True, True}, buttons)
    End Sub

    <Fact>
    Public Sub ClearsNoOtherInvoiceWhenAuthoriseIsPressedAgainAfterAClear()
        Privileged()
        Dim messages As New List(Of String), cleared = False, pressed = 0
        ' INT1 and INT2 are listed; once INT1 is cleared the list holds INT2 alone, in INT1's row.
        Using answers = _server.Answering(Function(prog, data)
                                              ' cleared flips on the first clear call, so later
                                              ' list reloads return only INT2.
                                              If prog = "WIN.SL.INTERNAL.INVOICE.CLEAR" Then cleared = True
                                              If Not data.StartsWith("WIN.SL.INTERNAL.INVOICES.REPORT") Then Return Nothing
                                              ' Before the clear the list is INT1 then INT2; after
                                              ' it INT2 alone, which now sits in row 0.
                                              Return DmsPurchaseOrderTests.Report("A/C NoýInvoice NoýDateýValueýDetailsýNote", If(cleared, "", "INT1ý50012ý20030ý120.00ýVALETýþ") & "INT2ý50013ý20030ý80.00ýVALETý")
                                          End Function),
              driver = Drive(Function(f, n)
                                 If n = 0 Then Run(f, "AuthoriseInternal") : Return True
                                 Dim internal = Mdi(f, "frmSalesLedgerAuthoriseInternal"), list = DmsPurchaseOrderTests.Member(internal, "DmsReport1")
                                 If list.DataSource Is Nothing OrElse list.DataSource.Count = 0 Then Return True
                                 ' Only the first press follows a row click; a second press waits
                                 ' until the reloaded list holds one row.
                                 If pressed = 0 Then
                                     Run(internal, "DmsReport1_RowClicked", 0)
                                 ElseIf list.DataSource.Count <> 1 Then
                                     Return True
                                 End If
                                 ' Pressed again, without a row clicked, once the list was reloaded.
                                 DmsPurchaseOrderTests.Member(internal, "btnAuthorise").PerformClick()
                                 pressed += 1
                                 ' The second press returns False and closes the toolkit.
                                 Return pressed < 2
                             End Function, messages)
            OpenFromMenu("Managers Toolkit", "Workshop")
            ' Exactly one clear call, for INT1, however often Authorise was pressed.
            Assert.Equal({"INT1þ50012þ7þ1"}, answers.Calls.Where(Function(c) c.Key = "WIN.SL.INTERNAL.INVOICE.CLEAR").Select(Function(c) c.Value))
        End Using
    End Sub

    <Fact>
    Public Sub BringsTheAccountEnquiryBackWhenAReopenedReceiptPostingIsClosed()
        Privileged()
        Dim messages As New List(Of String), enquiry As Form = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 ' All actions run on the first step; later steps close the
                                 ' ledger.
                                 If n > 0 Then Return False
                                 ' Receipt posting closed brings the enquiry back; the enquiry is closed, and the receipt posting opened and closed again.
                                 Run(f, "ReceiptPosting")
                                 ' Closing the receipt posting brings the enquiry back, which is
                                 ' then closed as well.
                                 Mdi(f, "frmSalesLedgerCash").Close()
                                 Mdi(f, "frmSalesLedgerAccount").Close()
                                 Run(f, "ReceiptPosting")
                                 Mdi(f, "frmSalesLedgerCash").Close()
                                 ' Looks for a live enquiry after the second receipt posting
                                 ' closes.
                                 enquiry = f.MdiChildren.FirstOrDefault(Function(c) c.GetType().Name = "frmSalesLedgerAccount" AndAlso Not c.IsDisposed)
                                 Return True
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
        End Using
        Assert.NotNull(enquiry)
    End Sub

    <Fact>
    Public Sub WritesTheEditedAddressOfTheLoadedAccountWhenANewOneIsStarted()
        Privileged()
        Dim messages As New List(Of String), writes As List(Of String) = Nothing
        ' Account C100 with no address yet, and its transactions, of which the last row holds the totals.
        Using answers = _server.Answering(Function(prog, data)
                                              ' The account read returns a name and no address
                                              ' fields.
                                              If prog = "WIN.SL.READ.ACCOUNT" Then Return "ACME LTD"
                                              ' The transaction list's last row is a totals row
                                              ' with no date or ref.
                                              Return If(data.StartsWith("WIN.SL.TRANSACTION.LIST"), DmsPurchaseOrderTests.Report("DateýRefýDetailsýDebitýCreditýBalance", "20030ýINV1ýVALETý120.00ýý120.00þýýTOTALý120.00ý0.00ý120.00"), Nothing)
                                          End Function),
              driver = Drive(Function(f, n)
                                 If n = 0 Then Run(f, "AccountEnquiry")
                                 Dim account = Mdi(f, "frmSalesLedgerAccount")
                                 ' The first step opens the enquiry and loads C100; later steps
                                 ' wait for the address link.
                                 If n = 0 Then Dms(account).data("SalesLedgerId", 1) = "C100" : Run(account, "PopulateAccount") : Return True
                                 ' Once the account's address is linked, the address is edited and New is clicked.
                                 If writes IsNot Nothing Then Return False
                                 ' SlAccount field 2, value 1 is empty until the account's address
                                 ' is linked.
                                 If Dms(account).data("SlAccount", 2, 1) = "" Then Return True
                                 Dms(account).data("ADDRESS*", 1) = "1 HIGH STREET"
                                 Run(account, "BtnNew_Click", Nothing, EventArgs.Empty)
                                 ' Collects every address item written, from the start of the run.
                                 writes = answers.Calls.Where(Function(c) c.Key = "WIN.WRITE.ITEM" AndAlso c.Value.StartsWith("ADDRESSESþ")).Select(Function(c) c.Value).ToList()
                                 Return True
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
        End Using
        Assert.Contains(writes, Function(w) w.Contains("1 HIGH STREET"))
    End Sub

    <Fact>
    Public Sub AddsTheInvoiceValueWithItsPenceToTheBatchTotal()
        Privileged()
        Dim total As String = Nothing, messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If n > 0 Then Return False
                                 Run(f, "InvoicePosting")
                                 Dim invoice = Mdi(f, "frmSalesLedgerInvoice")
                                 ' Account C100's invoice of 120.45, dated on the nominal date, all on nominal 4000.
                                 For Each v In {"1=C100", "2=" & Dms(invoice).data("Batch", 1), "3=12045", "10=4000", "11=12045"}
                                     ' Fields 3 and 11 hold 12045, 120.45 in pence, on nominal
                                     ' 4000; field 2 copies the batch date.
                                     Dms(invoice).data("Invoice", CInt(v.Split("="c)(0))) = v.Split("="c)(1)
                                 Next
                                 Run(invoice, "BtnPost_Click", Nothing, EventArgs.Empty)
                                 ' The batch total is read straight after posting.
                                 total = Dms(invoice).data("BatchTot", 1)
                                 Return True
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
        End Using
        ' No message may appear, and the total must keep the 45 pence.
        Assert.Empty(messages)
        Assert.Equal("12045", total)
    End Sub

    <Fact>
    Public Sub TellsTheUserACashEntryPostedBeforeItsAllocationWasNotAdded()
        Privileged()
        Dim messages As New List(Of String)
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If n > 0 Then Return False
                                 Run(f, "ReceiptPosting")
                                 Dim cash = Mdi(f, "frmSalesLedgerCash")
                                 ' Account C100 and 5000 are filled, with no allocation made,
                                 ' before posting.
                                 Dms(cash).data("SlCash", 1) = "C100"
                                 Dms(cash).data("SlCash", 2) = "5000"
                                 Run(cash, "btnPost_Click", Nothing, EventArgs.Empty)
                                 Return True
                             End Function, messages)
            OpenFromMenu("Sales Ledger")
        End Using
        ' Exactly one message, and it starts with the warning that the entry was not added.
        Assert.StartsWith("Cash entry was not added", Assert.Single(messages))
    End Sub

    <Fact>
    Public Sub TellsTheUserWhenTheUnreconciledDirectDebitReportFails()
        Dim saved = Extensions.Global.DmsUser.Licence, messages As New List(Of String)
        Try
            ' The licence value is set for this test and restored in Finally, with Privileged
            ' after each change.
            Extensions.Global.DmsUser.Licence = "RIVERVALE"
            Privileged()
            ' The stand-in answers the report program with nothing, as a failed report does.
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = Drive(Function(f, n)
                                     ' The direct debit screen stays open until a message arrives
                                     ' or its step count reaches 50.
                                     If f.GetType().Name = "frmUnreconciledDD" Then Return messages.Count = 0 AndAlso n < 50
                                     Run(f, "ImportInvoices")
                                     ' The button opens the unreconciled direct debit screen from
                                     ' the import screen.
                                     Run(Mdi(f, "frmSalesLedgerImportInvoices"), "btnUnreconciled_Click", Nothing, EventArgs.Empty)
                                     Return False
                                 End Function, messages)
                OpenFromMenu("Sales Ledger")
                Assert.NotNull(Called(answers, "WIN.SL.REPORT.UNRECONCILED.DD"))
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            Privileged()
        End Try
        Assert.Contains("The unreconciled direct debit report could not be loaded.", messages)
    End Sub

    <Fact>
    Public Sub KeepsTheSage200OffsetWhenItsPromptIsCancelled()
        Dim saved = Extensions.Global.DmsUser.Licence, messages As New List(Of String), failed As Exception = Nothing
        Try
            Extensions.Global.DmsUser.Licence = "Sage200"
            Privileged()
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = Drive(Function(f, n)
                                     ' Every popup is cancelled, as the user would cancel the
                                     ' offset prompt.
                                     If f.GetType().Name = "frmDmsPopup" Then DmsPurchaseOrderTests.Child(Of DorleVo.DmsButton)(f, "btnCancel").PerformClick() : Return True
                                     ' The Customer job type has no offset yet, so its prompt starts empty.
                                     Try
                                         ' Row 1 is the job type with no offset; Run's reflection
                                         ' wraps any exception.
                                         Run(f, "tblWorksCategories_RowSelected", 1)
                                     Catch ex As Exception
                                         ' The inner exception is kept, so failed holds the
                                         ' handler's own error.
                                         failed = If(ex.InnerException, ex)
                                     End Try
                                     Return False
                                 End Function, messages)
                OpenFromMenu("Sage 200 Setup")
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            Privileged()
        End Try
        ' Cancelling must raise nothing.
        Assert.Null(failed)
    End Sub

    <Fact>
    Public Sub SavesNoEmptySageCodeToIgnoreWhenItsPromptIsCancelled()
        Privileged()
        Dim saved = Extensions.Global.DmsUser.Licence, messages As New List(Of String)
        ' Code 4000 is already ignored.
        Dim codes As New DorleVo.clsDmsData
        ' Writes 4000 as the one ignored code before the setup opens.
        codes.createrecord("Ignore", "PARAMETERS", "SAGE.NOMINAL.CODES.TO.IGNORE", DorleVo.clsDmsData.ReadAction.ReadRecord)
        codes.data("Ignore", 1) = "4000"
        codes.WriteRecord("Ignore")
        Try
            Extensions.Global.DmsUser.Licence = "Sage"
            Privileged()
            Using answers = _server.Answering(New Dictionary(Of String, String)),
                  driver = Drive(Function(f, n)
                                     ' The code prompt is cancelled, so nothing is typed.
                                     If f.GetType().Name = "frmDmsPopup" Then DmsPurchaseOrderTests.Child(Of DorleVo.DmsButton)(f, "btnCancel").PerformClick() : Return True
                                     DmsPurchaseOrderTests.Child(Of DorleVo.DmsButton)(f, "btnNomIgnore").PerformClick()
                                     ' Save runs after the cancelled prompt; the stored list must
                                     ' not gain an empty value.
                                     DmsPurchaseOrderTests.Child(Of DorleVo.DmsButton)(f, "btnSave").PerformClick()
                                     Return True
                                 End Function, messages)
                OpenFromMenu("Sage Setup")
            End Using
        Finally
            Extensions.Global.DmsUser.Licence = saved
            Privileged()
        End Try
        ' Re-reads the parameter after the run to see what was saved.
        codes.createrecord("Ignore", "PARAMETERS", "SAGE.NOMINAL.CODES.TO.IGNORE", DorleVo.clsDmsData.ReadAction.ReadRecord)
        Assert.Equal("4000", codes.record("Ignore").StringVal)
    End Sub

    <Fact>
    Public Sub KeepsTheRecurringJournalPostOpenWhenNoPostingDateIsEntered()
        Privileged()
        Dim messages As New List(Of String), closed As Boolean? = Nothing
        Using answers = _server.Answering(New Dictionary(Of String, String)),
              driver = Drive(Function(f, n)
                                 If f.GetType().Name <> "frmNominalLedger" OrElse n > 0 Then Return False
                                 Run(f, "PostRecurringJournals")
                                 Dim post = Mdi(f, "frmNominalLedgerRecurringJournalPost")
                                 ' Posting with no date entered.
                                 Run(post, "btnPost_Click", Nothing, EventArgs.Empty)
                                 ' Read straight after the post; False means the screen stayed
                                 ' open.
                                 closed = post.IsDisposed
                                 Return False
                             End Function, messages)
            OpenFromMenu("Nominal Ledger")
        End Using
        Assert.Contains("Please enter a posting date.", messages)
        Assert.False(closed)
    End Sub

    <Fact>
    Public Sub KeepsTheMatchingOpenWhenTheServerRefusesTheLink()
        Privileged()
        Dim messages As New List(Of String), closed As Boolean? = Nothing
        Using answers = _server.Answering(Function(prog, data)
                                              ' The linked report gives T1 for 100.00 and T2 for
                                              ' −100.00, the unlinked one T3 for 25.00.
                                              If data.StartsWith("WIN.NOMINAL.TRANSACTIONS.") Then Return DmsPurchaseOrderTests.Report("#ýAmount", If(data.StartsWith("WIN.NOMINAL.TRANSACTIONS.LINKED"), "T1ý100.00þT2ý-100.00", "T3ý25.00"))
                                              ' The link program refuses with 0 and its reason.
                                              Return If(prog = "WIN.NOMINAL.LINK.TRANSACTIONS", "0þPeriod closed", Nothing)
                                          End Function),
              driver = Drive(Function(f, n)
                                 ' Once closed is set, the ledger closes on its next step.
                                 If f.GetType().Name <> "frmNominalLedger" OrElse closed IsNot Nothing Then Return False
                                 If n = 0 Then Run(f, "btnLinkNominal_ItemClick", Nothing, Nothing)
                                 Dim matching = Mdi(f, "frmNominalLedgerUnlinkedMatching"), linked = DmsPurchaseOrderTests.Member(matching, "tblLinked")
                                 ' The first step opens matching and retrieves; later steps wait
                                 ' for the linked list.
                                 If n = 0 Then Run(matching, "btnRetrieve_Click", Nothing, EventArgs.Empty)
                                 If linked.DataSource Is Nothing OrElse linked.DataSource.Count = 0 Then Return True
                                 Run(matching, "btnPost_Click", Nothing, EventArgs.Empty)
                                 ' Read after post; the refusal must leave the screen open.
                                 closed = matching.IsDisposed
                                 Return False
                             End Function, messages)
            OpenFromMenu("Nominal Ledger")
        End Using
        ' The reason from the refusal is shown after "Error: ".
        Assert.Contains("Error: Period closed", messages)
        Assert.False(closed)
    End Sub

    <Fact>
    Public Sub AllocatesEachAmountTypedInTheCyroniaGridToItsOwnGoodsInLine()
        ' 30.00 is typed into GI1's Allocated cell and the user moves down to GI2; then a search for "GI2" shows GI2
        ' alone, as the grid's first row though it is the second line, and 20.00 typed into its Allocated cell, the
        ' focus moving on to the Note cell, allocates it to GI2 (line index 1) beside GI1's (line index 0).
        Dim allocation As String() = Nothing
        Cyronia(New String() {}, Function(f)
                                     ' GridView1 of the report is driven directly, as cell edits
                                     ' would be.
                                     Dim view = CType(DmsPurchaseOrderTests.Member(f, "rptCyronia"), DorleVo.DmsReport).GridView1
                                     view.FocusedRowHandle = 0
                                     view.FocusedColumn = view.Columns("Allocated")
                                     ' Row 0 is GI1; 30 goes into its Allocated cell before focus
                                     ' moves to row 1.
                                     view.SetRowCellValue(0, "Allocated", "30")
                                     view.FocusedRowHandle = 1
                                     Dms(f).data("Search", 1) = "GI2"
                                     ' After the GI2 search the grid shows GI2 alone, in row 0.
                                     Run(f, "txtGiNo_DmsUpdated")
                                     view.FocusedColumn = view.Columns("Allocated")
                                     ' Row 0 is now GI2, so this 20 must go to line index 1, not
                                     ' to GI1.
                                     view.SetRowCellValue(0, "Allocated", "20")
                                     ' Moving focus to Note finishes the edit of the Allocated
                                     ' cell.
                                     view.FocusedColumn = view.Columns("Note")
                                     ' Invoice fields 15, 17 and 21 are read before the dialog
                                     ' closes.
                                     allocation = {Dms(f).data("Invoice", 15), Dms(f).data("Invoice", 17), Dms(f).data("Invoice", 21)}
                                     f.Close()
                                     Return True
                                 End Function)
        ' GI1 and GI2 with 3000 and 2000 (30.00 and 20.00 in pence) at line indexes 0 and 1.
        Assert.Equal({"GI1ýGI2", "3000ý2000", "0ý1"}, allocation)
    End Sub
End Class
