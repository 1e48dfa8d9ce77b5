' Turns values typed into records held by dms into on-screen copies of stored documents (invoices,
' goods-in notes, job cards, batches, purchase orders, day-end reports) through
' DmsObjects.Functions.GetDocument or dedicated viewer forms. Three handlers share a scratch "tmp"
' record: they build a key of the form value & "." & branch number and pass it to
' PopulateCallAsync, which fills a report grid. Picking a row in either grid then opens the
' invoice whose number is in column 0 of that row. The tab-change handler moves the form's
' AcceptButton, so Enter fires the main action of the visible tab. Each handler catches every
' exception and only hands its message to WriteDiagnostics, so no error leaves an event handler.
Imports TalvoTia.frmDmsBase
Imports DorleVo.DmsNavigatorException
Imports DorleVo.clsDmsData

Public Class frmCopyDocument


    Private Sub frmCopyDocument_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCopyInvoice_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyInvoice.Click
        Try

            Dim strSplit As String()
            Dim i As Integer



            ' A hyphen in Details field 1 marks a range of invoice numbers, and any other
            ' non-empty value is taken as a single invoice number.
            If dms.data("Details", 1, 0, 0).IndexOf("-") <> -1 Then
                ' For "1-2-3" the split gives three parts, and only the first two are read.
                strSplit = dms.data("Details", 1, 0, 0).Split("-"c)

                Dim objFunctions As New DmsObjects.Functions
                ' Both ends must pass IsNumeric, so "-5" (empty start) or "5-" (empty end) prints
                ' nothing. A numeric but too-large end such as "99999999999" passes IsNumeric,
                ' then CType throws OverflowException, which the Catch below logs.
                If IsNumeric(strSplit(0)) Then
                    If IsNumeric(strSplit(1)) Then
                        ' A reversed range such as "9-3" is skipped silently.
                        If CType(strSplit(0), Int32) <= CType(strSplit(1), Int32) Then
                            ' The range is inclusive: "100-105" produces six documents, 100
                            ' through 105. Inside the loop the third GetDocument argument is
                            ' False, where the single-invoice call passes True.
                            For i = CType(strSplit(0), Int32) To CType(strSplit(1), Int32)
                                ' The wait message is shown and cleared again around each
                                ' document, so it names the invoice currently being produced.
                                dms.PleaseWait("Printing copy of invoice " & i)
                                objFunctions.GetDocument("INVOICE", i, False, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)
                                dms.PleaseWaitClear()
                            Next
                        End If
                    End If
                End If
            Else
                If dms.data("Details", 1, 0, 0) <> "" Then
                    Dim objFunctions As New DmsObjects.Functions
                    objFunctions.GetDocument("INVOICE", dms.data("Details", 1, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyInvoice_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub GroupBox2_Enter(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnCopyGoodsIn_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyGoodsIn.Click
        Try
            ' Goods-in uses Details field 2 and does nothing when that field is empty.
            If dms.data("Details", 2, 0, 0) <> "" Then
                Dim objFunctions As New DmsObjects.Functions
                objFunctions.GetDocument("GOODSIN", dms.data("Details", 2, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyGoodsIn_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnCopyJobCard_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyJobCard.Click
        Try
            ' The job card key is the job number plus "." plus the branch, so job "1234" at branch
            ' 2 gives "1234.2". This handler does not check the field for empty input.
            PrilaTec.JobCard.PrintJobCard(dms.data("Details", 3, 0, 0) & "." & dmsuser.BranchNo)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyJobCard_Click - Error: " & ex.Message, Nothing)


        End Try
    End Sub

    Private Sub btnCopyBatch_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyBatch.Click
        Try

            If dms.data("Details", 4, 0, 0) <> "" Then
                ' Using disposes the batch dialog once ShowDialog returns. The constructor
                ' receives Details field 4.
                Using db As New GalnoTra.frmCopyBatch(dms.data("Details", 4, 0, 0))
                    db.ShowDialog()
                End Using
            End If

        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyBatch_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnIssuesToJob_Click(sender As System.Object, e As System.EventArgs) Handles btnIssuesToJob.Click
        Try
            lblJobCardHeader.Text = "Parts Issues"
            ' The "tmp" record is recreated before field 1 is set, so the key built here is what
            ' PopulateCallAsync receives.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Details", 3, 0, 0) & "." & dmsuser.BranchNo
            ' Parts issues and service invoices both fill rptJobCard, and only the header label
            ' shows which list is loaded. The results arrive asynchronously, so rows can be picked
            ' only after the call returns.
            rptJobCard.PopulateCallAsync("WIN.WORKS.ISSUES.TO.JOBS", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnIssuesToJob_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Column 0 of the chosen row is taken as an invoice number, whichever of the two job lists
    ''' filled the grid.
    ''' </summary>
    Private Sub rptJobCard_RowSelected(RowNo As Integer) Handles rptJobCard.RowSelected
        Try
            Dim objFunctions As New DmsObjects.Functions
            objFunctions.GetDocument("INVOICE", rptJobCard.Item(RowNo, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)

        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_rptJobCard_RowSelected - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnServiceInvoices_Click(sender As System.Object, e As System.EventArgs) Handles btnServiceInvoices.Click
        Try
            lblJobCardHeader.Text = "Service Invoices"
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Details", 3, 0, 0) & "." & dmsuser.BranchNo
            rptJobCard.PopulateCallAsync("WIN.WORKS.INVOICES.FROM.JOB", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnServiceInvoices_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click

        Try
            dms.CreateRecordOnly("tmp")
            ' The vehicle search key uses Details field 5 with the same "value.branch" form as the
            ' job card key.
            dms.data("tmp", 1, 0, 0) = dms.data("Details", 5, 0, 0) & "." & dmsuser.BranchNo
            rptSalesIssues.PopulateCallAsync("WIN.VEHICLES.ISSUES", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnSearch_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub rptSalesIssues_RowSelected(RowNo As Integer) Handles rptSalesIssues.RowSelected
        Try
            Dim objFunctions As New DmsObjects.Functions
            objFunctions.GetDocument("INVOICE", rptSalesIssues.Item(RowNo, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)

        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_rptSalesIssues_RowSelected - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try

            ' The match is on the designer name of the tab page and is case-sensitive:
            ' "TabPurchaseOrder" has a capital T. A page not listed here leaves AcceptButton as it
            ' was.
            Select Case TabControl1.SelectedTabPage.Name
                Case "tabInvoices"
                    Me.AcceptButton = Me.btnCopyInvoice
                Case "tabService"
                    Me.AcceptButton = Me.btnIssuesToJob
                Case "tabGoodsIn"
                    Me.AcceptButton = Me.btnCopyGoodsIn
                Case "tabVehicle"
                    Me.AcceptButton = Me.btnSearch

                Case "tabBatch"
                    Me.AcceptButton = Me.btnCopyBatch

                Case "TabPurchaseOrder"
                    Me.AcceptButton = Me.btnCopyPurchaseOrder
                Case "tabDayEnd"
                    Me.AcceptButton = Me.btnDayEndReport
                    ' Focus goes to the date box, so the date can be typed and Enter pressed
                    ' straight away.
                    Me.txtDayEndDate.Focus()


            End Select
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnCopyPurchaseOrder_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyPurchaseOrder.Click

        Try
            Dim objFunctions As New DmsObjects.Functions
            ' The purchase order number comes from field 1 of the "PurchaseOrder" record and is
            ' not checked for empty input.
            objFunctions.GetDocument("PURCHASEORDER", dms.data("PurchaseOrder", 1, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyPurchaseOrder_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub


    ''' <summary>
    ''' This handler is wired to the control named btn. It opens the purchase-order view with the
    ''' same number the copy button uses.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles btn.Click
        Try
            Dim db As New DmsPurchaseOrder.frmPurchaseOrderView(dms.data("PurchaseOrder", 1, 0, 0))
            db.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub TabPurchaseOrder_Click(sender As Object, e As System.EventArgs) Handles TabPurchaseOrder.Click

    End Sub

    Private Sub btnDayEndReport_Click(sender As System.Object, e As System.EventArgs) Handles btnDayEndReport.Click
        Try
            Dim objFunctions As New DmsObjects.Functions

            ' Printer is set to OnScreen, and the same print type is also passed as the last
            ' argument of GetDocument.
            objFunctions.Printer = DmsObjects.Functions.PrintType.OnScreen
            ' The day-end report is looked up by the value in field 1 of the "DayEndDate" record.
            objFunctions.GetDocument("DAYENDREPORT", dms.data("DayEndDate", 1, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True, DmsObjects.Functions.PrintType.OnScreen)
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnDayEndReport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click

    End Sub
End Class
