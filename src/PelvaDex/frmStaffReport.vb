''' <summary>
''' Lists the staff of the user's branch (WIN.STAFF.LIST). Opened from frmStaffRecord: as a plain
''' list (List Staff), or to pick the staff member whose privileges are copied, whose number is
''' then left in _SelectedStaffID.
''' </summary>
Public Class frmStaffReport
    Inherits TalvoTia.frmDmsBase

    Private _pickStaff As Boolean
    Private _closeOnPick As Boolean
    ''' <summary>Staff number of the row picked; empty when none was picked.</summary>
    Public _SelectedStaffID As String = ""

    Public Sub New(ByVal pickStaff As Boolean, ByVal closeOnPick As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        _pickStaff = pickStaff
        _closeOnPick = closeOnPick
        If _pickStaff Then Me.Text = "Select Staff Member"
    End Sub

    Private Async Sub frmStaffReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            Await rptStaff.PopulateCallAsync("WIN.STAFF.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmStaffReport_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' In pick mode the row's first column (the staff number) is kept; a plain list ignores the
    ''' selection.
    ''' </summary>
    Private Sub rptStaff_RowSelected(ByVal RowNo As Integer) Handles rptStaff.RowSelected
        Try
            If Not _pickStaff Then Exit Sub
            _SelectedStaffID = rptStaff.Item(RowNo, 0)
            If _closeOnPick Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmStaffReport_rptStaff_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
