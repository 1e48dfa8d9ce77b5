' Prints the van delivery sheets for the user's branch: loading sets the van list's
' branch-specific lookup, and the button sends the branch number to a host program, then prints
' its converted text output and closes the form.
Imports DorleVo
Imports EvlaTo

Public Class frmVanDeliverySheet

    Private Sub frmVanDeliverySheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The lookup name ends with the branch number, so branch 5 gives "PARTS.VANS.5".
            lstVanNo.LookupItemName = "PARTS.VANS." & dmsuser.BranchNo

        Catch ex As Exception
            WriteDiagnostics("frmVanDeliverySheet_frmVanDeliverySheet_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        Try
            dms.PleaseWait("Printing Van Delivery Sheets")
            Dim frm As New DmsForm
            ' Field 3 of the "Data" record passes the branch number to the called program.
            dms.data("Data", 3, 0, 0) = dmsuser.BranchNo
            dms.CreateRecordOnly("Print")
            dms.record("Print") = dms.CallProg("WIN.PARTS.VAN.SHEETS", dms.record("Data"))
            frm.SelectPortraitReportPrinter()
            frm.PrintForm(frm.ConvertTxtToInvoiceForm(dms.record("Print").StringVal, dmsuser.BranchNo))
            dms.PleaseWaitClear()

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmVanDeliverySheet_DmsButton1_Click - Error: " & ex.Message, Nothing)
            ' Clears the wait message here too, because the clear on the success path was skipped.
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Printing Van Delivery Sheets failed: " & ex.Message, MsgBoxStyle.Exclamation, "Van Delivery Sheets")
        End Try
    End Sub

End Class
