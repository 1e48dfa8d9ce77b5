' Handles ribbon clicks for the enquiry form: emailing the enquiry, starting a finance application
' and getting a guide valuation. The finance and valuation handlers build scratch records in the
' shared dms store, send them to a named server program through CallProgAsync, and read the reply
' by field position.
Imports DevExpress.XtraBars
Imports TalvoTia
Imports DorleVo

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry
    Private Async Sub emailFinanceBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles emailFinanceBtn.ItemClick
        Await emailEnquiry()
    End Sub


    Private Async Sub financeApplyBtn_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles financeApplyBtn.ItemClick
        ' An empty finance type stops the handler before anything is saved or sent.
        If frmFinance.ComboBox1.Text = "" Then
            clsDmsData.DmsMsgbox("Please select a finance type", MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        Try
            updateenquiryRecordFromfinance()
            ' The enquiry is saved before its number goes to the server program, then reread so
            ' frmFinance.enquiry gets the updated record.
            Save(False)
            dms.CreateRecordOnly("param")
            dms.CreateRecordOnly("resp")
            dms.data("param", 1, 0, 0) = EnquiryNo
            dms.record("resp") = Await dms.CallProgAsync("WIN.FINACE.PREPOPULATEPROPOSAL", dms.record("param"))
            Await ReadEnquiryRecordAsync()
            frmFinance.enquiry = dms.record("Enquiry")
            ' Field 2 of the server reply is passed to the application dialog.
            Using frm As New frmapplyCodeweaver(dms.data("resp", 2, 0, 0))
                frm.ShowDialog()
            End Using

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    Private Async Sub btnGuideValuation_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGuideValuation.ItemClick
        dms.CreateRecordOnly("CapResult")
        dms.CreateRecordOnly("CapTemp")
        dms.data("CapTemp", 1, 0, 0) = dms.data("Enquiry", 63, 1, 0)
        dms.data("CapTemp", 2, 0, 0) = dms.data("Enquiry", 53, 1, 0)
        dms.record("CapResult") = Await dms.CallProgAsync("WIN.VEHICLE.VALUATION", dms.record("CapTemp"))
        ' Each of the four result fields overwrites enquiry fields 152 to 155 only when non-empty,
        ' so a blank result keeps the existing value.
        If dms.data("CapResult", 1, 0, 0) <> "" Then
            dms.data("Enquiry", 152, 1, 0) = dms.data("CapResult", 1, 0, 0)
        End If
        If dms.data("CapResult", 2, 0, 0) <> "" Then
            dms.data("Enquiry", 153, 1, 0) = dms.data("CapResult", 2, 0, 0)
        End If
        If dms.data("CapResult", 3, 0, 0) <> "" Then
            dms.data("Enquiry", 154, 1, 0) = dms.data("CapResult", 3, 0, 0)
        End If
        If dms.data("CapResult", 4, 0, 0) <> "" Then
            dms.data("Enquiry", 155, 1, 0) = dms.data("CapResult", 4, 0, 0)
        End If

    End Sub

    Private Delegate Function iGetImage(StockNo As String, ImageNo As String) As Byte()

End Class
