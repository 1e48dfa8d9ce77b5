''' <summary>
''' Shows branches in a two-column table and lets the user pick one. The caller sets BrData before
''' the form loads; Load stores it in a new "branches" record, and LoadTable reads rows back from
''' that record. Clicking a row sets SelectedBranchNumber, which DmsButton1 keeps on close and
''' DmsButton2 resets to 0.
''' </summary>
Public Class frmMimetoChangeBranch
    Inherits TalvoTia.frmDmsBase

    Public BrData As String
    Public SelectedBranchNumber As Integer = 0

    Private Sub frmMimetoChangeBranch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dr As DorleVo.DmsRecord

            dms.CreateRecordOnly("branches")
            dr = dms.record("branches")

            dr.StringVal = BrData
            LoadTable()


        Catch ex As Exception
            WriteDiagnostics("frmMimetoChangeBranch_frmMimetoChangeBranch_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadTable()
        Try
            Dim n As Integer = 0
            Dim i As Integer = 0

            With tblBrn
                .Cols = "2"

                .ColHeaderDesc(1) = "Branch Number"
                .ColHeaderDesc(2) = "Name"
                Try
                    ' Row 1, field 0 holds the row count; an unparsable value leaves n at 0, so
                    ' the table stays empty.
                    n = Int32.Parse(dms.data("branches", 1, 0, 0))
                Catch
                End Try

                For i = 1 To n
                    ' Data rows start at record row 2 (i + 1), so n = 3 reads rows 2 to 4; field 2
                    ' fills the first column and field 1 fills Name.
                    tblBrn.AddRow(New String() {dms.data("branches", (i + 1), 2, 0).ToString, dms.data("branches", (i + 1), 1, 0).ToString}, False, False)
                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("frmMimetoChangeBranch_LoadTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' Zero tells the caller the choice was cancelled, discarding any clicked row.
            SelectedBranchNumber = 0
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmMimetoChangeBranch_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub tblBrn_RowSelected(RowNo As Integer) Handles tblBrn.RowSelected

    End Sub

    Private Sub tblBrn_RowClick(ByVal RowNo As Integer) Handles tblBrn.RowClick
        Try
            ' The first column holds the branch number; a non-numeric value is logged and the
            ' previous selection is kept.
            SelectedBranchNumber = Int32.Parse(tblBrn.data(RowNo, 1, 1).ToString)
        Catch ex As Exception
            WriteDiagnostics("frmMimetoChangeBranch_tblBrn_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
