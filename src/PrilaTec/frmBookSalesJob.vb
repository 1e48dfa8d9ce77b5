' Books a sales job from a job card. The constructor copies the job card into a SalesJob record.
' Loading the form opens a diary dialog to pick the date and shift, and the Change Date button can
' reopen it. Confirming sends the SalesJob record to a server program and closes the form on
' success.
Imports DorleVo
Imports PrideRel
Public Class frmBookSalesJob
    Inherits TalvoTia.frmDmsBase


    Public Sub New(JobCard As DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = JobCard
        dms.CreateRecordOnly("SalesJob")
        ' Field 1 of SalesJob takes field 47 of the job card; SelectDate fills fields 2 to 6.
        dms.data("SalesJob", 1) = dms.data("Jobcard", 47)

    End Sub

    Private Sub frmBookSalesJob_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            SelectDate()

            With DmsCheckBox1
                .Enabled = True
                .Visible = True
                ' Pre-ticks the checkbox only when the chosen start date is today.
                If CDate(dms.dataDate("SalesJob", 2)) = Today Then
                    .Checked = True
                End If
            End With

        Catch ex As Exception
            WriteDiagnostics($"frmBookSalesJob_Load - Error: {ex.Message}")
        End Try
    End Sub
    Private Sub SelectDate()
        Try
            Dim frmDiaryDisplay As New frmDiaryDisplay()
            ' On cancel the SalesJob date fields keep their earlier values; on OK the start and
            ' end fall on the same chosen day, fixed at 09:00 to 17:00.
            If frmDiaryDisplay.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                dms.data("SalesJob", 2) = frmDiaryDisplay.Date
                dms.dataTime("SalesJob", 3) = "09:00"
                dms.data("SalesJob", 4) = frmDiaryDisplay.Date
                dms.dataTime("SalesJob", 5) = "17:00"
                dms.data("SalesJob", 6) = frmDiaryDisplay.Shift
            End If
            frmDiaryDisplay.Dispose()
            frmDiaryDisplay = Nothing
        Catch ex As Exception
            WriteDiagnostics($"SelectDate - Error: {ex.Message}")
        End Try
    End Sub
    Private Sub btnChangeDate_Click(sender As Object, e As EventArgs) Handles btnChangeDate.Click
        Try
            SelectDate()
        Catch ex As Exception
            WriteDiagnostics("btnChangeDate_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private _autoAccept As Boolean = False
    Public Property AutoAccept As Boolean
        Get
            Return _autoAccept
        End Get
        Set(value As Boolean)
            _autoAccept = value
        End Set
    End Property
    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.WORKS.ACCEPT.SALES.JOB", dms.record("SalesJob"))
            ' A result field 1 of "1" means success; otherwise field 2 is shown as the error and
            ' the form stays open.
            If dms.data("Result", 1) = "1" Then
                ' AutoAccept is set true only here, after a successful booking with the box
                ' ticked.
                If DmsCheckBox1.CheckState = CheckState.Checked Then
                    Me.AutoAccept = True
                End If
                Me.Close()
            Else
                Call DmsMsgbox("Error Booking Sales Job" & vbCrLf & dms.data("Result", 2), vbExclamation, "Book in Sales Job")
            End If
        Catch ex As Exception
            WriteDiagnostics("btnConfirm_Click - Error: " & ex.Message)
            Call DmsMsgbox("Error Booking Sales Job" & vbCrLf & ex.Message, vbExclamation, "Book in Sales Job")
        End Try
    End Sub
End Class
