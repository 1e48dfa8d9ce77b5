' Moves one vehicle, identified by its stock number, to another branch. On load it reads the full
' branch parameter record and splits every branch except the user's own into two tables: branches
' whose attribute 3 matches the user's branch, and all the others. Clicking a row only remembers
' that branch number. Selecting a row in the second table, or pressing Transfer once a branch is
' remembered, runs Transfer. Transfer sends the request to a host program and closes the form with
' DialogResult OK or Cancel, depending on the reply.
Imports System.Windows.Forms
Imports System.Drawing
Imports DevExpress.XtraEditors
Public Class frmVehicleTransferBranch
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stock number given to the constructor; sent as field 1 of the transfer request.
    ''' </summary>
    Private _StockNo As String
    ''' <summary>
    ''' Target branch number, taken from column 1 of a clicked or selected row. While it is empty,
    ''' the Transfer button does nothing.
    ''' </summary>
    Private _BranchNo As String

    Public Sub New(ByVal VehicleRecord As PrideRel.DynamicArray, ByVal StockNo As String)
        InitializeComponent()
        _StockNo = StockNo
        ' create a vehicle record ...
        dms.CreateRecordOnly("Vehicle")
        ' The caller's vehicle record is kept under the name "Vehicle" in the form's data store.
        dms.Record("Vehicle") = VehicleRecord
    End Sub
    Private Sub frmVehicleTransferBranch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            populateBranchList()
            ' The tbSell page is hidden whenever the form opens.
            tbSell.PageVisible = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.frmVehicleTransferBranch_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populateBranchList()
        Try
            ' populate entity table ...
            With tableBranches
                ' Both tables get the same two columns, branch number and branch name, so rows can
                ' move between them without other changes.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 40
                .ColHeaderDesc(2) = "Branch"
                .ColWidth(2) = 200
                .resizeTable()
            End With

            With tableBranches2
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 40
                .ColHeaderDesc(2) = "Branch"
                .ColWidth(2) = 200
                .resizeTable()
            End With

            dms.createrecord("Branches", "PARAMETERS", "BRANCHES.ALL", DorleVo.clsDmsData.ReadAction.FullInfo)
            ' Branch n is stored at row n+1 of the Branches record, so the user's own branch is
            ' row BranchNo+1. Its attribute 3 becomes the grouping key. For example, BranchNo 3
            ' reads row 4.
            Dim _branchSaleCat As String = dms.Data("Branches", dmsuser.BranchNo + 1, 3, 0)


            ' Row 1 is never listed. Each later row except the user's own is shown with number
            ' i-1. For example, row 5 appears as branch 4, in tableBranches if its attribute 3
            ' equals the key, otherwise in tableBranches2.
            For i As Integer = 2 To dms.Dcount("Branches", 0, 0)
                If i <> dmsuser.BranchNo + 1 Then
                    If dms.Data("Branches", i, 3, 0) = _branchSaleCat Then
                        tableBranches.AddRow(New String() {i - 1, dms.Data("Branches", i, 1, 0)}, False, False)
                    Else
                        tableBranches2.AddRow(New String() {i - 1, dms.Data("Branches", i, 1, 0)}, False, False)
                    End If

                End If
            Next i
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.populateBranchList - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnTransfer_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Without a chosen branch the click is ignored and the form stays open.
            If _BranchNo = "" Then
                Exit Sub
            End If
            Transfer()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.btnTransfer_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub tableBranches_RowSelected(ByVal RowNo As Integer)
        Try
            _BranchNo = tableBranches.Data(RowNo, 1, 1)
            Transfer()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.tableBranches_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Transfer()
        Try
            ' The request fields, in order: stock number, the user's branch, staff number, target
            ' branch, then values 1 and 2 of the SalePrice record.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1, 0, 0) = _StockNo
            dms.Data("tmp", 2, 0, 0) = CStr(dmsuser.BranchNo)
            dms.Data("tmp", 3, 0, 0) = dmsuser.StaffNo
            dms.Data("tmp", 4, 0, 0) = _BranchNo
            dms.Data("tmp", 5, 0, 0) = dms.Data("SalePrice", 1, 0, 0)
            dms.Data("tmp", 6, 0, 0) = dms.Data("SalePrice", 2, 0, 0)
            dms.CreateRecordOnly("Result")
            ' Field 1 of the reply is "1" on success. Field 2 holds the error text on failure, or
            ' a document key on success.
            dms.Record("Result") = dms.CallProg("WIN.VEHICLE.TRANSFER.BRANCH", dms.Record("tmp"))
            If dms.Data("Result", 1, 0, 0) <> "1" Then ' failure
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Branch Transfer")
                DialogResult = Windows.Forms.DialogResult.Cancel
            Else ' success. launch document image.
                DialogResult = Windows.Forms.DialogResult.OK
                If dms.Data("Result", 2, 0, 0) <> "" Then
                    ' A non-empty key opens the INVOICE document for it. With no key, only a
                    ' confirmation message naming the target branch is shown.
                    Call New DmsObjects.Functions().GetDocument("INVOICE", dms.Data("Result", 2, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Vehicle Transferred to Branch : " & _BranchNo, MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "Transfer")
                End If
            End If
            ' The form closes after either outcome, so the DialogResult set above is what the
            ' caller receives. An exception raised earlier is only logged, and the form stays
            ' open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.Transfer - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub btnCancel2_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
            Exit Sub
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.btnCancel2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub tableBranches_RowSelected_1(RowNo As Integer) Handles tableBranches.RowSelected

    End Sub

    ''' <summary>
    ''' Selecting a row here sets the target branch and transfers at once, with no further
    ''' confirmation.
    ''' </summary>
    Private Sub tableBranches2_RowSelected(RowNo As Integer) Handles tableBranches2.RowSelected
        Try
            _BranchNo = tableBranches2.Data(RowNo, 1, 1)
            Transfer()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.tableBranches2_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableBranches_RowClick(RowNo As Integer) Handles tableBranches.RowClick
        Try
            ' A click only records the branch. The transfer waits for the Transfer button.
            _BranchNo = tableBranches.Data(RowNo, 1, 1)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.tableBranches_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableBranches2_RowClick(RowNo As Integer) Handles tableBranches2.RowClick
        Try
            _BranchNo = tableBranches2.Data(RowNo, 1, 1)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.tableBranches2_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnTransfer_Click_1(sender As Object, e As EventArgs) Handles btnTransfer.Click
        Try
            ' Same guard as the other Transfer handler: an empty branch number means no request is
            ' sent.
            If _BranchNo <> "" Then
                Transfer()
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleTransferBranch.btnTransfer_Click_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
