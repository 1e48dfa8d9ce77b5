''' <summary>
''' Edits one customer project, loaded by the id passed to the constructor, and shows its milestones
''' in DmsReport1 and its staff in DmsReport2. Loading first builds the "Id" record and reads the
''' project into the shared "Data" record, then fills both reports in parallel; both fill functions
''' read that "Id" record, so it must exist first. Milestone and staff edits go through modal
''' dialogs, after which the affected grid is refilled. Saving writes the whole "Data" record back,
''' then closes the form.
''' </summary>
Public Class frmDmsImplementationEditProject
    Dim _id As String
    Dim _CurrentStaffNo As String

    Public Sub New(Id As Object)
        InitializeComponent()
        _id = Id
    End Sub

    Private Function PopulateMileStones() As Threading.Tasks.Task
        Return DmsReport1.PopulateCallAsync("WIN.DMS.CUSTOMER.MILESTONES", dms.Record("Id"), False)
    End Function
    Private Function PopulateUsersList() As Threading.Tasks.Task
        Return DmsReport2.PopulateCallAsync("WIN.DMS.CUSTOMER.USER.LIST", dms.Record("Id"), False)
    End Function

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        ' Grid rows are zero-based but the milestone dates in field 38 of "Data" are indexed from
        ' 1, so grid row 0 maps to value 1.
        Dim f As New frmDmsImplementationMilestoneEdit(DmsReport1.Item(rowNo, 1), dms.Data("Data", 38, rowNo + 1))
        f.ShowDialog()
        ' The dialog's date is stored whatever way the dialog closed, then column 2 is re-read
        ' from the stored value so grid and record agree.
        dms.Data("Data", 38, rowNo + 1) = f.Date
        DmsReport1.Item(rowNo, 2) = dms.dataDate("Data", 38, rowNo + 1)
    End Sub

    Private Sub DmsReport2_Load(sender As Object, e As EventArgs) Handles DmsReport2.Load
    End Sub

    Private Sub DmsReport2_RowClicked(rowno As Integer) Handles DmsReport2.RowClicked
        ' Column 0 holds the staff number that the delete button sends.
        _CurrentStaffNo = DmsReport2.Item(rowno, 0)
        btnDeleteStaff.Enabled = True
    End Sub

    Private Sub btnDeleteStaff_Click(sender As Object, e As EventArgs) Handles btnDeleteStaff.Click
        ' The scratch "tmp" record carries the project id in field 1 and the staff number in field
        ' 2.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1) = dms.Data("Id", 1)
        dms.Data("tmp", 2) = _CurrentStaffNo
        dms.CallProg("WIN.DMS.CUSTOMER.USER.DELETE", dms.Record("tmp"))
        ' This refill is not awaited, so the handler returns before the grid is refilled.
        PopulateUsersList()
    End Sub

    Private Async Sub frmDmsImplementationEditProject_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await LoadData()
        dms.RefreshControls()
    End Sub

    Private Async Function LoadData() As Threading.Tasks.Task
        dms.CreateRecordOnly("Id")
        dms.Data("Id", 1) = _id

        dms.Record("Data") = Await dms.CallProgAsync("WIN.DMS.CUSTOMER.READ", dms.Record("Id"))


        Await Threading.Tasks.Task.WhenAll(PopulateMileStones(), PopulateUsersList())
    End Function

    Private Async Function SaveData() As Threading.Tasks.Task
        Await dms.CallProgAsync("WIN.DMS.CUSTOMER.WRITE", dms.Record("Data"))
    End Function

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' The form stays hidden during the write and closes only once it completes.
        Hide()
        Await SaveData()
        Close()
    End Sub

    Private Async Sub btnAddStaff_Click(sender As Object, e As EventArgs) Handles btnAddStaff.Click
        Dim f As New frmDmsImplementationUser()
        f.ProjectId = dms.Data("Id", 1)
        f.ShowDialog()
        Await DmsReport2.PopulateCallAsync("WIN.DMS.CUSTOMER.USER.LIST", dms.Record("Id"), False)
    End Sub

    Private Async Sub DmsReport2_RowSelected2(rowNo As Integer) Handles DmsReport2.RowSelected2
        Dim f As New frmDmsImplementationUser(DmsReport2.Item(rowNo, 0))
        f.ProjectId = dms.Data("Id", 1)
        f.ShowDialog()
        Await DmsReport2.PopulateCallAsync("WIN.DMS.CUSTOMER.USER.LIST", dms.Record("Id"), False)
    End Sub
End Class
