' Shows a staff activity report in a grid, and lets the user print it, export it, or open a
' customer from a row. The constructor creates a blank "Parameter" record. The button puts the
' current user's staff number in field 1 of that record and passes the record to the asynchronous
' "WIN.STAFF.ACTIVITY" call that fills the grid. The print heading reads fields 2 and 3 of the
' same record as dates.
Imports DorleVo.clsDmsData
Imports System.Threading
Imports DorleVo
Imports TalvoTia
Public Class frmShowroomLog
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
        dms.createrecord("Parameter", "PARAMETERS", "JUNK", ReadAction.BlankRecord)
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            dms.set_data("Parameter", 1, 0, 0, dmsuser.StaffNo)
            With tblReport
                ' Detaches the previous result before the asynchronous call fills the grid again.
                .DataSource = Nothing
                .DataMember = ""
                .AllowUpdate = False
                .PopulateCallAsync("WIN.STAFF.ACTIVITY", dms.get_record("Parameter"))
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("frmShowroomLog_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            tblReport.Heading = "Showroom Log From " & dms.get_dataDate("Parameter", 2, 0, 0) & " to " & dms.get_dataDate("Parameter", 3, 0, 0)
            tblReport.Print("")
        Catch ex As Exception
            Me.WriteDiagnostics("frmShowroomLog_mnuPrint_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub mnuExportExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        tblReport.ExportCsv()
    End Sub
    Private Sub tblReport_RowSelected(ByVal RowNo As Integer) Handles tblReport.RowSelected
        Try
            Dim customer As New JalriTo.Customer
            ' Column 0 of the selected row is taken as the customer id.
            customer.CustomerId = tblReport(RowNo, 0)
            ' The customer dialog runs on its own thread, so this form's thread is not blocked
            ' while it is open.
            Dim custUI As Thread = New Thread(New ThreadStart(AddressOf customer.DisplayCustomerDialog))
            custUI.Start()
        Catch ex As Exception
            Me.WriteDiagnostics("frmShowroomLog_tblReport_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

End Class
