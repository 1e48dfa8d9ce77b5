' Lets the user tick which used-car specifications apply to one vehicle. The constructor builds
' the stock key, locates the vehicle record and reads the specification list. PopulateSpec then
' fills the table and ticks the specs already held in the vehicle's attribute 57. Row events add
' or remove entries in that attribute, the search button filters and rebuilds the list, and
' closing the form writes the vehicle record back.
Imports TalvoTia.frmDmsBase
Imports DorleVo

Public Class frmUpdateSpec
    ''' <summary>
    ''' Key of the vehicle record: the stock number as a whole number, a dot, then the user's branch
    ''' number, e.g. "1234" at branch 3 gives "1234.3".
    ''' </summary>
    Private _StockNo As String
    Public Sub New(ByVal StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _StockNo = (Int(StockNo) & ".") & dmsuser.BranchNo
        dms.createrecord("Vehicle", "VEHICLES.DATA", _StockNo, clsDmsData.ReadAction.Locate)
        dms.createrecord("SpecList", "PARAMETERS", "USED.CAR.SPECS", clsDmsData.ReadAction.Read)
        PopulateSpec()
    End Sub

    Private Sub frmUpdateSpec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' One handler serves both selection and deselection. The spec number from column 1 is looked
    ''' up among attribute 57's values. A checked row has any existing entry deleted; otherwise the
    ''' row number is assigned only when no entry was found.
    ''' </summary>
    Private Sub tblSpec_RowSelected(ByVal RowNo As Integer) Handles tblSpec.RowDeselected, tblSpec.RowSelected
        Try
            Dim RecordNo As Integer
            RecordNo = dms.locate("Vehicle", tblSpec.data(RowNo, 1), 57)

            If tblSpec.RowChecked(RowNo) = True Then
                If RecordNo > 0 Then
                    dms.Delete("Vehicle", 57, RecordNo)
                End If
            Else
                If RecordNo = 0 Then
                    dms.data("Vehicle", 57) = RowNo
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSpec.tblSpec_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblSpec_RowClick(ByVal RowNo As Integer) Handles tblSpec.RowClick
    End Sub


    Private Sub frmUpdateSpec_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' A failed write is logged and the user may keep the form open to try again.
            dms.WriteRecord("Vehicle")
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSpec.Closing() - Error: " & ex.Message, Nothing)
            If clsDmsData.DmsMsgbox("The specification changes could not be saved. Keep this form open to try again?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Update Specification") = MsgBoxResult.Yes Then
                e.Cancel = True
            End If
        End Try
    End Sub

    Private Sub tblSpec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tblSpec.Load
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the table each time, so a new search replaces the previous filter rather
    ''' than narrowing it.
    ''' </summary>
    Private Sub PopulateSpec()
        Try
            With tblSpec
                .ClearTable()
                .Checked = True

                .Cols = 2
                .ColHeaderDesc(1) = "#"
                ' Column 1 is hidden at zero width but keeps the spec number that the row events
                ' look up.
                .ColWidth(1) = "0"
                .ColHeaderDesc(2) = "Specification"
                .ColWidth(2) = "250"
                .ColWidth(0) = "50"

                Dim Count As Integer
                Dim RecordNo As Integer

                Count = dms.Dcount("SpecList", 1)
                ' "tmp" is a staging record: row 1 holds headers, row 2 widths, and each spec goes
                ' to row RecordNo + 2, e.g. spec 5 lands in row 7.
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 1) = "#"
                dms.data("tmp", 1, 2) = "Specification"
                dms.data("tmp", 2, 1) = 50
                dms.data("tmp", 2, 2) = 200

                For RecordNo = 1 To Count
                    ' Before any search the field is Nothing, which VB's = treats as equal to "",
                    ' so every spec is listed; otherwise a case-insensitive contains test decides.
                    If _SearchString = "" OrElse CInt(dms.data("SpecList", 1, RecordNo).ToUpper.LastIndexOf(_SearchString.ToUpper)) <> -1 Then
                        dms.data("tmp", RecordNo + 2, 1) = RecordNo
                        dms.data("tmp", RecordNo + 2, 2) = dms.data("SpecList", 1, RecordNo)
                    End If
                Next

                .AddMultiRow(dms.record("tmp"), False)

                Count = dms.Dcount("Vehicle", 57)
                For RecordNo = 1 To Count
                    .RowChecked(dms.datanumeric("Vehicle", 57, RecordNo)) = True
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSpec.PopulateSpec() - Error: " & ex.Message)
        End Try
    End Sub
    Private _SearchString As String
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            _SearchString = dms.data("Search")
            PopulateSpec()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmUpdateSpec.btnSearch_Click() - Error: " & ex.Message)
        End Try
    End Sub

End Class
