''' <summary>
''' Runs a tablet reception screen whose single grid switches between two job lists: jobs in today
''' and jobs to release. Both lists come from the same server call, fed with a parameters record
''' that carries the branch and a mode value. The jobs-in list loads when the window handle is
''' created, and the tiles switch lists or close the form. Picking a row opens an accept or release
''' dialog, chosen by the current mode, and then reloads that same list.
''' </summary>
Public Class frmServiceDigitalReception

    ''' <summary>
    ''' True while the grid shows jobs in and False while it shows jobs to release; row selection
    ''' reads it to pick the dialog.
    ''' </summary>
    Private _InOut As Boolean = True
    Private _wDiff As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms = New DorleVo.clsDmsData

    End Sub

    Private Sub showJobsIn()
        Try


            ' A new parameters record is built on each load, with the branch in field 1 and the
            ' mode in field 2 (1 means jobs in).
            dms.createrecord("Data", "PARAMETERS", "JUNK")
            dms.set_data("Data", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("Data", 2, 0, 0, 1)
            rptReception.PopulateCall("WIN.WORKS.JOBS.RECEPTION.TABLET", dms.get_record("Data"), False)

            rptReception.AutoWidthColumn()

            lblJobs.Text = "Jobs in Today"
            ' Centres the label after its text changes; with a client width of 800 and a label
            ' width of 100, Left becomes 350.
            lblJobs.Left = Me.ClientSize.Width / 2 - lblJobs.Width / 2

            _InOut = True


        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message)
        End Try
    End Sub


    Private Sub showJobsToRelease()
        Try
            Try


                dms.createrecord("Data", "PARAMETERS", "JUNK")
                dms.set_data("Data", 1, 0, 0, dmsuser.BranchNo)
                ' Mode 2 asks the same call for jobs awaiting release.
                dms.set_data("Data", 2, 0, 0, 2)
                rptReception.PopulateCall("WIN.WORKS.JOBS.RECEPTION.TABLET", dms.get_record("Data"), False)

                rptReception.AutoWidthColumn()

                lblJobs.Text = "Jobs to Release"
                lblJobs.Left = Me.ClientSize.Width / 2 - lblJobs.Width / 2

                _InOut = False


            Catch ex As Exception
                clsDmsData.DmsMsgbox(ex.Message)
            End Try
        Catch

        End Try

    End Sub

    Private Sub FrmServiceDigitalReception_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        Try
            showJobsIn()
        Catch
        End Try
    End Sub

    Private Sub tileClose_ItemPress(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileClose.ItemPress
        Try
            Me.Close()
        Catch
        End Try
    End Sub

    Private Sub tileAccept_ItemPress(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileAccept.ItemPress
        Try
            showJobsIn()
        Catch
        End Try
    End Sub

    Private Sub tileRelease_ItemPress(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tileRelease.ItemPress
        Try
            showJobsToRelease()
        Catch
        End Try
    End Sub

    Private Sub rptReception_RowSelected(RowNo As Integer) Handles rptReception.RowSelected
        Try


            ' The job number joins column 0 and column 5 with a dot.
            Dim JobNo As String = rptReception(RowNo, 0) + "." + rptReception(RowNo, 5)

            If _InOut = True Then
                Dim frm As New frmDigitalAcceptJob(JobNo)
                frm.BringToFront()

                ' ShowDialog blocks until the dialog closes, so the reload below reflects any
                ' change it made.
                frm.ShowDialog()

                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try

                showJobsIn()
            Else
                Dim frm As New frmDigitalReleaseJob(JobNo)
                frm.BringToFront()
                frm.ShowDialog()
                Try
                    frm.Dispose()
                    frm = Nothing
                Catch
                End Try

                showJobsToRelease()
            End If

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message)
        End Try
    End Sub
End Class
