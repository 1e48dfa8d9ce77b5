' Records counted quantities of parts at the user's branch and posts each count as a stock
' adjustment through host programs. A part arrives by typing, by search, or from a queue filled
' from the daily list or a numbered check sheet. PopulatePart validates it, btnCheck_Click posts
' it and adds it to an in-memory table shown by the report, and getNextPart moves to the next
' queued part. _BatchNo and _StockCheckRef carry state from one posting to the next, and
' btnComplete_Click prints the adjustment document for the reference and starts an empty list. A
' barcode setting changes the default quantity and which button Enter presses.
Imports DmsInterfaces
Imports DmsInterfaces.Manufacturer
Imports DmsObjects
Imports System.Data.SqlClient
Imports Stimulsoft.Report
Imports TalvoTia

Imports DorleVo

Public Class frmPartsStockCheck
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' ds holds one table of the counts posted since the last Complete, and dv is its default view,
    ''' which the report control displays.
    ''' </summary>
    Dim ds As DataSet
    Dim dv As DataView
    Private _Retail As Boolean = False
    ''' <summary>
    ''' Stays empty until the first posting returns a reference, and Complete prints only when it is
    ''' non-empty.
    ''' </summary>
    Private _StockCheckRef As String
    Private _BatchNo As String
    Public Property Retail() As Boolean
        Get
            Return _Retail
        End Get
        Set(ByVal Value As Boolean)
            _Retail = Value
        End Set
    End Property

    Public Sub DmsShowDialog()
        MyBase.ShowDialog()

    End Sub

    Private Sub frmPartsStockCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        createDataSet()
    End Sub

    ''' <summary>
    ''' Builds a new DataSet on every call, so calling it again discards all listed rows and binds
    ''' the report to the new, empty view. Failures are only logged.
    ''' </summary>
    Private Sub createDataSet()
        Try
            ds = New DataSet
            ds.Tables.Add("Data")
            ds.Tables(0).Columns.Add("Part_No", GetType(String))
            ds.Tables(0).Columns.Add("Description", GetType(String))
            ds.Tables(0).Columns.Add("Qty", GetType(Double))
            ds.AcceptChanges()
            dv = ds.Tables(0).DefaultView
            DmsReport1.DataSource = dv
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_createDataSet - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        PopulatePart()
    End Sub

    ''' <summary>
    ''' Reads the part number from Part field 1 and does nothing when it is blank. The branch goes
    ''' into field 2 before the lookup so the details come back for this branch.
    ''' </summary>
    Private Sub PopulatePart()
        Try
            If dms.data("Part", 1) = "" Then Exit Sub
            dms.CreateRecordOnly("PartDetails")
            dms.data("Part", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.Record("PartDetails") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.Record("Part"))
            ' A lookup result of "0" in field 1, or any text in field 90, counts as not found. The
            ' entry is then cleared so the bad number cannot be posted.
            If dms.data("PartDetails", 1) = "0" Or dms.data("PartDetails", 90) <> "" Then
                clsDmsData.DmsMsgbox("Invalid Part No!", MsgBoxStyle.Exclamation, "Parts Stock Check")
                dms.data("Part", 1) = ""
                dms.resetrecord("Part")
                dms.resetrecord("PartDetails")
                txtPartNo.Focus()
                Exit Sub
            End If
            ' Replaces the typed number with the one the lookup returned, so both the row and the
            ' posting use that value.
            dms.data("Part", 1) = dms.data("PartDetails", 2)
            dms.RefreshControls()
            ' In barcode mode each scanned part starts at a quantity of one, and the cursor goes
            ' to the quantity box so the user can change it.
            If dms.DataNumeric("Barcode", 1) = "1" Then
                dms.DataNumeric("Part", 3) = "1"
                txtQty.Focus()

            End If
            Me.AcceptButton = btnCheck
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_PopulatePart - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the quantity, asks whether a recent count should be added to, and posts the count.
    ''' It then logs the row and moves to the next part.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Try
            ' Only a blank quantity is rejected here. The next check rejects negatives only, so
            ' zero is a valid count.
            If dms.data("Part", 3) = "" Then
                clsDmsData.DmsMsgbox("Must Enter Qty!", MsgBoxStyle.Exclamation, "Parts Stock Check")

                Exit Sub
            End If

            If dms.DataNumeric("Part", 3) < 0 Then
                clsDmsData.DmsMsgbox("Quantity must be greater or equal to zero!", MsgBoxStyle.Exclamation, "Parts Stock Check")

                Exit Sub
            End If

            ' Field 56 holds the last check date as a day number, compared with today. For
            ' example, if it was checked on day 20000, the prompt appears up to day 20013, because
            ' 20014 > 20013, but not on day 20014. Answering Yes adds the stock figure in field
            ' 50: entering 3 when field 50 holds 5 posts 8.
            If dms.data("PartDetails", 56) <> "" And dms.DataNumeric("PartDetails", 56) + 14 > clsDmsData.Date Then
                If clsDmsData.DmsMsgbox("Part has been stock checked on the " & dms.DataDate("PartDetails", 56) & ". Is this additional to this stock?", MsgBoxStyle.YesNo, "Additional Stock?") = MsgBoxResult.Yes Then
                    dms.DataNumeric("Part", 3) = dms.DataNumeric("Part", 3) + dms.DataNumeric("PartDetails", 50)
                End If
            End If
            ' The row is added before the posting is built, so the row count in field 7 includes
            ' this part. That gives 1 for the first count since the last Complete, 2 for the
            ' second, and so on.
            Dim row As DataRow = ds.Tables(0).NewRow
            row.Item("Part_No") = dms.data("Part", 1)
            row.Item("Description") = dms.data("PartDetails", 3)
            row.Item("Qty") = dms.data("Part", 3)
            ds.Tables(0).Rows.Add(row)

            dms.CreateRecordOnly("StockCheck")
            dms.data("StockCheck", 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("StockCheck", 2) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("StockCheck", 3) = dms.data("Part", 1)
            dms.data("StockCheck", 4) = dms.data("Part", 3)
            dms.data("StockCheck", 5) = _BatchNo
            dms.data("StockCheck", 6) = _StockCheckRef
            dms.data("StockCheck", 7) = ds.Tables(0).Rows.Count
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.PARTS.STOCK.ADJ", dms.record("StockCheck"))
            ' Batch and reference come back from the posting and are sent with the next count. All
            ' counts until Complete share one reference. The first count sends an empty reference,
            ' and as batch the daily or sheet marker, if one was started, or nothing.
            _BatchNo = dms.data("Result", 3)
            _StockCheckRef = dms.data("Result", 2)
            ' Clears both part records so nothing from this part carries into the next lookup.
            dms.resetrecord("Part")
            dms.resetrecord("PartDetails")
            ' Sets the button Enter presses: Load in barcode mode, Complete otherwise.
            If dms.DataNumeric("Barcode", 1) = 1 Then
                Me.AcceptButton = btnLoad
            Else
                Me.AcceptButton = btnComplete
            End If

            txtPartNo.Focus()
            dms.RefreshControls()
            ' Advances the queue, or re-enables free part entry when the queue is empty. The
            ' quantity is cleared afterwards, so the next part starts with a blank count.
            getNextPart()
            dms.data("Part", 3) = ""
            txtQty.Text = ""
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_btnCheck_Click - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Previews the adjustment document for the shared reference, if any counts were posted. It
    ''' then clears the reference and the on-screen list, so the next count starts a new reference.
    ''' </summary>
    Private Sub btnComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        Try

            If _StockCheckRef <> "" Then
                Dim f As Functions = New Functions
                f.Printer = Functions.PrintType.printPreview
                f.GetDocument("STOCKADJ", _StockCheckRef, False, CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo), False, 5, 1, True)
            End If
            _StockCheckRef = ""
            createDataSet()
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_btnComplete_Click - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub mnuDailyStockCheckSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DailyStockCheck()
    End Sub

    ''' <summary>
    ''' Reads the parameter record of today's daily parts. The field numbered by the branch holds
    ''' that branch's part numbers as values. For branch 3, each value of field 3 is copied in order
    ''' into PartsList field 1.
    ''' </summary>
    Private Sub DailyStockCheck()
        Try
            dms.createrecord("List", "PARAMETERS", "TODAYS.DAILY.STOCK.TAKE")
            dms.CreateRecordOnly("PartsList")
            For cnt As Integer = 1 To dms.Dcount("List", TalvoTia.frmDmsBase.dmsuser.BranchNo)
                dms.data("PartsList", 1, cnt, 0) = dms.data("List", TalvoTia.frmDmsBase.dmsuser.BranchNo, cnt)
            Next
            ' Marks the batch as the daily check for the next posting, then loads the first queued
            ' part.
            _BatchNo = "DAILY"
            getNextPart()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_DailyStockCheck - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the sheet from the branch's own stock-check file, keyed by the number typed in. A
    ''' record with no fields means the sheet is not found, and the queue and batch are left
    ''' unchanged.
    ''' </summary>
    Private Sub EnterStockCheckSheet()
        Try
            Dim StockCheckSheet As String = dms.InputBox("Sheet No", "Stock Check Sheet No", "")
            dms.createrecord("List", "PARTS.STOCK.CHECK,BR" & TalvoTia.frmDmsBase.dmsuser.BranchNo, StockCheckSheet)
            If dms.Dcount("List") = 0 Then
                clsDmsData.DmsMsgbox("Sheet does not exist", MsgBoxStyle.Exclamation, "Stock Check")
                Exit Sub
            End If
            dms.CreateRecordOnly("PartsList")
            For cnt As Integer = 1 To dms.Dcount("List")
                ' The first value of each field of the sheet is taken as one part number for the
                ' queue.
                dms.data("PartsList", 1, cnt, 0) = dms.data("List", cnt, 1)
            Next
            _BatchNo = StockCheckSheet
            getNextPart()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_EnterStockCheckSheet - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Treats the values of PartsList field 1 as a first-in, first-out queue. An empty first value
    ''' means the queue is done.
    ''' </summary>
    Private Sub getNextPart()
        Try
            dms.resetrecord("Part")
            If dms.data("PartsList", 1) = "" Then
                txtPartNo.Enabled = True
                txtPartNo.Focus()
                Exit Sub
            End If
            ' The head of the queue is looked up first and then deleted, so the next call takes
            ' the following part.
            dms.data("Part", 1) = dms.data("PartsList", 1, 1, 0)
            PopulatePart()
            dms.Delete("PartsList", 1, 1, 0)
            ' Part entry is locked while the queue is worked through, and it is unlocked again in
            ' the empty branch above.
            txtPartNo.Enabled = False
            txtQty.Focus()
            Me.AcceptButton = btnCheck
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_getNextPart - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the action from the button's tag; tags not listed do nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)
        Try
            Select Case e.Button.Tag
                Case "0"
                    DailyStockCheck()
                Case "1"
                    StockCheckSheets()
                Case "4" 'ENTER STOCK SHEET
                    EnterStockCheckSheet()
                Case "2"
                    ExceptionReport()
                Case "99"
                    Me.Close()
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_ToolBar1_ButtonClick - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes this form's Retail flag on, then shows the sheets form modally and disposes it once
    ''' it closes.
    ''' </summary>
    Private Sub StockCheckSheets()
        Try
            Dim frm As New frmStockCheckSheets
            frm.Retail = Retail
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_StockCheckSheets - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub ReprintStockCheckSheets()
        Try
            Dim frm As New frmReprintStockCheckSheets
            frm.Retail = Retail
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_ReprintStockCheckSheets - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub ExceptionReport()
        Try
            Dim frm As New frmStockCheckExceptionReport
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_ExceptionReport - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first field of the Barcode record. In barcode mode the Load and Search buttons
    ''' appear and Load becomes the Enter default; otherwise they are hidden and Complete is the
    ''' default.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged
        Try
            If dms.DataNumeric("Barcode", 1) = "1" Then
                btnLoad.Visible = True : Me.AcceptButton = btnLoad
                btnSearch.Visible = True
            Else
                btnLoad.Visible = False : Me.AcceptButton = btnComplete
                btnSearch.Visible = False
            End If
            txtPartNo.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_DmsCheckBox1_CheckedChanged - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnDailyCheck_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDailyCheck.ItemClick
        DailyStockCheck()
    End Sub

    Private Sub btnEnterSheet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnterSheet.ItemClick

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        StockCheckSheets()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ExceptionReport()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' A part chosen in the search dialog goes through the same validation as a typed one.
    ''' Cancelling leaves the current entry as it is.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim frm As New frmSearchPart
            Dim rslt As DialogResult = frm.ShowDialog
            If rslt = Windows.Forms.DialogResult.OK Then
                dms.data("Part", 1, 0, 0) = frm.PartNo
                PopulatePart()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnStockAdjReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnStockAdjReport.ItemClick
        Try
            Dim frm As New frmPartsStockAdjustmentReport
            frm.WindowState = FormWindowState.Maximized
            frm.BringToFront()
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_btnStockAdjReport_ItemClick - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the host for the daily stock-take page for this branch as text. The text is laid out as
    ''' a branch form and printed on the landscape report printer.
    ''' </summary>
    Private Sub btnPrintDailyStockCheck_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintDailyStockCheck.ItemClick
        Try
            dms.PleaseWait("Printing Daily Stock Check Sheet")

            Dim f As New EvlaTo.DmsForm
            f.SelectLandscapeReportPrinter()

            dms.data("tmp", 1) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("tmp", 2) = "0"
            dms.CreateRecordOnly("Report")
            dms.Record("Report") = dms.CallProg("WIN.PARTS.STOCK.TAKE.LIST.PAGE", dms.Record("tmp"))

            f.PrintForm(f.ConvertTxtToInvoiceForm(dms.Record("Report").StringVal, TalvoTia.frmDmsBase.dmsuser.BranchNo))

            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("frmPartsStockCheck_btnPrintDailyStockCheck_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEnterSheet2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEnterSheet2.ItemClick
        EnterStockCheckSheet()
    End Sub

    Private Sub btnReprintSheets_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReprintSheets.ItemClick
        ReprintStockCheckSheets()
    End Sub
End Class
