''' <summary>
''' Lets the user either create a new team or add the given staff number to an existing team,
''' depending on the create flag passed to the constructor. The constructor loads the staff record
''' and the team parameter record, then hides the other mode's controls. In create mode, the button
''' handler builds an addToTeam record from the Add record's team number and name with action 3. In
''' add mode, selecting a team row builds it from that row's team number with action 2. Both paths
''' pass the record to WIN.STAFF.MANAGE.TEAM and close the form with OK.
''' </summary>
Public Class frmStaffAddTeam
    Inherits TalvoTia.frmDmsBase

    Private create As Boolean
    Private _staffNo As String = ""
    Private _teamNo As String = ""

    Public Sub New(ByVal staffNo As String, ByVal create As Boolean, Optional ByVal teamNo As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Kept so that both handlers can send the staff number as field 2 of addToTeam.
        _staffNo = staffNo

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Staff", "STAFF", _staffNo)
        dms.createrecord("Teams", "PARAMETERS", "STAFF.TEAMS")

        If create Then
            Me.Text = "Create New Team"
            ' Seeds field 1 of the Add record with the passed team number, which btnAddTeam_Click
            ' later reads back; with the default, it starts as 0.
            dms.set_data("Add", 1, 0, 0, teamNo)
            tblAdd.Visible = False
            create = False
            _teamNo = teamNo
        Else
            Me.Text = "Add To Team"
            LabelControl1.Visible = False
            LabelControl2.Visible = False
            DmsTextBox1.Visible = False
            DmsTextBox2.Visible = False
            create = True
            loadTeams()
        End If
    End Sub

    Private Sub btnAddTeam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddTeam.Click
        Try

            dms.CreateRecordOnly("addToTeam")
            ' Field 1 and field 4 are read from the Add record when the button is pressed, so they
            ' send its current number and name.
            dms.set_data("addToTeam", "1", 0, 0, dms.get_data("Add", "1", 0, 0))
            dms.set_data("addToTeam", "2", 0, 0, _staffNo)
            dms.set_data("addToTeam", "3", 0, 0, "3")              'action - 3 = create only
            dms.set_data("addToTeam", "4", 0, 0, dms.get_data("Add", "2", 0, 0))     'team name
            dms.CallProg("WIN.STAFF.MANAGE.TEAM", dms.get_record("addToTeam"))

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ' Errors are only logged, and the form stays open because DialogResult is not set.
            WriteDiagnostics("frmStaffRecord.vb_btnAddTeam_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub loadTeams()
        Try
            Dim x As Integer
            ' Each row i pairs value i of field 1 (number) with value i of field 2 (name); a count
            ' of 0 leaves just the headers.
            x = dms.Dcount("Teams", "1")
            With tblAdd
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Team No"
                .ColWidth(1) = 70
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 265
                For i = 1 To x
                    .AddRow(New String() {dms.get_data("Teams", "1", i, 0), dms.get_data("Teams", "2", i, 0)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_loadTeams - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblAdd_RowSelected(ByVal RowNo As Integer) Handles tblAdd.RowSelected
        Try

            ' Column 1 holds the team number loaded by loadTeams.
            _teamNo = tblAdd.data(RowNo, 1, 1)

            dms.CreateRecordOnly("addToTeam")
            dms.set_data("addToTeam", "1", 0, 0, _teamNo)
            dms.set_data("addToTeam", "2", 0, 0, _staffNo)
            ' Only three fields are sent here, because joining an existing team needs no name.
            dms.set_data("addToTeam", "3", 0, 0, "2")              'action 2 - add to team
            dms.CallProg("WIN.STAFF.MANAGE.TEAM", dms.get_record("addToTeam"))

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord.vb_tblAdd_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
End Class
