' Shows the outcome of creating appointments and can print their job cards. The constructor stores
' the passed DynamicArray as record "Result", which Load and the confirm button later read. Load
' shows the appointment numbers from attribute 3 and the message in attribute 6. Confirm hides the
' form and, when "PrintJobCard" attribute 1 is "1", prints one job card for each appointment
' number.
Imports TalvoTia

Public Class frmConfirmAppointmentDialog
    Inherits TalvoTia.frmDmsBase

    Public Sub New(Result As PrideRel.DynamicArray)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Defaults
        dms.CreateRecordOnly("Result")
        ' Attribute 3 holds the appointment numbers separated by VM, and attribute 6 holds the
        ' loan car message.
        dms.record("Result") = Result
    End Sub

    Private Sub frmConfirmAppointmentDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Values A and B in attribute 3, separated by VM, display as "Appointment No(s) A/B
            ' created".
            lblJobNoText.Text = "Appointment No(s) " & dms.data("Result", 3).Replace(DorleVo.clsDmsData.VM, "/") & " created"
            lblLoanCarMessage.Text = dms.data("Result", 6)
        Catch ex As Exception
            WriteDiagnostics("frmConfirmAppointmentDialog.vb_frmConfirmAppointmentDialog_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try
            Me.Hide()
            ' Printing happens only when the value is exactly the string "1".
            If dms.data("PrintJobCard", 1) = "1" Then
                dms.PleaseWait("Printing Job Card(s)")
                ' Dcount gives the number of values in attribute 3, so each appointment number
                ' gets one PrintJobCard call using its 1-based index.
                For index As Integer = 1 To dms.Dcount("Result", 3)
                    JobCard.PrintJobCard(dms.data("Result", 3, index))
                Next
                dms.PleaseWaitClear()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmConfirmAppointmentDialog.vb_btnConfirm_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged

    End Sub
End Class
