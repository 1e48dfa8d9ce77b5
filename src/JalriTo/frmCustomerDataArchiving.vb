''' <summary>
''' On load, reads or creates the "GDPR.SETTINGS" record of the "PARAMETERS" file under handle
''' "GDPR"; the button then sets field 1 to "1", stamps field 12 with the current staff number and
''' Iconv-converted date, writes the record, and closes.
''' </summary>
Public Class frmCustomerDataArchiving


    Private Sub frmCustomerDataArchiving_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("GDPR", "PARAMETERS", "GDPR.SETTINGS", DorleVo.clsDmsData.ReadAction.ReadOrCreate)

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click


        dms.set_data("GDPR", 1, 0, 0, "1")
        dms.set_data("GDPR", 12, 1, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
        dms.set_data("GDPR", 12, 2, 0, dms.Iconv(CStr(Today.Date), "D"))

        dms.WriteRecord("GDPR")

        Me.Close()
    End Sub
End Class
