' Collects and posts a vehicle receipt, or a refund, against one stock number, with all values
' kept in the dms in-memory record "Data". The constructor fills in the stock number, staff, date
' and a numeric copy of the stock number. Load builds the payment-type lookup. Post runs
' ProcessTransaction, which validates the input and may first charge a card. It then hands "Data"
' to the WIN.VEHICLES.PAYMENTS program and, on success, may print a receipt and call the
' commission program before closing.
Imports DorleVo
Imports DorleVo.CardPayment
Imports DmsObjects

Public Class frmPostReceipt
    Private _stockNo As String
    ''' <summary>
    ''' When True, the title changes and the card amount is negated before charging.
    ''' </summary>
    Private _isRefund As Boolean = False

    Public Sub New(ByVal StockNo As String, ByVal VehicleDetails As String, Optional ByVal isRefund As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _isRefund = isRefund
        If _isRefund Then
            Me.Text = "Post Refund"
        End If
        ' Add any initialization after the InitializeComponent() call.
        _stockNo = StockNo
        ' "Vehicle" holds the caller's vehicle details string as a whole record.
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNewMem)
        dms.record("Vehicle").StringVal = VehicleDetails
        dms.createrecord("Data", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNewMem)
        ' Data fields set here are 1 stock number, 2 staff number and 9 the current date;
        ' ProcessTransaction rejects an empty field 9.
        dms.set_data("Data", 1, 0, 0, _stockNo)
        dms.set_data("Data", 2, 0, 0, dmsuser.StaffNo)
        dms.set_data("Data", 9, 0, 0, clsDmsData.Date)
        ' Int needs a numeric stock number; a value it cannot convert throws from the constructor,
        ' which has no handler.
        dms.set_datanumeric("Data", 4, 0, 0, Int(_stockNo))


    End Sub

    Private Sub frmPostReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim _i As Integer
        Dim paymentTypes() As String
        Dim paymentValues() As String
        Try
            dms.createrecord("PaymentList", "PARAMETERS", "VEHICLES.PAYMENT.CODES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadOnly)
            ' An upper bound of 3 plus the code count gives four fixed slots and one slot per
            ' branch code, e.g. two codes give six entries.
            ReDim paymentTypes(3 + dms.get_Dcount("PaymentList", 1, 0))
            ReDim paymentValues(3 + dms.get_Dcount("PaymentList", 1, 0))
            paymentTypes(0) = "Credit Card" : paymentValues(0) = 1
            paymentTypes(1) = "Cash" : paymentValues(1) = 2
            paymentTypes(2) = "Cheque" : paymentValues(2) = 3
            paymentTypes(3) = "Direct to Bank" : paymentValues(3) = 4
            ' Branch codes take indices from 4 and values from 6, skipping 5; code 1 goes to index
            ' 4 with value 6.
            For _i = 1 To dms.get_Dcount("PaymentList", 1, 0)
                paymentTypes(_i + 3) = dms.get_data("PaymentList", 1, _i, 0)
                paymentValues(_i + 3) = _i + 5
            Next
            DmsLookup1.Description = paymentTypes
            DmsLookup1.Value = paymentValues
        Catch ex As Exception
            ' On failure the error is only logged and the lookup keeps whatever it had.
            MyBase.WriteDiagnostics("QualaVel.frmPostReceipt.frmPostReceipt_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_Changed() Handles DmsLookup1.Changed
        Try
            ' Data field 7 equal to "1" is treated as credit card, matching the value given to
            ' Credit Card in Load.
            If dms.get_data("Data", 7, 0, 0) = "1" Then
                txtCreditCardType.Enabled = True
            Else
                txtCreditCardType.Enabled = False
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmPostReceipt.DmsLookup1_Changed - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("QualaVel.frmPostReceipt.btnCancel_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            ProcessTransaction()
        Catch ex As Exception
            ' Re-enables Cancel, which the card step disables.
            btnCancel.Enabled = True
            MyBase.WriteDiagnostics("QualaVel.frmPostReceipt.btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub isFinanceCheck_CheckedChanged(sender As Object, e As EventArgs) Handles isFinanceCheck.CheckedChanged
    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
    End Sub

    Private Async Sub ProcessTransaction()

        Try

            ' Checks run in order: date first, then at least one of value fields 5 and 6.
            If dms.get_data("Data", 9, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Date must be entered!", vbExclamation, "Post Receipt")
            Else
                If dms.get_data("Data", 5, 0, 0) = "" And dms.get_data("Data", 6, 0, 0) = "" Then
                    DorleVo.clsDmsData.DmsMsgbox("Receipt value must be entered!", vbExclamation, "Post Receipt")
                Else
                    If dms.get_data("Data", 7, 0, 0) = "1" Then 'Credit Card
                        ' A card is charged only for a nonzero field 5 with no stored card
                        ' reference in field 14, so posting again after a successful charge does
                        ' not charge twice.
                        If dms.get_datanumeric("Data", 5, 0, 0) <> 0 AndAlso dms.get_data("Data", 14, 0, 0) = "" Then

                            ' Both buttons stay disabled while the card call is awaited, so the
                            ' form cannot be posted twice or closed mid-charge.
                            btnCancel.Enabled = False
                            btnPost.Enabled = False
                            Dim CardPay As New DorleVo.CardPayment(dmsuser.BranchNo)
                            Dim _result As Object
                            If _isRefund Then
                                ' A refund sends the amount negated, e.g. 50 becomes -50.
                                _result = Await CardPay.ProcessCreditCardTransaction(CDec(dms.get_data("Data", 5, 0, 0)) * -1)
                            Else
                                _result = Await CardPay.ProcessCreditCardTransaction(dms.get_data("Data", 5, 0, 0))
                            End If

                            ' Element 0 is the success flag and element 1 the card reference or
                            ' error text. A "NoSetUp" failure falls through and posts without a
                            ' card reference; any other failure stops with both buttons
                            ' re-enabled.
                            If _result(0) Then
                                dms.set_data("Data", 14, 0, 0, _result(1))
                            Else
                                If Not _result(1) = "NoSetUp" Then
                                    DorleVo.clsDmsData.DmsMsgbox("Card payments error: " & _result(1), MsgBoxStyle.OkOnly, Nothing)
                                    btnCancel.Enabled = True
                                    btnPost.Enabled = True
                                    Exit Sub
                                End If
                            End If

                        End If
                    End If

                    ' The EndsWith check keeps repeated posts from adding the "[FIN]" suffix more
                    ' than once.
                    If isFinanceCheck.Checked AndAlso Not dms.get_data("Data", 4, 0, 0).EndsWith("[FIN]") Then
                        dms.set_data("Data", 4, 0, 0,
                        dms.get_data("Data", 4, 0, 0) & "[FIN]")
                    End If
                    dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNewMem)

                    dms.set_record("Result", dms.CallProg("WIN.VEHICLES.PAYMENTS", dms.record("Data")))
                    ' Result field 1 of "0" means the post failed, and field 2 carries the
                    ' message; the buttons are re-enabled so the user can retry.
                    If dms.get_data("Result", 1, 0, 0) = "0" Then
                        DorleVo.clsDmsData.DmsMsgbox("Error : " + dms.get_data("Result", 2, 0, 0), vbExclamation, "Post Receipt")
                        btnCancel.Enabled = True
                        btnPost.Enabled = True
                    Else

                        If dms.get_datanumeric("Data", 10, 0, 0) = 1 Then
                            Dim objFunctions As New DmsObjects.Functions
                            Dim _Rec As String = dms.record("Data").StringVal
                            ' Before the record is passed to the receipt document, its AM
                            ' separators are replaced with VM.
                            _Rec = _Rec.Replace(clsDmsData.AM, clsDmsData.VM)
                            objFunctions.GetDocument("VEHICLERECEIPT", _Rec, False, dmsuser.BranchNo, True, 5, 1, True)
                        End If

                        If chkComission.Checked Then
                            dms.CreateRecordOnly("tmp")
                            dms.CreateRecordOnly("tmpp")

                            ' The commission program receives only the stock number, and its
                            ' result in "tmpp" is not read here.
                            dms.set_data("tmp", 1, 0, 0, dms.get_data("Data", 1, 0, 0))

                            dms.set_record("tmpp", dms.CallProg("WIN.COMISSION.FULLY.PAID", dms.record("tmp")))
                        End If

                        btnCancel.Enabled = True
                        Me.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any error re-enables both buttons and keeps the form open.
            btnCancel.Enabled = True
            btnPost.Enabled = True
            MyBase.WriteDiagnostics("QualaVel.frmPostReceipt.ProcessTransaction - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
