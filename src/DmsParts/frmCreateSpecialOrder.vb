''' <summary>
''' Builds a special-order record in the shared dms buffers and sends it to the back-end program
''' WIN.PARTS.CREATE.SPECIAL.ORDER, then, on success, offers to print the order, prints any invoice,
''' optionally opens goods-in, and closes. Load creates the SpecOrder and Customer records and puts
''' the job number in SpecOrder field 2. The select buttons fill field 1 or field 2. Create checks
''' fields 1–5 and then adds branch, staff and payment in fields 7–9 before the call. In the reply,
''' Result field 1 of "0" means failure with the message in field 2. Otherwise field 2 is the order
''' number and field 3, if non-empty, an invoice number.
''' </summary>
Public Class frmCreateSpecialOrder

    Private _jobNumber As String
    ''' <summary>
    ''' Set only by the job-number constructor; it skips the print-order prompt but not invoice
    ''' printing.
    ''' </summary>
    Private _noPrint As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Opened for a known job: customer and job selection and the deposit group are hidden and
    ''' disabled, so the job number is the only key supplied.
    ''' </summary>
    Public Sub New(ByVal jobNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _jobNumber = jobNo
        btnSelectCustomer.Enabled = False
        btnSelectCustomer.Visible = False
        btnSelectJob.Enabled = False
        btnSelectJob.Visible = False
        grpDeposit.Enabled = False
        grpDeposit.Visible = False
        _noPrint = True
    End Sub

    Private Sub FrmCreateSpecialOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("SpecOrder")
            dms.CreateRecordOnly("Customer")
            ' Load runs after the constructor, so both records exist before any field is written;
            ' with the parameterless constructor _jobNumber was never assigned.
            dms.data("SpecOrder", 2) = _jobNumber
        Catch ex As Exception
            WriteDiagnostics("frmCreateSpecialOrder_frmCreateSpecialOrder_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnSelectJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectJob.Click
        ' Replaces any job number already held in field 2 with the search result.
        dms.data("SpecOrder", 2) = PrilaTec.JobCard.SearchAllJobs()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            CreateSpecialOrder()

        Catch ex As Exception
            WriteDiagnostics("frmCreateSpecialOrder_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub CreateSpecialOrder()
        Try
            ' The check shows its own message, so leaving here needs no further prompt.
            If HasAllInfoNeeded() = False Then
                Exit Sub
            End If

            Dim result As String

            dms.data("SpecOrder", 7) = dmsuser.BranchNo
            dms.data("SpecOrder", 8) = dmsuser.StaffNo
            ' Stored one above PaymentType, e.g. a PaymentType of 0 is sent as 1.
            dms.data("SpecOrder", 9) = DmsPaymentMethod1.PaymentType + 1

            dms.CreateRecordOnly("Result")
            ' The whole SpecOrder record is passed, and the reply replaces the freshly created
            ' Result record.
            dms.record("Result") = dms.CallProg("WIN.PARTS.CREATE.SPECIAL.ORDER", dms.record("SpecOrder"))

            If dms.data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Special Order")
            Else
                result = dms.data("Result", 2, 0, 0)
                If _noPrint = False Then
                    If DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("Print Special Order No {0}?", dms.data("Result", 2, 0, 0)), String.Empty, MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        PrintSpecialOrder()
                    End If
                End If

                ' An invoice number in field 3 is printed whatever _noPrint is.
                If dms.data("Result", 3, 0, 0) <> "" Then
                    PrintInvoice()
                End If

                If CbGoodsInNow.CheckState = CheckState.Checked Then
                    GoodsIn(result)
                End If

                DevExpress.XtraEditors.XtraMessageBox.Show("Special order created successfully", "Spot on!", MessageBoxButtons.OK)

                ' Reached only on success; after an error reply the form stays open so the user
                ' can correct it and retry.
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics(String.Format("frmCreateSpecialOrder_CreateSpecialOrder() - Error: {0}", ex.Message))
            ' The failure may come after the back-end call, so the user is asked to verify rather
            ' than simply retry.
            clsDmsData.DmsMsgbox("Error: " & ex.Message & vbCrLf & "Please check whether the special order was created.", MsgBoxStyle.Exclamation, "Special Order")
        End Try
    End Sub

    Private Sub PrintSpecialOrder()
        Dim dmsFunctions As New DmsObjects.Functions
        dmsFunctions.Printer = DmsObjects.Functions.PrintType.PDF
        dmsFunctions.GetDocument("ORDER", dms.data("Result", 2, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub PrintInvoice()
        Dim dmsFunctions As New DmsObjects.Functions
        dmsFunctions.Printer = DmsObjects.Functions.PrintType.PDF
        dmsFunctions.GetDocument("INVOICE", dms.data("Result", 3, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Function HasAllInfoNeeded() As Boolean

        ' Passes when at least one of fields 1–3 (customer, job, stock no per the message) is
        ' non-empty; the checks run in order, and the first failing one is the only one reported.
        If dms.data("SpecOrder", 1, 0, 0) = "" And dms.data("SpecOrder", 2, 0, 0) = "" And dms.data("SpecOrder", 3, 0, 0) = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Must have Customer, Job or Stock No Entered!", "Hold on!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("SpecOrder", 4, 0, 0) = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Must have Order Details Entered!", "Hold on!", MessageBoxButtons.OK)
            Return False
        End If

        If dms.data("SpecOrder", 5, 0, 0) = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Must have supplier entered!", "Hold on!", MessageBoxButtons.OK)
            Return False
        End If

        Return True

    End Function

    Private Sub GoodsIn(ByVal orderNo As String)
        Try
            Dim frm As New frmPartsGoodsIn(orderNo, "")
            frm.ShowDialog()

        Catch ex As Exception
            WriteDiagnostics(String.Format("frmCreateSpecialOrder_GoodsIn() - Error: {0}", ex.Message))
        End Try
    End Sub

    Private Sub BtnSelectCustomer_Click(sender As Object, e As EventArgs) Handles btnSelectCustomer.Click
        Try
            Dim cust As New JalriTo.Customer()
            Dim custNo As String = CStr(cust.SearchCustomer(""))
            ' An empty result leaves the record and the deposit group unchanged.
            If String.IsNullOrEmpty(custNo) Then
                Exit Sub
            End If
            dms.data("SpecOrder", 1) = custNo
            dms.data("Customer", 1) = cust.CustomerName
            ' Deposit entry becomes available only once a customer has been chosen.
            grpDeposit.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmCreateSpecialOrder_btnSelectCustomer_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
