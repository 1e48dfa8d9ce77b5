' The form fetches the unassigned costs for one stock number from a server program into the
' "tblCosts" record. It builds the assign-to lookup from four fixed options plus one "Fit" option
' per value in field 9, and lists the cost lines in a grid. Clicking a row points the edit
' controls at that row's value position, and changing the assignment redraws the grid. Update
' sends the whole "tblCosts" record to a second server program, shows any error it returns, then
' closes the form. Every handler logs its exceptions through WriteDiagnostics instead of
' rethrowing.
Imports DorleVo.clsDmsData
Imports DorleVo.DmsTextBox
''' <summary>
''' This class is responsible for assigning costs
''' </summary>
Public Class frmAssignCosts
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stock number given to the constructor; Load adds a branch suffix to the copy it sends when
    ''' this has no dot.
    ''' </summary>
    Dim _StockNo As String
    Public Sub New(ByVal StockNo As String)
        InitializeComponent()
        _StockNo = StockNo
    End Sub
    Private Sub frmAssignCosts_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set up Lookups
        Try
            Dim CheckCosts, ReadInCosts As Integer

            Call dms.CreateRecordOnly("tblCosts")
            Call dms.CreateRecordOnly("tmp")
            Call dms.set_data("tmp", 1, 0, 0, _StockNo)
            ' A stock number without a dot gets "." and the user's branch appended, so "A123" with
            ' branch 5 is sent as "A123.5".
            If _StockNo.IndexOf(".") = -1 Then Call dms.set_data("tmp", 1, 0, 0, dms.get_data("tmp", 1, 0, 0) & "." & dmsuser.BranchNo)

            ' tblCosts is replaced by the server's reply, and the lookup and grid below both read
            ' from it.
            Call dms.set_record("tblCosts", dms.CallProg("WIN.VEHICLES.VIEW.UNASSIGNED.COSTS", dms.get_record("tmp")))
            ' Slots 0 to 3 hold the fixed options, so the arrays need CheckCosts + 4 entries; two
            ' field-9 values give indices 0 to 5.
            CheckCosts = dms.get_Dcount("tblCosts", 9, 0)
            Dim Lookupdesc(0 To CheckCosts + 3) As String
            Dim Lookupvalue(0 To CheckCosts + 3) As String

            Lookupdesc(0) = "PDI"
            Lookupdesc(1) = "Preparation"
            Lookupdesc(2) = "Number Plates"
            Lookupdesc(3) = "Valet"

            Lookupvalue(0) = "PDI"
            Lookupvalue(1) = "PR"
            Lookupvalue(2) = "NP"
            Lookupvalue(3) = "VL"

            ' Field-9 value n goes into slot n + 3, and its lookup value is just its position as
            ' text, such as "1" or "2".
            For ReadInCosts = 1 To CheckCosts
                Lookupdesc(ReadInCosts + 3) = "Fit " + dms.get_data("tblCosts", 9, ReadInCosts, 0)
                Lookupvalue(ReadInCosts + 3) = CStr(ReadInCosts)
            Next
            txtAssignTo.Description() = Lookupdesc
            txtAssignTo.Value = Lookupvalue
            ' Populate the table
            Call populateTable()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAssignCosts.Load() - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populateTable()
        Try
            ' The count of field 1 sets the number of rows, and each row reads fields 1 and 4 to 8
            ' at that same position.
            Dim checkcount As Integer = dms.get_Dcount("tblCosts", 1, 0)
            Dim idx As Integer
            Dim dataitems(0 To 5) As String
            With tblCosts
                .Cols = 6
                .ColHeaderDesc(1) = "Type"
                .ColWidth(1) = 80
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 140
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 20
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Price"
                .ColWidth(4) = 80
                .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Assign to-"
                .ColWidth(5) = 100
                .ColHeaderDesc(6) = "Invoice Ref"
                .ColWidth(6) = 80

                .resizeTable()

                For idx = 1 To checkcount
                    dataitems.Initialize()
                    ' Only "1" shows as Labour; any other value, including empty, shows as Parts.
                    If dms.get_data("tblCosts", 1, idx, 0) = "1" Then
                        dataitems(0) = "Labour"
                    Else
                        dataitems(0) = "Parts"
                    End If
                    dataitems(1) = dms.get_data("tblCosts", 4, idx, 0)
                    dataitems(2) = dms.get_data("tblCosts", 5, idx, 0)
                    dataitems(3) = dms.get_datamr2("tblCosts", 6, idx, 0)
                    dataitems(4) = dms.get_data("tblCosts", 7, idx, 0)
                    ' Field 7 fills the "Assign to-" column and field 8 fills "Invoice Ref".
                    dataitems(5) = dms.get_data("tblCosts", 8, idx, 0)
                    .AddRow(dataitems, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAssignCosts.populateTable() - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsLookup1_Load(sender As Object, e As EventArgs) Handles txtType.Load

    End Sub
    Private Sub tblCosts_RowClick(RowNo As Integer) Handles tblCosts.RowClick
        Try
            ' All bound controls are moved to the clicked position before RefreshControls redraws
            ' them together.
            txtAssignTo.Vmc = RowNo
            ' Field 7 holds the assignment, so an unassigned row clears the lookup rather than
            ' keeping the previous row's choice.
            If String.IsNullOrEmpty(dms.get_data("tblCosts", 7, RowNo, 0)) Then txtAssignTo.ClearSelectedItem()
            txtDescription.Vmc = RowNo
            txtPrice.Vmc = RowNo
            txtQty.Vmc = RowNo
            txtType.Vmc = RowNo
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAssignCosts.tblCosts_RowClicked() - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Call dms.CreateRecordOnly("Result")
            ' The posted record carries any assignments made on this form.
            Call dms.set_record("Result", dms.CallProg("WIN.VEHICLES.ASSIGN.COSTS", dms.get_record("tblCosts")))
            ' A reply of "0" in field 1 means failure, with the message in field 2; the form
            ' closes either way.
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                DmsMsgbox("Error: " + dms.get_data("Result", 2, 0, 0), vbExclamation, "Assign Costs")
            End If
            Call Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAssignCosts.btnUpdate_Click() - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub txtAssignTo_DmsChanged() Handles txtAssignTo.DmsChanged
        Try
            ' The grid is rebuilt from tblCosts so the new assignment shows, then the lookup is
            ' cleared for the next row.
            populateTable()
            txtAssignTo.ClearSelectedItem()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmAssignCosts.txtAssignTo_DmsChanged() - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
