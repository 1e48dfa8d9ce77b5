' A job-search dialog. The search button copies the user's criteria from the "Search" record into
' a "Data" parameter record, runs a report call to fill DmsReport1, then sorts the grid and hides
' some columns. Clicking a row, or getting exactly one result, stores that row's job number in
' _JobNo. checkJob then decides whether a job from another branch is accepted, and on success the
' dialog closes with OK. AllJobs must be set before searching, because it sets parameter 7, and
' callers read JobNo after the dialog closes.
Option Strict Off

Imports DorleVo
Imports TalvoTia

Public Class frmSearchJob
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Sent as "1" or "0" in field 7 of the search parameters.
    ''' </summary>
    Dim _All As Boolean = False
    ''' <summary>
    ''' Raw job number from grid column 1, either "job" or "job.branch".
    ''' </summary>
    Dim _JobNo As String

    Public Property AllJobs() As Boolean
        Get
            Return _All
        End Get
        Set(ByVal value As Boolean)
            _All = value
        End Set
    End Property

    Private Sub frmSearchJob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property JobNo() As String
        Get
            ' For example, "1234.02" is returned unchanged, while "1234" becomes "1234." followed
            ' by the user's branch.
            If _JobNo.IndexOf(".") > 0 Then
                JobNo = _JobNo
            Else
                JobNo = _JobNo & "." & dmsuser.BranchNo
            End If
        End Get
    End Property

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 1 of the result grid holds the job number.
            _JobNo = DmsReport1.Item(RowNo, 1)
            If checkJob() Then
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSearchJob.vb_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Function checkJob() As Boolean
        Try
            ' A number without a dot is treated as belonging to the user's own branch, so it is
            ' accepted without asking.
            If _JobNo.IndexOf(".") = -1 Then
                checkJob = True
            ElseIf _JobNo.Split(".")(1) = dmsuser.BranchNo Then
                checkJob = True
            Else
                ' If "NoBookAcrossBranch" is "1", jobs from other branches are refused outright;
                ' otherwise the user is asked to confirm.
                If dmsuser.Parameter("NoBookAcrossBranch") = "1" Then
                    clsDmsData.DmsMsgbox("Invalid job in this workshop!", MsgBoxStyle.Exclamation, "Invalid Job")
                    checkJob = False
                Else
                    If DevExpress.XtraEditors.XtraMessageBox.Show("Job is in branch " & _JobNo.Split(".")(1) & ". Is this correct?", _
                                                  "Confirmation", _
                                                  MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        checkJob = True
                    Else
                        checkJob = False
                    End If
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSearchJob.vb_checkJob - Error: " & ex.Message)
            ' On any error the job is rejected, so the dialog stays open.
            Return False
        End Try
    End Function

    Private Sub DmsTextBox3_DmsUpdated() Handles DmsTextBox3.DmsUpdated

    End Sub

    Private Async Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' The fields of "Data" become the parameters of the report call: the branch, a
            ' constant "1", and Search fields 1 to 5 mapped to Data fields 3, 4, 5, 11 and 14.
            dms.createrecord("Data", "PARAMETERS", "JUNK")
            dms.set_data("Data", 1, , , dmsuser.BranchNo)
            dms.set_data("Data", 2, , , "1")
            dms.set_data("Data", 3, , , dms.get_data("Search", 1))
            dms.set_data("Data", 4, , , dms.get_data("Search", 2))
            dms.set_data("Data", 5, , , dms.get_data("Search", 3))
            dms.set_data("Data", 14, , , dms.get_data("Search", 5))
            If _All = True Then
                dms.set_data("Data", 7, , , "1")
            Else
                dms.set_data("Data", 7, , , "0")
            End If
            dms.set_data("Data", 11, , , dms.get_data("Search", 4))

            Try
                ' If the call fails, the message is shown and the rest of the handler, including
                ' sorting and auto-selection, is skipped.
                Await DmsReport1.PopulateCallAsync("WIN.WORKS.RECEPTION.SCREEN", dms.get_record("Data"))
            Catch ex As Exception
                WriteDiagnostics("frmSearchJob.vb_btnSearch_Click - Search error: " & ex.Message)
                clsDmsData.DmsMsgbox("The search could not be completed: " & ex.Message, MsgBoxStyle.Exclamation, "Search")
                Exit Sub
            End Try
            Try
                ' Sorting and column layout sit in empty catches, so a result set without these
                ' columns still displays.
                DmsReport1.SourceDataView.Sort = "StatusCode,Date"
            Catch
            End Try

            Try
                With DmsReport1.Splits(0)

                    .DisplayColumns(0).Visible = False
                    .DisplayColumns(7).Visible = False
                    .DisplayColumns(15).Visible = False
                    .DisplayColumns(14).Visible = False
                    .DisplayColumns(13).Visible = False
                    .DisplayColumns(12).Visible = False
                    .DisplayColumns(11).Visible = False
                    .DisplayColumns(11).Width = 15
                    .DisplayColumns(12).Width = 15
                    .DisplayColumns(13).Width = 15
                    .DisplayColumns(14).Width = 15
                    .DisplayColumns(15).Width = 15
                    .DisplayColumns(16).Visible = False
                End With
            Catch
            End Try

            ' A single hit is chosen automatically and goes through the same branch check as a
            ' clicked row.
            If DmsReport1.Splits(0).Rows.Count = 1 Then
                _JobNo = DmsReport1.Item(0, 1)
                If checkJob() Then
                    DialogResult = Windows.Forms.DialogResult.OK
                    Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSearchJob.vb_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
