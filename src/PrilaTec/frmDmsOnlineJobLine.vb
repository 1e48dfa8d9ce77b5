' Edits one job line for online booking, held in the Job record, where field 1 is the description
' and field 2 the job code. Both properties read and write those fields directly. Select Job
' offers an operation picker, and Close accepts the line only if the description fits the booking
' website. Each handler logs exceptions to diagnostics instead of letting them propagate.
Imports DorleVo.clsDmsData

Public Class frmDmsOnlineJobLine

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmDmsOnlineJobLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try
            ' A 45-character description passes; at 46 the message is shown and the dialog stays
            ' open with its result unchanged.
            If dms.get_data("Job", 1, 0, 0).Length > 45 Then
                Call DmsMsgbox("Please ensure description is less than 45 characters long in order to fit the online booking website", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnlineJobLine.vb_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnSelectJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectJob.Click

        Try
            Dim Fao As frmAddOperation

            Call dms.CreateRecordOnly("JobCard")
            ' Field 42 of the fresh JobCard record is preset before the record is handed to
            ' frmAddOperation.
            dms.set_data("JobCard", 42, 0, 0, "1.1.1.1.1.1.1.1")

            Fao = New frmAddOperation(dms.get_record("JobCard"), 1)
            If Fao.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.set_record("JobCard", Fao.Jobcard)
                ' Only the first value of the returned job card's field 7 is copied into the job
                ' code.
                dms.set_data("Job", 2, 0, 0, dms.get_data("JobCard", 7, 1, 0))
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' whether or not the user accepted.
            Fao.Dispose()
            Fao = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmDmsOnlineJobLine.vb_btnSelectJob_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Because this reads the same field the Close check measures, callers reading it after an OK
    ''' result get a description of at most 45 characters.
    ''' </summary>
    Property Description() As String
        Get
            Return dms.get_data("Job", 1, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.set_data("Job", 1, 0, 0, value)
        End Set
    End Property

    Property JobCode() As String
        Get
            Return dms.get_data("Job", 2, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.set_data("Job", 2, 0, 0, value)
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsOnlineJobLine.vb_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
