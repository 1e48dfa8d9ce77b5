''' <summary>
''' A dialog that collects a job card note, optionally with follow-up date, time, type and address,
''' in the in-memory record "tmpNote". The caller reads the entered values back through the
''' read-only properties once the dialog closes with OK. The constructors create the "tmpNote" and
''' "JobCard" records. The handlers then read and write them: the type lookup copies a contact value
''' from the job card into the note, and choosing a standard note fetches its text from a host
''' program. OK is refused while the note text is empty.
''' </summary>
Public Class frmJobCardNote

    Public Sub New(JobCard As PrideRel.DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()

        ' Both records must exist before any property or handler runs, since all of them read
        ' "tmpNote" and the handlers also read "JobCard".
        dms.CreateRecordOnly("tmpNote")
        dms.CreateRecordOnly("JobCard")
        dms.set_record("JobCard", JobCard)
    End Sub
    ''' <summary>
    ''' The value of nofollow is never read; choosing this overload only hides the follow-up, type
    ''' and email/SMS controls.
    ''' </summary>
    Public Sub New(JobCard As PrideRel.DynamicArray, nofollow As String)

        ' This call is required by the designer.
        InitializeComponent()

        dms.CreateRecordOnly("tmpNote")
        dms.CreateRecordOnly("JobCard")
        dms.set_record("JobCard", JobCard)

        Label2.Visible = False
        Label3.Visible = False
        DmsTextBox2.Visible = False
        DmsTextBox3.Visible = False
        lblEmailSms.Visible = False
        txtEmailSms.Visible = False
        DmsLookup1.Visible = False
        Label4.Visible = False
    End Sub

#Region "Functions"

    ''' <summary>
    ''' These properties map fields 1 to 5 of "tmpNote" in order: note, follow-up date, follow-up
    ''' time, type, address.
    ''' </summary>
    Public ReadOnly Property Note As String
        Get
            Note = dms.get_data("tmpNote", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property followUpDate As String
        Get
            followUpDate = dms.get_data("tmpNote", 2, 0, 0)
        End Get
    End Property

    Public ReadOnly Property followUpTime As String
        Get
            followUpTime = dms.get_data("tmpNote", 3, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Type As String
        Get
            Type = dms.get_data("tmpNote", 4, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Address As String
        Get
            Address = dms.get_data("tmpNote", 5, 0, 0)
        End Get
    End Property

#End Region

#Region "Events"

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmJobCardNote.vb_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            ' Only the note text is required; the follow-up fields may be left empty.
            If dms.get_data("tmpNote", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter note!", MsgBoxStyle.Exclamation, "Job Card Note")
                Exit Sub
            End If

            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmJobCardNote.vb_btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try

            ' For "1" or "2", value 1 or value 2 of job card field 29 goes into field 5. "0" hides
            ' the controls but leaves any copied value in field 5, and other codes change nothing.
            Select Case dms.get_data("tmpNote", 4, 0, 0)
                Case "0"
                    lblEmailSms.Visible = False
                    txtEmailSms.Visible = False
                Case "1"
                    lblEmailSms.Visible = True
                    txtEmailSms.Visible = True
                    lblEmailSms.Text = "SMS No"
                    dms.set_data("tmpNote", 5, 0, 0, dms.get_data("JobCard", 29, 1, 0))
                Case "2"
                    lblEmailSms.Visible = True
                    txtEmailSms.Visible = True
                    lblEmailSms.Text = "Email Address"
                    dms.set_data("tmpNote", 5, 0, 0, dms.get_data("JobCard", 29, 2, 0))
            End Select

        Catch ex As Exception
            WriteDiagnostics("frmJobCardNote.vb_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtStandardNote_DmsChanged() Handles txtStandardNote.DmsChanged

        Try

            ' An empty standard note code exits early, so clearing the lookup keeps any note
            ' already typed.
            If dms.get_data("StandardNote", 1, 0, 0) = "" Then Exit Sub

            ' Request layout: field 1 holds the standard note code and field 2 holds job card
            ' field 47.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("StandardNote", 1, 0, 0))
            dms.set_data("tmp", 2, 0, 0, dms.get_data("JobCard", 47, 0, 0))

            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.WORKS.STANDARD.NOTE.GET", dms.get_record("tmp")))

            ' Overwrites any note text already entered with field 1 of the returned record.
            dms.set_data("tmpNote", 1, 0, 0, dms.get_data("Result", 1, 0, 0))

        Catch ex As Exception
            WriteDiagnostics("frmJobCardNote.vb_txtStandardNote_DmsChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#End Region

End Class
