' Takes a parts invoice through card payment and drives the pricing of VHC job parts.
' ProcessCreditCard looks through the PartsInvoice record for the first entry whose field 29 is 1
' and whose field 42 is nonzero, charges that amount through CardPayment and records the outcome
' in _cardSucess. The VHC flow starts from a job dialog, a job-row selection or PriceVhc. Each of
' these sets _jobNo and goes through StartVhcPricing, which loads the job's VHC record and sets up
' the screen. Completing the pricing sends the whole vhc record to a server program and reads back
' a success flag and a message.
Imports System.Drawing.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraBars.Ribbon
Imports DorleVo
Imports PrideRel
Imports PrilaTec
Imports System.Runtime.InteropServices
Imports Navigator.Common

Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    Private Async Sub ProcessCreditCard()
        ' _cardSucess is cleared first, so it stays False when no entry matches or when _isItCard
        ' is False.
        _cardSucess = False
        ' Entries are numbered from 1 up to the count of values in field 29. Only the first
        ' matching entry is charged, because Exit Do follows the attempt whatever its outcome.
        Dim numberentries As Integer = dms.Dcount("PartsInvoice", 29, 0)
        Dim i As Integer = 1

        Do While i <= numberentries
            If (dms.data("PartsInvoice", 29, i, 0) = 1 And
                    (dms.data("PartsInvoice", 42, i, 0) <> 0) And _isItCard) Then

                Dim cardpayment As New CardPayment(dmsuser.BranchNo)
                ' The amount in field 42 is passed as an integer. response(0) is the success flag,
                ' and response(1) holds either the value stored in field 61 or an error text.
                Dim response = Await cardpayment.ProcessCreditCardTransaction(CInt(dms.data("PartsInvoice", 42, i, 0)))
                If response(0) Then
                    dms.data("PartsInvoice", 61, i, 0) = CStr(response(1))
                    _cardSucess = True
                Else
                    ' A "NoSetUp" reply counts as success, and nothing is written to field 61. Any
                    ' other failure is shown to the user.
                    If response(1) = "NoSetUp" Then
                        _cardSucess = True
                    Else
                        clsDmsData.DmsMsgbox("Card payments error: " & response(1), MsgBoxStyle.OkOnly, Nothing)
                        _cardSucess = False
                    End If
                End If
                Exit Do
            Else
                i = i + 1
            End If
        Loop
        Dim logMessage As String = "Enter ProcessCreditCard()"
        LogMemberEvents(CLSID, ".ProcessCreditCard", logMessage.Split(CChar(clsDmsData.AM)))
        WriteDiagnostics("in ProcessCreditCard", Nothing)

    End Sub

    Private Async Sub BtnSelectVhcJob_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BtnSelectVhcJob.ItemClick
        Using frm As New FrmSelectVhcJobs()
            If frm.ShowDialog() = DialogResult.OK Then
                _jobNo = frm.JobNumber
                Await StartVhcPricing()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Removes one part from the VHC record. The request number comes from the focused view and the
    ''' part index from the focused card, and both must be positive. Fields 13 to 19, plus 24 and
    ''' 25, are deleted at that request and part position, and then the details are redrawn. Any
    ''' exception, including a focused view that is not a CardView, is only written to diagnostics.
    ''' </summary>
    Private Async Sub DeleteAutoVhcPart(sender As Object, e As ButtonPressedEventArgs)
        Try
            Dim view As ColumnView = CType(RptVhcItems.GridControl1.FocusedView, ColumnView)
            Dim cardView As CardView = TryCast(RptVhcItems.GridControl1.FocusedView, CardView)
            Dim requestNo As Integer = Convert.ToInt32(view.GetFocusedRowCellValue("Request Number"))
            Dim partIndex As Integer = Convert.ToInt32(cardView.GetFocusedRowCellValue("Part Index"))
            If requestNo > 0 AndAlso partIndex > 0 Then
                For field As Integer = 13 To 19
                    dms.Delete("vhc", field, requestNo, partIndex)
                Next
                dms.Delete("vhc", 24, requestNo, partIndex)
                dms.Delete("vhc", 25, requestNo, partIndex)
                PopulateVhcDetails()
            End If
        Catch ex As Exception
            WriteDiagnostics(String.Format("frmWorkshopJobProcessing.DeleteAutoVhcPart - Error: {0}", ex.Message), Nothing)
        End Try
    End Sub

    Private Async Sub BtnCompleteVhcJob_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BtnCompleteVhcJob.ItemClick
        ' On success the form closes if _fromworkshop is true, and then a confirmation is shown
        ' and the screen is reset. On failure the server's message is shown.
        Dim result As OperationResult = Await CompleteVhcItemPricing()
        If result.Success Then
            If Not IsNothing(_fromworkshop) AndAlso CBool(_fromworkshop) Then
                Me.Close()
            End If
            XtraMessageBox.Show("Vhc part pricing complete!", "VHC Pricing!", MessageBoxButtons.OK)
            ResetScreen()
        Else
            XtraMessageBox.Show(String.Format("Got an error while pricing the vhc:{0}{1}", vbCrLf, result.Message), "Oops!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Async Function CompleteVhcItemPricing() As Task(Of OperationResult)
        ' The server reply is kept as the vhcSaveResult record. Field 1 equal to "1" means
        ' success, and field 2 carries the message.
        dms.record("vhcSaveResult") = Await dms.CallProgAsync("WIN.AUTOVHC.RECORD.SET", dms.record("vhc"))
        Return New OperationResult With {
            .Success = dms.data("vhcSaveResult", 1, 0, 0) = "1",
            .Message = dms.data("vhcSaveResult", 2, 0, 0)
        }
    End Function

    Private Async Function ReadVhcRecord() As Task
        Await dms.ReadRecordAsync("vhc", "VEHICLE.HEALTH.CHECK", _jobNo)
    End Function

    Private Async Sub RptVhcJobs_RowSelected(rowNo As Integer) Handles RptVhcJobs.RowSelected
        ' Column 0 of the selected job row holds the job number.
        _jobNo = RptVhcJobs.Item(rowNo, 0)
        Await StartVhcPricing()
    End Sub

    ''' <summary>
    ''' PopulateVhcDetails draws from the vhc record read just before it, so the read must finish
    ''' first. Only then is the screen switched to VHC pricing mode.
    ''' </summary>
    Private Async Function StartVhcPricing() As Task
        _vhcJobNo = _jobNo
        setJob(_jobNo)
        Await ReadVhcRecord()
        PopulateVhcDetails()
        SetupScreenForAutoVhcPricing()
        btnNewPart.Visible = True
        _isVhcPartPricing = True
    End Function

    ''' <summary>
    ''' The caller supplies the job and the job line, and the pricing flag is set before loading.
    ''' </summary>
    Public Async Sub PriceVhc(jobno As String, jobline As String)
        _isVhcPartPricing = True
        _jobNo = jobno
        _jobline = jobline
        Await StartVhcPricing()
    End Sub

    ''' <summary>
    ''' A structure with two Integer fields, a size and a time value, laid out in declaration order.
    ''' </summary>
    Public Structure LASTINPUTINFO
        Public cbSize As Integer
        Public dwTime As Integer
    End Structure

End Class
