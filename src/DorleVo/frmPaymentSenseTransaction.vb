' Runs one card sale or refund on a payment terminal through the imported payment library and
' shows its progress on this form. The constructor stores the connection settings and splits the
' signed amount into a transaction type and a positive amount. Showing the form starts
' ProcessCreditCardTransaction, which posts the transaction and then polls its state about once a
' second until it reaches a final result. Along the way it updates the labels, asks staff by
' message box about signatures and unclear outcomes, and sets _transSucc. BtnClose_Click turns
' _transSucc into an OK or Cancel dialog result, which callers read as the outcome.
Imports NavigatorPaymentSense

Imports NavigatorPaymentSense.ConnectPaymentSense

Public Class frmPaymentSenseTransaction
    ''' <summary>
    ''' Checked at the top of each poll pass. When True, the loop deletes the transaction on the
    ''' terminal and ends with a cancelled message.
    ''' </summary>
    Dim _cancelTransaction As Boolean = False
    Dim _baseAddress As String = ""
    Dim _apiKey As String = ""
    Dim _user As String = ""
    ''' <summary>
    ''' After the constructor this is never negative, because the sign is moved into _tranType.
    ''' </summary>
    Dim _amount As Integer = 0
    Dim _tranType As String = ""

    ''' <summary>
    ''' Becomes True only on a SUCCESSFUL result or when staff answer Yes to a confirmation prompt.
    ''' It decides the dialog result on close.
    ''' </summary>
    Dim _transSucc As Boolean = False

    Dim _tpi As String = ""
    ''' <summary>
    ''' Public and readable after the dialog closes. It stays empty until the post returns Created.
    ''' The Catch block uses empty versus non-empty to tell whether a transaction may already exist
    ''' on the terminal.
    ''' </summary>
    Public ReqID As String = ""

    Dim softwareHouseId As String = ""
    Dim installerId As String = ""
    Dim apiVer As String = ""


    ''' <summary>
    ''' Stores the settings that ProcessCreditCardTransaction passes to the Operations client.
    ''' Nothing is sent to the terminal until the form is shown.
    ''' </summary>
    Public Sub New(ByVal baseAddress As String, ByVal apiKey As String, ByVal user As String, ByVal amount As Integer, tpi As String, ByVal softwareHouseId As String, ByVal installerId As String, ByVal apiVer As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _baseAddress = baseAddress
        _apiKey = apiKey
        _user = user
        _amount = amount
        Me.softwareHouseId = softwareHouseId
        Me.installerId = installerId
        Me.apiVer = apiVer

        ' Positive amounts become sales, and zero or negative amounts become refunds. For example,
        ' -1500 gives REFUND with _amount 1500, and 0 gives REFUND with 0. Integer.MinValue cannot
        ' be negated and throws an OverflowException here.
        If _amount > 0 Then
            _tranType = "SALE"
        Else
            _amount *= -1
            _tranType = "REFUND"
        End If

        _tpi = tpi

    End Sub

    ''' <summary>
    ''' The handler starts the Async Sub but doesn't wait for it. Control returns to the form at the
    ''' first Await, so the form stays responsive while the status labels change.
    ''' </summary>
    Private Sub FrmPaymentSenseTransaction_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ProcessCreditCardTransaction()

    End Sub

    ''' <summary>
    ''' The Close button is only made visible once a final outcome has been shown, so _transSucc is
    ''' settled by then.
    ''' </summary>
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If _transSucc = True Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Async Sub with its own Try/Catch, so every failure ends in a message on the form rather than
    ''' escaping to the caller. The flow is: post the transaction, branch on the returned status,
    ''' then poll until a final result or cancellation.
    ''' </summary>
    Public Async Sub ProcessCreditCardTransaction()
        Try
            ' The Using block disposes the client when polling ends or an exception leaves the
            ' block.
            Using PaymentOperations As New ConnectPaymentSense.Operations(_baseAddress, _apiKey, _user, softwareHouseId, installerId, apiVer)
                Dim transactionRequest As New transactionRequest()
                Dim requestLocation As requestLocationResponse
                Dim isFinished As Boolean = False


                transactionRequest.transactionType = _tranType
                transactionRequest.amount = _amount
                ' The currency is fixed to GBP, and _amount is sent unchanged as an Integer.
                transactionRequest.currency = "GBP"
                requestLocation = Await PaymentOperations.PostTransactionAsync(_tpi, transactionRequest)

                ' The status code is matched by its name as a string. Only Unauthorized and
                ' Created get their own handling, and everything else falls to Case Else.
                Dim pRet = requestLocation.StatusCode
                Select Case pRet
                    Case "Unauthorized"
                        lblTransStatus.Text = "Transaction Failed"
                        lblTranResultMessage.Text = "Unauthorized connection: please check the password!"
                        imgTransFailed.Visible = True
                        btnClose.Visible = True
                    Case "Created"
                        lblTransStatus.Text = "Transaction Started..."
                        transProgressPanel.Visible = True
                        ' ReqID is recorded before any further terminal calls. From this point on,
                        ' any exception takes the staff-confirmation path in Catch.
                        ReqID = requestLocation.requestId


                        Dim firstTransaction = Await PaymentOperations.GetTransactionDataAsync(_tpi, ReqID)


                        ' isFinished is only set by the cancel branch or a recognised final
                        ' result. Any other notification or transactionResult keeps the loop
                        ' polling.
                        While Not isFinished
                            If _cancelTransaction = True Then
                                ' In this pass the transaction is still fetched once more after
                                ' the deletion, and the delay still runs, before the loop
                                ' condition is checked again.
                                Dim cancelledTransaction = Await PaymentOperations.DeleteTransactionAsync(_tpi, ReqID)
                                isFinished = True
                                transProgressPanel.Visible = False
                                imgTransFailed.Visible = True
                                lblTranResultMessage.Text = "Transaction was cancelled and no payment has been taken."
                                lblTransStatus.Text = "Transaction Cancelled"
                                btnClose.Visible = True
                            End If

                            Dim transaction = Await PaymentOperations.GetTransactionDataAsync(_tpi, ReqID)

                            ' Turns the first notification into the status line: case is adjusted,
                            ' underscores become spaces and "..." is appended. If notifications is
                            ' empty or missing, this line throws, and the Catch block asks staff
                            ' for the outcome because ReqID is already set.
                            lblTransStatus.Text = String.Concat(StrConv(transaction.notifications(0), VbStrConv.ProperCase).Replace("_", " "), "...")

                            ' transactionResult is only examined once the terminal reports
                            ' TRANSACTION_FINISHED. A result value not listed below leaves
                            ' isFinished False, so polling continues.
                            If transaction.notifications(0) = "TRANSACTION_FINISHED" Then
                                Select Case transaction.transactionResult
                                    Case "SUCCESSFUL"
                                        isFinished = True
                                        transProgressPanel.Visible = False
                                        imgTransOk.Visible = True
                                        lblTranResultMessage.Text = "The transaction has been successful and payment has been taken"
                                        lblTransStatus.Text = "Transaction Successful"
                                        _transSucc = True
                                        btnClose.Visible = True

                                    Case "DECLINED"
                                        isFinished = True
                                        transProgressPanel.Visible = False
                                        imgTransFailed.Visible = True
                                        lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"

                                        lblTransStatus.Text = "Transaction Declined"
                                        btnClose.Visible = True
                                    Case "UNSUCCESSFUL"
                                        isFinished = True
                                        transProgressPanel.Visible = False
                                        imgTransFailed.Visible = True
                                        lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"
                                        lblTransStatus.Text = "Transaction Unsuccessful"
                                        btnClose.Visible = True
                                    Case "VOID"
                                        isFinished = True
                                        transProgressPanel.Visible = False
                                        imgTransFailed.Visible = True
                                        lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"

                                        lblTransStatus.Text = "Transaction Void"
                                        btnClose.Visible = True
                                    Case "CANCELLED"
                                        isFinished = True
                                        transProgressPanel.Visible = False
                                        imgTransFailed.Visible = True
                                        lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"

                                        lblTransStatus.Text = "Transaction Cancelled"
                                        btnClose.Visible = True
                                    ' A timeout leaves the real outcome unknown, so staff answer a
                                    ' Yes/No prompt. Yes records success and sets _transSucc; No
                                    ' records a timed-out failure. Either answer ends the loop.
                                    Case "TIMED_OUT"
                                        transProgressPanel.Description = "Transaction timed out"
                                        imgTransFailed.Visible = True
                                        lblTranResultMessage.Text = "Communication with the PDQ has failed and payment may or may not have been taken." & vbNewLine &
                                            " Please manually check if the transaction was successful on the PDQ."
                                        Dim TransQuery As Integer = MsgBox("Please process the transaction manually." & vbNewLine & "Was the transaction successful?", MsgBoxStyle.YesNo)
                                        If TransQuery = vbYes Then
                                            isFinished = True
                                            transProgressPanel.Visible = False
                                            imgTransOk.Visible = True
                                            lblTranResultMessage.Text = "The transaction has been successful and payment has been taken"

                                            lblTransStatus.Text = "Transaction Successful"
                                            _transSucc = True
                                            btnClose.Visible = True
                                        Else
                                            isFinished = True
                                            transProgressPanel.Visible = False
                                            imgTransFailed.Visible = True
                                            lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"

                                            lblTransStatus.Text = "Transaction Timed Out"
                                            btnClose.Visible = True
                                        End If

                                End Select
                            ElseIf transaction.notifications(0) = "SIGNATURE_VERIFICATION" Then
                                ' The staff answer is sent back to the terminal as the accepted
                                ' flag. Either way polling continues until the terminal reports a
                                ' later notification.
                                Dim signatureRequest = New signatureRequest
                                Dim TransQuery As Integer = MsgBox("Please verify signature." & vbNewLine & "Is it ok?", MsgBoxStyle.YesNo)
                                If TransQuery = vbYes Then
                                    signatureRequest.accepted = True
                                    Dim updateData = Await PaymentOperations.PutSignatureAsync(_tpi, ReqID, signatureRequest)
                                Else
                                    signatureRequest.accepted = False
                                    Dim updateData = Await PaymentOperations.PutSignatureAsync(_tpi, ReqID, signatureRequest)
                                End If
                            End If

                            ' Waits just under a second between polls. Awaiting the delay keeps
                            ' the UI thread free while the loop runs.
                            Await Task.Delay(995)
                        End While

                    ' Reached for any status other than Unauthorized or Created. ReqID stays empty
                    ' and no polling happens.
                    Case Else

                        lblTransStatus.Text = "Transaction Unsuccessful"
                        lblTranResultMessage.Text = "Unavailable terminal or no data available for: " & _tpi & ". Please check that the PDQ is idle and no action is prompted on its screen, that its network and power cables are correctly connected and that it is not in Standalone Mode. Finally, restart the PDQ and, if the problem persists, please contact support."
                        imgTransFailed.Visible = True
                        btnClose.Visible = True
                End Select

            End Using

        Catch ex As Exception
            ' Once the transaction has been created on the terminal the outcome is unknown, so
            ' staff check the terminal and their answer decides _transSucc. Any other exception
            ' shows the host address message and leaves _transSucc False.
            If ReqID <> "" Then
                transProgressPanel.Visible = False
                lblTranResultMessage.Text = "Communication with the PDQ has failed and payment may or may not have been taken." & vbNewLine &
                    " Please manually check if the transaction was successful on the PDQ."
                Dim TransQuery As Integer = clsDmsData.DmsMsgbox("Please check the transaction on the PDQ." & vbNewLine & "Was the transaction successful?", MsgBoxStyle.YesNo, "Transaction")
                If TransQuery = vbYes Then
                    imgTransOk.Visible = True
                    lblTranResultMessage.Text = "The transaction has been successful and payment has been taken"
                    lblTransStatus.Text = "Transaction Successful"
                    _transSucc = True
                Else
                    imgTransFailed.Visible = True
                    lblTranResultMessage.Text = "The transaction has not been successful and payment has not been taken"
                    lblTransStatus.Text = "Transaction Unsuccessful"
                End If
                btnClose.Visible = True
            Else
                ' lblTransStatus is left at whatever it showed before the exception. Only the
                ' result message, the failure image and the Close button change.
                lblTranResultMessage.Text = "Unauthorized connection: please check the host address!"
                imgTransFailed.Visible = True
                btnClose.Visible = True
            End If
        End Try

    End Sub


End Class
