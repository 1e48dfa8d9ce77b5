''' <summary>
''' Edits an existing online enquiry setting or creates a new one, working through the shared dms
''' record "manage". The constructor loads the team, enquiry-setting and monitored-account parameter
''' records. In edit mode it copies the setting's fields into "manage"; otherwise it takes the next
''' id from the count of settings. The change handlers refresh the team label and the sub-source
''' list from "manage", and Save writes the id into it and passes the whole record to a server
''' program.
''' </summary>
Public Class frmBranchOnlineEnquiryManagement
    Private _id As String = ""

    Public Sub New(id As String, edit As Boolean, emailTo As String)
        ' This call is required by the designer.
        InitializeComponent()
        _id = id
        dms.createrecord("teamName", "PARAMETERS", "STAFF.TEAMS")
        dms.createrecord("enqSettings", "PARAMETERS", "WEB.SALES.ADVERT.INDEX")
        dms.createrecord("monitoredAccounts", "PARAMETERS", "SALES.EMAIL.ACCOUNTS")
        If edit = True Then

            dms.Data("manage", 1) = dms.Locate("monitoredAccounts", emailTo, 2)
            dms.Data("manage", 2) = _id
            dms.Data("manage", 3) = dms.data("enqSettings", 3, _id)
            dms.Data("manage", 4) = dms.data("enqSettings", 4, _id)
            dms.Data("manage", 5) = dms.data("enqSettings", 5, _id)

            ' The setting's field 6 holds a team name, turned here into the id found in field 1 of
            ' "teamName". The label then shows field 2 for that id.
            Dim teamID = dms.Locate("teamName", dms.data("enqSettings", 6, _id), 1)
            dms.Data("manage", 6) = teamID
            lblTeamName.Text = "(" & dms.data("teamName", 2, teamID) & ")"

            ' The sub-source lookup is only given a list when the source in field 4 is positive;
            ' for example, 3 gives ENQUIRY.SUB.SOURCE.3.
            If dms.datanumeric("manage", 4) > 0 Then
                lukESubSource.LookupItemName = "ENQUIRY.SUB.SOURCE." & dms.datanumeric("manage", 4)
                lukESubSource.Enabled = True
            End If
        Else
            ' The new id is the count of field 1 values in "enqSettings" plus one, so 12 values
            ' give id 13.
            _id = dms.dcount("enqSettings", 1) + 1
            lukESource.AllowCreate = True
            lukESubSource.AllowCreate = True
        End If

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' The id is written into field 7 just before the call, so edited and new records both
            ' carry it.
            dms.Data("manage", 7) = _id
            dms.CallProg("WIN.BRANCH.INTERNET.ENQUIRY.MANAGEMENT.SAVE", dms.record("manage"))
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On failure the error is only logged, and the dialog stays open with no DialogResult
            ' set.
            WriteDiagnostics("frmBranchSetup_btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub lukTeam_DmsChanged() Handles lukTeam.DmsChanged
        Try
            lblTeamName.Text = "(" & dms.data("teamName", 2, dms.datanumeric("manage", 6)) & ")"
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_lukTeam_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub lukESource_DmsChanged() Handles lukESource.DmsChanged
        Try
            lukESubSource.Enabled = True
            ' The list name is rebuilt from field 4 each time the source changes.
            lukESubSource.LookupItemName = "ENQUIRY.SUB.SOURCE." & dms.datanumeric("manage", 4)
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_lukESource_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub
End Class
