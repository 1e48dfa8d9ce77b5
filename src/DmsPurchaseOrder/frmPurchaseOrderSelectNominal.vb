''' <summary>
''' Lets the user pick a nominal row from a server-filled report and hands that row's columns back
''' to the caller. Loading requests the list for the current staff member and branch. A click only
''' records the row, while a row selection or the Select button closes the dialog with OK. The
''' caller reads NominalCode, NominalBranch, NominalDepartment and NominalDescription after
''' ShowDialog returns, and all four read whichever row _SelectedRow holds.
''' </summary>
Public Class frmPurchaseOrderSelectNominal
    ''' <summary>
    ''' Row index shared by the event handlers and the properties; it starts at 0, so the properties
    ''' read the first row until a row is clicked or selected.
    ''' </summary>
    Dim _SelectedRow As Integer
    Private Sub frmPurchaseOrderSelectNominal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The request record carries the staff number in field 1 and the branch number in
            ' field 2.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = Me.dmsuser.StaffNo
            dms.data("tmp", 2) = Me.dmsuser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.PURCHASE.ORDER.NOMINAL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrderSelectNominal_frmPurchaseOrderSelectNominal_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            _SelectedRow = RowNo
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrderSelectNominal_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        _SelectedRow = rowno
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Keeps the dialog open while the current row has no code in column 0.
            If String.IsNullOrEmpty(NominalCode) Then Exit Sub
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseOrderSelectNominal_btnSelect_Click - Error: " & ex.Message)
        End Try
    End Sub


    Public ReadOnly Property NominalCode() As String
        Get
            Return DmsReport1.Item(_SelectedRow, 0)
        End Get
    End Property

    Public ReadOnly Property NominalBranch() As String
        Get
            Return DmsReport1.Item(_SelectedRow, 1)
        End Get
    End Property

    Public ReadOnly Property NominalDepartment() As String
        Get
            Return DmsReport1.Item(_SelectedRow, 2)
        End Get
    End Property

    Public ReadOnly Property NominalDescription() As String
        Get
            Return DmsReport1.Item(_SelectedRow, 4)
        End Get
    End Property

End Class
