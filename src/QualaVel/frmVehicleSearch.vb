' Searches vehicle stock and opens the status form for a chosen vehicle. The search button writes
' the user's branch and fixed values into the "SearchData" record, runs a stock analysis report
' into the grid from that record, and sorts the grid by its first column. Picking a row, or a
' search that returns a single row, goes through DisplayRowNew. There the row key's part after the
' dot is taken as a branch, and the user's staff record must list that branch before the form
' opens.
Imports DorleVo

Public Class frmVehicleSearch
    Inherits TalvoTia.frmDmsBase
    Private Sub DmsReport1_RowSelected(rowNo As Integer) Handles DmsReport1.RowSelected
        Me.DisplayRowNew(rowNo)
    End Sub

    ''' <summary>
    ''' Keys look like "1234.3"; a key with no dot gets the user's branch appended, so "1234" with
    ''' branch 2 becomes "1234.2".
    ''' </summary>
    Private Sub DisplayRowNew(rowNo As Integer)
        dms.CreateRecordOnly("SearchData")
        If DmsReport1.Item(rowNo, 0).ToString.IndexOf(".") > -1 Then
            If CDbl(DmsReport1.Item(rowNo, 0).ToString.Split("."c)(1)) <> TalvoTia.frmDmsBase.dmsuser.BranchNo Then
                WriteDiagnostics("QualaVel.frmVehicleSearch.DisplayRow() - vehicle in other branch", Nothing)
                Select Case DorleVo.clsDmsData.DmsMsgbox("Vehicle is in branch " & DmsReport1.Item(rowNo, 0).ToString.Split("."c)(1) & vbCrLf &
                                      "Would you like to change branch ?", MsgBoxStyle.YesNo, "Vehicle in another branch")
                    Case MsgBoxResult.Yes
                        TalvoTia.frmDmsBase.dmsuser.ChangeBranch()
                        PopulateStatusBar()
                    Case MsgBoxResult.No
                        ' Answering No stops here, while Yes changes branch and goes on with the
                        ' same row.
                        Exit Sub
                End Select
            End If
        End If
        Dim sSearchRec As String
        If DmsReport1.Item(rowNo, 0).ToString.IndexOf(".") <> -1 Then
            sSearchRec = DmsReport1.Item(rowNo, 0)
        Else
            sSearchRec = DmsReport1.Item(rowNo, 0) & "." & TalvoTia.frmDmsBase.dmsuser.BranchNo
        End If
        dms.createrecord("Staff", "STAFF", Extensions.[Global].DmsUser.StaffNo, DorleVo.clsDmsData.ReadAction.ReadOnly_Renamed)
        ' The form opens only if this search of the staff record for the key's branch returns a
        ' positive result.
        If dms.locate("Staff", sSearchRec.Split("."c)(1), 12, 1) > 0 Then
            Dim frmShowStatus As New FrmViewVehicleStatus(sSearchRec)
            frmShowStatus.Show()
        Else
            DorleVo.clsDmsData.DmsMsgbox("You are not authorised to view this Branch!", MsgBoxStyle.Exclamation, "Not Authorised")
            Exit Sub
        End If
    End Sub

    Private Sub BtnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            dms.CreateRecordOnly("SearchData")
            ' NoEvents is set only around the refresh and cleared after it, so later edits behave
            ' normally.
            dms.NoEvents = True
            dms.RefreshControls()
            dms.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSearch.btnReset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("SearchData")
        dms.NoEvents = False
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmVehicleSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Async Sub BtnSearchStock_Click(sender As Object, e As EventArgs) Handles btnSearchStock.Click
        Try
            Dms.NoEvents = True
            ' Field 19 is saved here and written back once the report returns.
            Dim bDoGroup As String = dms.get_data("SearchData", 19, 0, 0)
            dms.set_data("SearchData", 2, 0, 0, dmsuser.BranchNo)
            dms.set_data("SearchData", 6, 0, 0, CStr(2))
            dms.set_data("SearchData", 25, 0, 0, String.Empty)
            ' The button stays disabled while the report loads and is re-enabled on success and in
            ' the Catch.
            btnSearchStock.Enabled = False
            Dms.NoEvents = False
            Await DmsReport1.PopulateCallAsync("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", dms.get_record("SearchData"), False)
            btnSearchStock.Enabled = True
            dms.set_data("SearchData", 19, 0, 0, bDoGroup)
            DmsReport1.AnchorColumn(0, True)
            Me.DmsReport1.SetColumnAsNumericSort(0)
            Me.DmsReport1.SortAscending(0)
            ' A single-row result opens that vehicle at once, after a 100 ms pause.
            If DmsReport1.Splits(0).Rows.Count = 1 Then
                Await Task.Delay(100)
                Me.DisplayRowNew(0)
            End If
        Catch ex As Exception
            btnSearchStock.Enabled = True
            WriteDiagnostics("frmVehicleSearch.BtnSearchStock_Click - ErrorL " & ex.Message, Nothing)
        End Try
    End Sub

End Class
