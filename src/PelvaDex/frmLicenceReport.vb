''' <summary>
''' Loads the licence report when the form opens: it sets field 1 of a scratch record named "tmp" to
''' a fixed text value and passes that record to WIN.LICENCE.REPORT through the report control's
''' asynchronous populate call; any failure is only logged.
''' </summary>
Public Class frmLicenceReport

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    Private Sub frmLicenceReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "hello")
            rptLicences.PopulateCallAsync("WIN.LICENCE.REPORT", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmLicenceReport_frmLicenceReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
