' Loads a list of jobs for the user's branch from the remote program WIN.ONLINE.BOOKING.PARAMS and
' lets them be edited in a list view. LoadUI builds a GET args record, stores the reply as the
' params record, splits its field 2 on the VM delimiter and fills the list. Selecting an item
' copies its text into an edit box, and OK writes it back to the item whose index was remembered
' in _currJob. SaveParams sends the items back in a SET call, joined with the same delimiter. Each
' step catches its own errors and logs them through WriteDiagnostics.
Imports System.Text

Public Class frmDmsOnlineParams
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Stays -1 until a job is selected, so an OK click before any selection fails inside the
    ''' handler and is only logged.
    ''' </summary>
    Private _currJob As Integer = -1
    Private _daysLead As Integer
    ''' <summary>
    ''' Holds the job strings split from field 2 of the params record, and stays Nothing if that
    ''' split fails.
    ''' </summary>
    Private _jobList As String()


    ''' <summary>
    ''' LoadUI runs before FormatUI, so the list is filled before the panel colour is set.
    ''' </summary>
    Private Sub frmDmsOnlineParams_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            LoadUI()

            FormatUI()

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_frmDmsOnlineParams_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub dmsBtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnOK.Click
        Try

            ' Writes to the item remembered at selection time, not to whatever is selected now.
            lvwJobs.Items(_currJob).Text = dmsTxtEdit.Text

            dmsTxtEdit.Visible = False
            dmsBtnOK.Visible = False

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_dmsBtnOK_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' The event also fires when the selection is cleared, and SelectedItems(0) then throws; the
    ''' error is logged and the edit box keeps its last state.
    ''' </summary>
    Private Sub lvwJobs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwJobs.SelectedIndexChanged

        Try


            With lvwJobs.SelectedItems(0)

                dmsTxtEdit.Text = .Text
                dmsTxtEdit.Visible = True
                dmsBtnOK.Visible = True

                _currJob = .Index

            End With

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_lvwJobs_SelectedIndexChanged - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            AddNewJob()

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_btnAdd_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        RemoveJob()

    End Sub

#Region "Private Functions"

    Private Sub FormatUI()
        Try

            pnlBaseTop.BackColor = Color.LightSteelBlue

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_FormatUI - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub LoadUI()
        Try

            'create args record
            SetRpcArgs()

            'call pick procedure
            dms.set_record("params", dms.CallProg("WIN.ONLINE.BOOKING.PARAMS", dms.get_record("args")))

            ' Runs after the reply has replaced the params record, so the controls show the
            ' freshly loaded values.
            dms.RefreshControls()

            ParseJobList()

            ' If field 2 is empty, Split returns one empty string with Length 1, so the list shows
            ' a single blank item.
            If Not IsNothing(_jobList) AndAlso _jobList.Length > 0 Then LoadListView()

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_LoadUI - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Both records must exist and be cleared before fields are set; args then carries "GET" in
    ''' field 1 and the branch number in field 2.
    ''' </summary>
    Private Sub SetRpcArgs()
        Try

            If Not dms.RecordExists("args") Then
                dms.CreateRecordOnly("args")
            Else
                dms.resetrecord("args")
            End If

            If Not dms.RecordExists("params") Then
                dms.CreateRecordOnly("params")
            Else
                dms.resetrecord("params")
            End If

            dms.set_data("args", 1, 0, 0, "GET")
            dms.set_data("args", 2, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_SetRpcArgs - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub SaveParams()

        Try

            Dim counter As Integer = 0

            For Each item As ListViewItem In lvwJobs.Items
                'loop through list view items and add to array

                With item

                    counter += 1
                    ' The counter makes the second index run 1, 2, 3 for three items.
                    dms.set_data("params", 2, counter, 0, .Text)

                End With

            Next

            dms.set_data("args", 1, 0, 0, "SET")
            dms.set_data("args", 2, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
            ' Field 3 is copied unchanged from the last params reply into the SET request.
            dms.set_data("args", 3, 0, 0, dms.get_data("params", 3, 0, 0))
            dms.set_data("args", 4, 0, 0, GetJobList)

            ' The reply to the SET call replaces the params record.
            dms.set_record("params", dms.CallProg("WIN.ONLINE.BOOKING.PARAMS", dms.get_record("args")))

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_SaveParams - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub ParseJobList()

        Try

            ' CChar keeps only the first character of VM as the separator.
            _jobList = dms.get_data("params", 2, 0, 0).Split(CChar(DorleVo.clsDmsData.VM))

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_ParseJobList - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub LoadListView()

        Try

            ' Clearing first keeps a reload from appending duplicate items.
            lvwJobs.Items.Clear()

            Dim listItem As ListViewItem

            'loop through array and add child items to list view
            For Each item As String In _jobList

                listItem = New ListViewItem(item)
                listItem.ImageIndex = 0

                lvwJobs.Items.Add(listItem)

                listItem = Nothing

            Next


        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_LoadListView - Error: " & ex.Message, Nothing)

        End Try


    End Sub

    ''' <summary>
    ''' A delimiter goes before every item except index 0, so items A, B and C become A VM B VM C,
    ''' the form that ParseJobList splits. An empty list gives an empty string, and an error returns
    ''' Nothing.
    ''' </summary>
    Private Function GetJobList() As String

        Try

            Dim jobs As New StringBuilder

            For Each item As ListViewItem In lvwJobs.Items

                If item.Index > 0 Then jobs.Append(DorleVo.clsDmsData.VM)

                jobs.Append(item.Text)

            Next

            Return jobs.ToString

        Catch ex As Exception

            WriteDiagnostics("frmDmsOnlineParams_GetJobList - Error: " & ex.Message, Nothing)

            Return Nothing

        End Try


    End Function

    Private Sub AddNewJob()

    End Sub

    Private Sub RemoveJob()

    End Sub


#End Region

End Class
