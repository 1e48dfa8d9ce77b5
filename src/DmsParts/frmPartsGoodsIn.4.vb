' Handles the goods-in form's toolbar, key and field events, and builds a parts sale either from a
' recalled order or from a goods-accepted note. Most handlers hand their work to RetrieveOrder,
' RetrievePackNote, addPart or Transfers and send any exception to WriteDiagnostics instead of
' letting it reach the UI. All state moves through the shared dms store: named records such as
' "GoodsNote", "Order" and "PartsInvoice" are filled by field and value index and passed to host
' programs through callprog. On load the form sets the goods note date, reads barcode parameters,
' optionally recalls a preset order, and then checks asynchronously whether the import duty fields
' should show.
Imports DorleVo
Imports TalvoTia

Partial Public Class frmPartsGoodsIn
    Inherits TalvoTia.frmDmsBase

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' Using disposes the search dialog once the part number has been read from it.
            Using _frm As New frmSearchPart

                If _frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The part number is stored only when the dialog returns OK, so a cancelled
                    ' search adds no line.
                    dms.data("Part") = _frm.PartNo
                    addPart()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Transfers()
        Try
            ' Show is non-modal, so this returns at once and the transfers form stays open on its
            ' own.
            Dim _trf As New frmPartsTransfers
            _trf.Show()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_Transfers - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated
        Try
            ' The comparison is numeric and clamps the goods note date so it is never later than
            ' clsDmsData.Date; earlier dates are left as entered.
            If dms.datanumeric("GoodsNote", 4) > clsDmsData.Date Then
                dms.datanumeric("GoodsNote", 4) = clsDmsData.Date
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_DmsTextBox3_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelectOrder_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelectOrder.ItemClick
        Try
            RetrieveOrder()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnSelectOrder_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnRetrievePackNote_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRetrievePackNote.ItemClick
        Try
            RetrievePackNote()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnRetrievePackNote_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAuthoriseTransfer_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuthoriseTransfer.ItemClick
        Try
            Transfers()
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_btnAuthoriseTransfer_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtPartNo_TextChanged(sender As Object, e As EventArgs) Handles txtPartNo.TextChanged
        ' Once a part number has been typed, pressing Enter triggers btnAddLine.
        Me.AcceptButton = btnAddLine
    End Sub

    Private Sub frmPartsGoodsIn_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode

            Case Keys.F2
                ' F2 arrives here because Load sets KeyPreview; Validate commits pending edits
                ' before the prompt writes the quantity (default "1") into Part field 5, and focus
                ' then returns to the part number for the next entry.
                Me.Validate()
                dms.datanumeric("Part", 5) = dms.InputBox("Qty", "Goods in Qty", "1")
                txtPartNo.Focus()
        End Select
    End Sub

    Private Sub AutoRaisePartSale(_GoodsNoteNum As String)
        Try
            ' Recalls the order for the default order reference and the user's branch; the
            ' returned record replaces "Order" and decides which source fills the invoice.
            dms.CreateRecordOnly("Order")
            dms.data("Order", 1) = _DefaultOrderRef
            dms.data("Order", 2) = dmsuser.BranchNo
            dms.record("Order") = dms.callprog("WIN.PARTS.RECALL.ORDER", dms.record("Order"))


            ' When field 1 of the recalled order is "1", the invoice lines are copied from the
            ' order; otherwise they are built from the goods-accepted note.
            If dms.data("Order", 1) = "1" Then
                ' The line count comes from the value count of order field 2, and value position
                ' _i in each order field maps to invoice line _i.
                Dim _ien = dms.Dcount("Order", 2)
                For _i = 1 To _ien
                    dms.data("PartsInvoice", 1, _i) = dms.data("Order", 2, _i)
                    dms.data("PartsInvoice", 2, _i) = dms.data("Order", 6, _i)
                    dms.data("PartsInvoice", 3, _i) = dms.data("Order", 3, _i)
                    dms.data("PartsInvoice", 4, _i) = dms.data("Order", 16, _i)
                    dms.data("PartsInvoice", 5, _i) = dms.data("Order", 4, _i)
                    ' The net price is the price less price times rate, taking the rate from order
                    ' field 9; for example 100 at 0.2 gives 80, and field 9 is also copied into
                    ' field 7.
                    dms.data("PartsInvoice", 6, _i) = dms.data("Order", 16, _i) - (dms.data("Order", 16, _i) * dms.data("Order", 9, _i))
                    dms.data("PartsInvoice", 7, _i) = dms.data("Order", 9, _i)
                    dms.data("PartsInvoice", 8, _i) = dms.data("Order", 7, _i)
                    dms.data("PartsInvoice", 9, _i) = dms.data("Order", 5, _i)
                Next
                dms.data("PartsInvoice", 32) = dmsuser.BranchNo
                dms.data("PartsInvoice", 33) = dmsuser.StaffNo
                ' Field 24 is set to "3" on both paths.
                dms.data("PartsInvoice", 24) = "3"
                dms.data("PartsInvoice", 25, 1) = dms.data("Order", 11, 1, 1)
                dms.data("PartsInvoice", 25, 2) = dms.data("Order", 11, 1, 2)
                dms.data("PartsInvoice", 25, 3) = dms.data("Order", 11, 1, 3)
                dms.data("PartsInvoice", 26) = dms.data("Order", 12)
                dms.data("PartsInvoice", 27) = dms.data("Order", 13)
                dms.data("PartsInvoice", 28) = dms.data("Order", 17)
                If dms.data("Order", 15) <> "" Then
                    dms.data("PartsInvoice", 49, -1) = dms.data("Order", 15)
                End If
                dms.data("PartsInvoice", 32) = dmsuser.BranchNo
                dms.record("Result") = dms.callprog("WIN.PARTS.INVOICE", dms.record("PartsInvoice"))
            Else
                ' Both reads lock their records; the goods note key is the number passed in.
                dms.createrecord("GoodsAccepted", "GOODS.ACCEPTED", _GoodsNoteNum, clsDmsData.ReadAction.Lock)
                dms.createrecord("VatRates", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.Lock)

                Dim _ien = dms.Dcount("GoodsAccepted", 9)
                For _i = 1 To _ien
                    dms.data("PartsInvoice", 1, _i) = dms.data("GoodsAccepted", 9, _i)
                    dms.createrecord("TempPart", "PARTS.MFR.DATA", dms.data("GoodsAccepted", 9, _i), clsDmsData.ReadAction.Lock)
                    ' The dealer data file name is built from the branch in goods-accepted field
                    ' 19, so branch 2 reads "PARTS.DEALER.DATA,BR2".
                    dms.createrecord("TempPartDealer", "PARTS.DEALER.DATA,BR" & dms.data("GoodsAccepted", 19), dms.data("GoodsAccepted", 9, _i), clsDmsData.ReadAction.Lock)

                    dms.data("PartsInvoice", 2, _i) = dms.data("TempPart", 1)
                    dms.data("PartsInvoice", 3, _i) = dms.data("GoodsAccepted", 10, _i)
                    dms.data("PartsInvoice", 4, _i) = dms.data("TempPart", 3)
                    dms.data("PartsInvoice", 5, _i) = dms.data("TempPart", 3)
                    ' The VAT rate is looked up in VatRates field 2 at the value position named by
                    ' the part's field 16, and is then used as in the order path.
                    dms.data("PartsInvoice", 6, _i) = dms.data("TempPart", 3) - (dms.data("TempPart", 3) * dms.data("VatRates", 2, dms.data("TempPart", 16), 0))
                    dms.data("PartsInvoice", 7, _i) = dms.data("VatRates", 2, dms.data("TempPart", 16), 0)

                    dms.data("PartsInvoice", 8, _i) = dms.data("TempPartDealer", 5, 1)
                    dms.data("PartsInvoice", 9, _i) = dms.data("GoodsAccepted", 3)
                Next
                dms.data("PartsInvoice", 32) = dmsuser.BranchNo
                dms.data("PartsInvoice", 33) = dmsuser.StaffNo
                dms.data("PartsInvoice", 24) = "3"
                ' This path takes the job number from _JobNo, where the order path takes it from
                ' order field 12.
                dms.data("PartsInvoice", 26) = _JobNo
                dms.data("PartsInvoice", 28) = dms.data("GoodsAccepted", 19)
                If dms.data("GoodsAccepted", 15) <> "" Then
                    dms.data("PartsInvoice", 49, -1) = dms.data("GoodsAccepted", 15)
                End If
                dms.data("PartsInvoice", 32) = dmsuser.BranchNo
                dms.record("Result") = dms.callprog("WIN.PARTS.INVOICE", dms.record("PartsInvoice"))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_AutoRaisePartSale - Error: " & ex.Message)
            ' Besides the diagnostics log, the user is told that no sale was raised.
            clsDmsData.DmsMsgbox("The parts sale was not raised: " & ex.Message, MsgBoxStyle.Exclamation, "Goods In")
        End Try
    End Sub

    ''' <summary>
    ''' Two separate Try blocks mean that a failure while setting up data does not stop the order
    ''' recall, the key preview or the duty check.
    ''' </summary>
    Private Async Sub frmPartsGoodsIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CreateDataView()
            dms.data("GoodsNote", 4) = clsDmsData.Date()
            _bcodepars = GetBarcodePars(dmsuser.BranchNo)
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_frmPartsGoodsIn_Load - Error: " & ex.Message)
        End Try

        Try
            If _OrderNo <> "" Then
                RetrieveOrder(_OrderNo)
            End If
            Me.KeyPreview = True

            ' Awaiting lets the form finish loading while the host program answers; the duty
            ' controls change visibility only after it returns.
            Dim _showDuty = Await IsImportAllowedAsync()

            lblImportDuty.Visible = _showDuty
            txtImportDuty.Visible = _showDuty
        Catch ex As Exception
            WriteDiagnostics("frmPartsGoodsIn_frmPartsGoodsIn_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the host program gives a non-empty field 1 for the user's branch. The
    ''' scratch records "tmp" and "ImportAllowed" are recreated on each call. Exceptions are not
    ''' caught here, so they surface in the second Try block of Load.
    ''' </summary>
    Private Async Function IsImportAllowedAsync() As Task(Of Boolean)
        dms.CreateRecordOnly("ImportAllowed")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dmsuser.BranchNo
        dms.record("ImportAllowed") = Await dms.callprogAsync("WIN.PARTS.IMPORT.ALLOWED", dms.record("tmp"))
        If dms.data("ImportAllowed", 1) <> "" Then
            Return True
        End If
        Return False
    End Function

End Class
