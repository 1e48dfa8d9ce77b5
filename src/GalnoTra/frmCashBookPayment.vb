' Builds and posts a cash book payment journal. When the form is shown, it fills the "Journal"
' record from the constructor values or defaults, loads a saved-transactions list and fetches a
' nominal record whose code goes into the journal. Post reads those journal fields, so it depends
' on the Shown handler having run first. Picking a saved row overwrites the date, nominal code,
' amount and reference. A successful post stores the returned id in BankTranId and closes the
' form.
Imports DorleVo

Public Class frmCashBookPayment
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Only the five-argument constructor sets this to True, which makes the Shown handler write 1
    ''' into Journal field 8.
    ''' </summary>
    Dim AutoReconcile As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property BankAccount As String
    Public Property StartDate As String
    Public Property Amount As String
    Public Property Reference As String
    Public Property TransactionId As String
    Public Property BankTranId As String
    ''' <summary>
    ''' Chains to the parameterless constructor so InitializeComponent runs before the properties
    ''' are set; BankTranId stays unset until a post succeeds.
    ''' </summary>
    Public Sub New(ByVal Bank As String, ByVal postingdate As String, ByVal PostingAmount As String, ByVal PostingReference As String, ByVal BankTransactionId As String)
        Me.New()
        Me.BankAccount = Bank
        Me.StartDate = postingdate
        Me.Amount = PostingAmount
        Me.Reference = PostingReference
        Me.TransactionId = BankTransactionId
        Me.AutoReconcile = True
    End Sub
    ''' <summary>
    ''' Runs on Shown, not Load. An empty BankAccount triggers CashBook.SelectBankAccount. Any
    ''' exception is only logged, which can leave the journal partly filled.
    ''' </summary>
    Private Sub frmCashBookPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            If Me.BankAccount = "" Then Me.BankAccount = CashBook.SelectBankAccount()
            dms.CreateRecordOnly("Journal")
            ' An empty StartDate falls back to clsDmsData.Date().
            If Me.StartDate <> "" Then
                dms.set_data("Journal", 1, 0, 0, Me.StartDate)
            Else
                dms.set_data("Journal", 1, 0, 0, clsDmsData.Date())
            End If
            dms.set_data("Journal", 3, 0, 0, Me.Amount)
            dms.set_data("Journal", 6, 0, 0, Me.Reference)
            dms.set_data("Journal", 4, 0, 0, dmsuser.StaffNo)
            dms.set_data("Journal", 5, 0, 0, dmsuser.BranchNo)
            dms.set_data("Journal", 7, 0, 0, Me.BankAccount)
            If Me.AutoReconcile = True Then
                dms.set_data("Journal", 8, 0, 0, 1)
            End If

            dms.set_data("Journal", 9, 0, 0, Me.TransactionId)

            ' The list is requested from the journal before field 2 holds a nominal code.
            rptSaveTransactions.PopulateCallAsync("WIN.CASHBOOK.PAYMENT.TRANSACTIONS", dms.get_record("Journal"), False)
            dms.CreateRecordOnly("Nominal")
            dms.set_record("Nominal", dms.CallProg("WIN.CASH.BOOK.PAYMENT.NOMINAL", dms.get_record("Journal")))
            ' Copies the nominal code from the nominal program's result into Journal field 2, the
            ' field Post checks together with field 3, the amount.
            dms.set_data("Journal", 2, 0, 0, dms.get_data("Nominal", 2, 0, 0))
        Catch Ex As Exception
            Me.WriteDiagnostics("Error in GalnoTra.frmCashBookPayment_Load: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            If dms.get_data("Journal", 3, 0, 0) = "" Or dms.get_data("Journal", 2, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Both a nominal code and an amount must be entered!", MsgBoxStyle.Exclamation, "Cash Book Journal")
                Exit Sub
            End If
            If dms.get_data("Journal", 6, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("A payment reference must be entered!", MsgBoxStyle.Exclamation, "Cash Book Journal")
                Exit Sub
            End If
            ' On an exception the form stays open and BankTranId keeps its previous value.
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.CASH.BOOK.PAYMENT", dms.get_record("Journal")))
            ' Result field 2 is kept as the bank transaction id.
            Me.BankTranId = dms.get_data("Result", 2, 0, 0)
        Catch Ex As Exception
            Me.WriteDiagnostics("Error in GalnoTra.frmCashBookPayment.btnPost_Click: " & Ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The payment could not be posted: " & Ex.Message, MsgBoxStyle.Exclamation, "Cash Book Journal")
            Exit Sub
        End Try
        ' Runs only when no exception was raised above.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmCashBookPayment_Load_1(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub rptSaveTransactions_Load(sender As Object, e As EventArgs) Handles rptSaveTransactions.Load

    End Sub

    Private Sub rptSaveTransactions_RowSelected2(rowNo As Integer) Handles rptSaveTransactions.RowSelected2
        ' Columns map 0 to the date with "#" removed, 1 to the reference, 2 to the nominal code
        ' and 3 to the amount.
        dms.set_dataDate("Journal", 1, 0, 0, rptSaveTransactions.Item(rowNo, 0).Replace("#", ""))
        dms.set_data("Journal", 2, 0, 0, rptSaveTransactions.Item(rowNo, 2))
        dms.set_datamr2("Journal", 3, 0, 0, rptSaveTransactions.Item(rowNo, 3))
        dms.set_data("Journal", 6, 0, 0, rptSaveTransactions.Item(rowNo, 1))
    End Sub
End Class
