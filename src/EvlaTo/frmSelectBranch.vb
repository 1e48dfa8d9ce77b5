' Lets the current staff member pick a branch and its company. On load, the staff number is passed
' to the WIN.STAFF.SELECT.BRANCH call to fill the report grid. Clicking a row stores its branch
' and company and enables the select button. Selecting a row, or pressing the button once a branch
' is stored, sets DialogResult to OK. Callers read BranchNo and CompanyNo after that.
Imports DorleVo
Imports Extensions
Public Class frmSelectBranch
    ''' <summary>
    ''' Set as the report's data control in Load; it holds the tmp record used as the call's
    ''' parameters.
    ''' </summary>
    Dim dms As New clsDmsData 
    Private _Branch As String
    Private _Company As String
    
    Private Sub frmSelectBranch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DmsReport2.DmsDataControl = dms
            dms.CreateRecordOnly("tmp")
            ' Field 1 of the tmp record carries the staff number the branch call is given.
            dms.data("tmp", 1) = DmsUser.StaffNo
            DmsReport2.PopulateCallAsync("WIN.STAFF.SELECT.BRANCH", dms.record("tmp"), False)
        Catch ex As Exception
            frmDmsBase.LogError("frmSelectBranch_frmSelectBranch_Load - Error: " & ex.Message)
            ' Cancel tells the caller that the branch list could not be loaded.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try
    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport2.RowSelected
        Try
            ' Column 0 holds the branch and column 2 the company, the same columns RowClicked
            ' reads.
            _Branch = DmsReport2.DataSource.Table.Rows(RowNo)(0)
            _Company = DmsReport2.DataSource.Table.Rows(RowNo)(2)
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            frmDmsBase.LogError("frmSelectBranch_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
    ReadOnly Property BranchNo As String
        Get
            Return _Branch
        End Get
    End Property
    ReadOnly Property CompanyNo As String
        Get
            Return _Company
        End Get
    End Property
    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport2.RowClicked
        Try
            _Branch = DmsReport2.DataSource.Table.Rows(rowno)(0)
            _Company = DmsReport2.DataSource.Table.Rows(rowno)(2)
            btnSelect.Enabled = True
        Catch ex As Exception
            frmDmsBase.LogError("frmSelectBranch_DmsReport1_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Nothing compares equal to "" here, so the dialog stays open until a row click has
            ' stored a branch.
            If _Branch <> "" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            frmDmsBase.LogError("frmSelectBranch_btnOk_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
