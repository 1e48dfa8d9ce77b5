' Dialog for choosing a sales group and, optionally, one of its members. Showing the form loads
' the groups into rptGroups. Picking a group stores its key in the shared "tmp" record and loads
' rptMembers from the same call. The form closes with Yes for a group-only choice (read
' selectedGroup) or OK for a chosen member (read selectedStaff). Groups must load first, because
' that step creates "tmp".
Imports DorleVo.DmsReport

Public Class frmChooseSalesGroup
    Private _selectedStaff As String = ""
    Private _selectedGroup As String = ""

    Private Sub rptMembers_RowSelected(ByVal RowNo As Integer) Handles rptMembers.RowSelected
        Try
            ' Column 0 of the clicked row is taken as the staff key.
            _selectedStaff = rptMembers.Item(RowNo, 0)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmChooseSalesGroup.rptMembers_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property selectedStaff()
        Get
            Return _selectedStaff
        End Get
    End Property

    Public ReadOnly Property selectedGroup()
        Get
            Return _selectedGroup
        End Get
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnAssigneGroup_Click(sender As Object, e As EventArgs) Handles btnAssigneGroup.Click
        Try
            ' Yes rather than OK tells the caller that only the group was chosen; the button
            ' becomes visible only after a group is selected.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmChooseSalesGroup.btnAssigneGroup_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmChooseSalesGroup_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'Load list of sep - groups and allow user select one of the prefered groups to attend to prospect
        populateGroups()
    End Sub

    Private Async Sub populateGroups()
        Try
            dms.CreateRecordOnly("tmp")
            ' Field 1 holds 0 here, which the group-list call is sent with.
            dms.set_data("tmp", 1, 0, 0, 0)
            Await rptGroups.PopulateCallAsync("WIN.SALES.CHOOSE.GROUP", dms.get_record("tmp"), False)

            rptGroups.GridView1.OptionsView.ColumnAutoWidth = True
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmChooseSalesGroup.populateGroups - Error: " & ex.Message, Nothing)
        End Try

    End Sub


    Private Async Sub rptGroups_RowSelected(ByVal RowNo As Integer) Handles rptGroups.RowSelected
        Try
            ' Field 1 of the same record now carries the clicked group's key, so the same call
            ' returns that group's members instead of the group list.
            dms.set_data("tmp", 1, 0, 0, rptGroups(RowNo, 0))
            _selectedGroup = dms.get_data("tmp", 1, 0, 0)
            Await rptMembers.PopulateCallAsync("WIN.SALES.CHOOSE.GROUP", dms.get_record("tmp"), False)

            rptMembers.GridView1.OptionsView.ColumnAutoWidth = True
            btnAssigneGroup.Visible = True
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmChooseSalesGroup.rptGroups_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
