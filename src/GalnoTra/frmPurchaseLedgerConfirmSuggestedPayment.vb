' Confirms and posts a suggested purchase-ledger payment, with state kept in named dms records
' that the handlers share. The constructor seeds the "Payment" record, and Load reads the
' bank-account and remittance-email parameters that later steps test. Posting sends "Payment" to
' WIN.PL.PAY.SUGGESTED and keeps the reply in "Result". Each line of that reply then drives an
' emailed or fetched remittance advice. For BACS payments, the user can also save the returned
' list as a CSV file.
Imports System.IO
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase
Public Class frmPurchaseLedgerConfirmSuggestedPayment
    Dim _PaymentRef As String

    Public Sub New(ByVal PaymentRef As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _PaymentRef = PaymentRef

        ' The record is created empty first, so only fields 1, 2, 3 and 7 are preset here.
        dms.CreateRecordOnly("Payment")

        dms.data("Payment", 1) = _PaymentRef
        dms.data("Payment", 2) = dmsuser.BranchNo
        dms.data("Payment", 3) = clsDmsData.Date
        dms.data("Payment", 7) = dmsuser.StaffNo
    End Sub

    Private Sub frmPurchaseLedgerConfirmSuggestedPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '3474 - load multiple accounts to findsource
        txtBankAccount.LookupItemName = "MULTIPLE.BANKS." & dmsuser.CompanyNo
        dms.createrecord("BankAccounts", "PARAMETERS", "MULTIPLE.BANKS." & dmsuser.CompanyNo)
        dms.createrecord("PlEmail", "PARAMETERS", "EMAIL.REMITTANCE." & dmsuser.CompanyNo)

        ' An empty field 2 in the multiple-banks parameter hides the bank account lookup entirely.
        If dms.data("BankAccounts", 2) = "" Then
            lblBankAccount.Visible = False
            txtBankAccount.Visible = False
        End If

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged

        ' Payment type "3" is the BACS option, which takes no cheque number.
        If dms.data("Payment", 5) = "3" Then
            txtChequeNumber.Enabled = False
        Else
            txtChequeNumber.Enabled = True
        End If

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Close()

    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        dms.CreateRecordOnly("Result")
        ' "Result" field 2 becomes the key for both the advices and the BACS list, and field 5 is
        ' a multivalued list walked below.
        dms.record("Result") = dms.CallProg("WIN.PL.PAY.SUGGESTED", dms.record("Payment"))

        If dms.datanumeric("Payment", 20) = 1 Then 'email remittances
            For I = 1 To dms.Dcount("Result", 5)
                dms.data("Advice", 1) = dms.data("Result", 5, I)
                dms.data("Advice", 1, 2) = dms.data("Result", 2)
                Dim Func As New DmsObjects.Functions
                Dim AdviceRecord = dms.record("Advice").StringVal.Split(AM)
                Dim ResultRecord = dms.record("Result").StringVal.Split(AM)

                ' An advice is emailed only when both an address and remittance email text exist;
                ' otherwise it goes through GetDocument.
                If dms.data("Result", 3, I) <> "" AndAlso dms.data("PlEmail", 1) <> "" Then
                    Func.EmailDocument("PLREMITTANCE", dms.record("Advice").StringVal, dmsuser.BranchNo, dms.data("Result", 3, I), dms.data("PlEmail", 1), dms.data("PlEmail", 2), True)
                    ' The parameters are re-read here before the copy flag in field 3 is tested.
                    dms.createrecord("PlEmail", "PARAMETERS", "EMAIL.REMITTANCE." & dmsuser.CompanyNo)
                    If dms.data("PlEmail", 3) = "1" Then
                        ' The copy goes to the current user, with the subject prefixed "Copy - ".
                        Func.EmailDocument("PLREMITTANCE", dms.record("Advice").StringVal, dmsuser.BranchNo, dmsuser.Email, "Copy - " & dms.data("PlEmail", 1), dms.data("PlEmail", 2), True)
                    End If
                Else
                    Func.GetDocument("PLREMITTANCE", dms.record("Advice").StringVal, False, dmsuser.BranchNo)
                End If

            Next
        End If


        If dms.data("Payment", 5) = "3" Then
            '"Bacs" option selected
            If clsDmsData.DmsMsgbox("Download BACS file ?", vbYesNo) = vbYes Then
                dms.CreateRecordOnly("Bacs")
                ' The BACS list is requested for the payment key returned by the post.
                dms.data("Bacs", 1) = dms.data("Result", 2)
                dms.record("Bacs") = dms.CallProg("WIN.PL.PAYMENTS.BACS.LIST", dms.record("Bacs"))
                TSaveBacs()
            End If
        End If

        Close()
    End Sub
    ''' <summary>
    ''' Writes the first value of each "Bacs" attribute as one CRLF-terminated line, so 3 attributes
    ''' give 3 lines. Cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub TSaveBacs()
        'tx based on payment files list/save
        Dim SaveFD As New SaveFileDialog()

        Dim Filter = "CSV file (*.csv)|*.csv| All Files (*.*)|*.*"
        SaveFD.Filter = Filter
        SaveFD.DefaultExt = ".csv"
        SaveFD.Title = "Bacs File Name"

        SaveFD.OverwritePrompt = True
        Dim o As StreamWriter = Nothing

        If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Filter is reused here to hold the chosen path.
            Filter = SaveFD.FileName
            o = New StreamWriter(Filter)
            For i = 1 To dms.Dcount("Bacs")
                o.Write(dms.data("Bacs", i, 1) & vbCrLf)
            Next
            o.Close()
            o = Nothing
        End If

    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged
        ' Warns straight away when email remittances are ticked but no email text is set up.
        If dms.data("Payment", 20) = "1" AndAlso dms.data("PlEmail", 1) = "" Then
            DmsMsgbox("Unable to send Remittances, no email text setup - please check Purchase Ledger > Setup", vbExclamation, "Suggested Payments Email")
        End If
    End Sub
End Class
