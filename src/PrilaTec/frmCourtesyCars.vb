' Lists the current branch's courtesy cars in a report grid and lets the user add, edit or delete
' them. Adding and selecting a row both open frmWorkshopLoanCar as a modal dialog, passing the
' registration list taken from the grid, and then reload the grid. Deleting acts on the row last
' clicked. If that car has enough bookings, a reassignment dialog opens; otherwise the user
' confirms and the delete program runs.
Imports DevExpress.XtraEditors

Public Class frmCourtesyCars
    ''' <summary>
    ''' Filled by PopulateCourtesyCars from column 1 of each visible row. An empty grid yields one
    ''' empty-string element.
    ''' </summary>
    Public VrmList() As String
    ''' <summary>
    ''' Set only by RowClicked and starts at 0, so deleting before any click targets the first row.
    ''' </summary>
    Private _currRow As Integer
    Private Sub frmCourtesyCars_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateCourtesyCars()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Using frm As New frmWorkshopLoanCar
                frm.ExistingVrmList = VrmList
                frm.ShowDialog()
            End Using
            PopulateCourtesyCars()
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptCourtesyCars_RowSelected(RowNo As Integer) Handles rptCourtesyCars.RowSelected
        Try
            ' Column 0 holds the car identifier, the same value DeleteLoanCar sends as loanCarId.
            Dim VehicleNumber As String = rptCourtesyCars.Item(RowNo, 0)
            Using frm As New frmWorkshopLoanCar(VehicleNumber)
                frm.ExistingVrmList = VrmList
                frm.ShowDialog()
            End Using
            PopulateCourtesyCars()
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_rptCourtesyCars_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DeleteLoanCar()
        Try
            Dim result As Integer
            Dim loanCarId As String
            Dim carDescr As String
            loanCarId = rptCourtesyCars.Item(_currRow, 0)
            carDescr = rptCourtesyCars.Item(_currRow, 1) & " " & rptCourtesyCars.Item(_currRow, 2)

            ' This call leaves the LoanCarBookings record filled for ReAssignLoanCar to read, so
            ' it must run first.
            If LoanCarHasActiveBookings(loanCarId) Then
                ReAssignLoanCar(loanCarId)
            Else
                result = XtraMessageBox.Show(String.Format("Delete loan car #{0} from the system?", loanCarId), "", Windows.Forms.MessageBoxButtons.YesNo)
                ' 6 is the numeric value of DialogResult.Yes.
                If result = 6 Then
                    dms.CreateRecordOnly("tmp")
                    dms.Data("tmp", 1, 0, 0) = loanCarId
                    dms.Record("tmp") = dms.CallProg("WIN.LOANCARS.DELETE", dms.Record("tmp"))
                End If
            End If
            ' Reached on every path, including reassignment and a declined delete.
            PopulateCourtesyCars()
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_DeleteVehicle - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ReAssignLoanCar(loanCarId As String)
        Using frm As New FrmLoanCarReassignment(dms.Record("LoanCarBookings"), loanCarId)
            frm.ShowDialog()
        End Using
    End Sub

    Private Function LoanCarHasActiveBookings(loanCarId As String) As Boolean
        dms.CreateRecordOnly("LoanCarBookings")
        dms.CreateRecordOnly("LoanCarParams")
        dms.Data("LoanCarParams", 1, 0, 0) = loanCarId
        dms.Record("LoanCarBookings") = dms.CallProg("WIN.LOANCARS.GETBOOKINGS", dms.Record("LoanCarParams"))

        ' Returns true only when the count exceeds 2: a count of 3 gives true, 2 gives false.
        Dim activeBookings As Integer = dms.Dcount("LoanCarBookings", 0, 0)

        If activeBookings > 2 Then
            Return True
        End If

        Return False
    End Function

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            DeleteLoanCar()
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptCourtesyCars_RowClicked(rowno As Integer) Handles rptCourtesyCars.RowClicked
        Try
            _currRow = rowno
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_rptCourtesyCars_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' As an Async Sub it cannot be awaited, so VrmList changes only after the list call finishes.
    ''' </summary>
    Private Async Sub PopulateCourtesyCars()
        Try
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
            Await rptCourtesyCars.PopulateCallAsync("WIN.LOAN.CAR.LIST", dms.Record("tmp"), False)
            Dim ListOfVrms As String = String.Empty
            ' VisibleRows is a count while Item is zero-based, hence i - 1.
            For i As Integer = 1 To rptCourtesyCars.VisibleRows
                If ListOfVrms.Length > 0 Then ListOfVrms += ","
                ListOfVrms += rptCourtesyCars.Item(i - 1, 1)
            Next
            ' Rebuilt from a comma-joined string, so a registration containing a comma would split
            ' into two entries.
            VrmList = ListOfVrms.Split(","c)
        Catch ex As Exception
            WriteDiagnostics("frmCourtesyCars.vb_populateCourtesyCars - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
