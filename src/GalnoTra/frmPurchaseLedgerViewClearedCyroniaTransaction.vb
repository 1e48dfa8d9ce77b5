''' <summary>
''' Shows one cleared transaction fetched by reference. The constructor puts the reference in a
''' "tmp" record and stores the program's result in the "Item" record, which must exist before the
''' Load handler reads it. On load, two grids are filled from different field ranges of "Item". The
''' goods and analyse buttons both key on field 1 of "Item".
''' </summary>
Public Class frmPurchaseLedgerViewClearedCyroniaTransaction
    Public Sub New(ByVal Ref As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Item")
        dms.CreateRecordOnly("tmp")

        ' The reference goes into field 1 of "tmp", the only argument passed to the program.
        dms.data("tmp", 1, 0, 0) = Ref
        dms.record("Item") = dms.CallProg("WIN.PL.GET.CLEARED.CYRONIA.TRANSACTION", dms.record("tmp"))
    End Sub

    Private Sub frmPurchaseLedgerViewClearedCyroniaTransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fields 9 to 11 feed the postings grid; the third array gives one format code per column,
        ' matched by position.
        rptCyroniaPostings.PopulateToDynArray( _
                                     dms.record("Item"), _
                                     New Integer() {9, 10, 11}, _
                                     New String() {"Date", "Value", "Write Off"}, _
                                     New String() {"D", "R", "R"})
        rptCyroniaPostings.GroupBar = False

        ' Fields 14 to 20 feed the invoices grid, with headings and format codes paired by
        ' position.
        rptInvoices.PopulateToDynArray( _
                                    dms.record("Item"), _
                                    New Integer() {14, 15, 16, 17, 18, 19, 20}, _
                                    New String() {"Inv No", "Type", "Date", "Branch", "Value", "Daid Paid", "Amount Paid"}, _
                                    New String() {"100", "100", "D", "100", "R", "D", "100"})
        rptInvoices.GroupBar = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnViewGoods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewGoods.Click
        Dim Func As New DmsObjects.Functions
        Call Func.GetDocument("GOODSIN", dms.data("Item", 1, 0, 0), True, CStr(dmsuser.BranchNo), False, 5, 1, True)
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalyse.Click
        ' The dialog is modal, so Dispose runs only after it closes.
        Dim PL As New GalnoTra.frmPurchaseLedgerCyroniaAllocateParts(dms.data("Item", 1, 0, 0), True)
        PL.ShowDialog()
        PL.Dispose()
    End Sub
End Class
