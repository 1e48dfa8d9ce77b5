' Keeps the list of non-labour items held in the "NonLabour" parameter record for the user's
' branch and shows it in a four-column table. Loading reads the record, and each create, edit or
' delete changes the in-memory record and then rebuilds the table from it. Create and edit go
' through a frmNonLabourItem dialog whose four values land in fields 1, 2, 8 and 9 of a row. The
' record is written back only by the Close button.
Imports DorleVo
Imports System.ComponentModel

Public Class frmNonLabourSetup
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Row number from the last RowClick, used by Delete; a delete disables the button again, so
    ''' each delete needs a fresh click.
    ''' </summary>
    Dim currentRow As Integer
    Private Sub frmNonLabourSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Fills the "NonLabour" slot, keyed by the user's branch number, which every other
            ' method reads and writes.
            dms.createrecord("NonLabour", "PARAMETERS", "WORKS.SERVICES." & dmsuser.BranchNo, clsDmsData.ReadAction.ReadTrueOrCreate)
            PopulateNonLabour()
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_frmNonLabourSetup_Load - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub PopulateNonLabour()
        Try
            With DmsTable1
                ' The table is rebuilt from scratch on each call, so it always mirrors the record
                ' after a change.
                .ClearTable()


                .Cols = 4

                .ColHeaderDesc(1) = "Description"

                .ColHeaderDesc(2) = "Price"
                .ColHeaderDesc(3) = "Nominal"
                .ColHeaderDesc(4) = "Vat Rate"

                .ColWidth(1) = 100
                .ColWidth(2) = 80
                .ColWidth(3) = 50
                .ColWidth(4) = 50
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()
                Dim count As Integer
                ' Field 0 gives the row count and rows start at 1, so a count of 3 fills rows 1 to
                ' 3 and an empty record adds none.
                count = dms.Dcount("NonLabour", 0)
                For intRowCount = 1 To count
                    ' The default VAT rate is written into the record itself, not only the
                    ' display, so it is saved on close.
                    If dms.Data("NonLabour", intRowCount, 9) = "" Then
                        dms.Data("NonLabour", intRowCount, 9) = "1"
                    End If
                    .AddRow(New String() {dms.Data("NonLabour", intRowCount, 1), dms.datamr2("NonLabour", intRowCount, 2), dms.Data("NonLabour", intRowCount, 8), dms.Data("NonLabour", intRowCount, 9)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_PopulateNonLabour - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmNonLabourSetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub
    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            Dim intRow As Integer
            ' The new item goes one past the last row, e.g. row 4 when three exist.
            intRow = dms.Dcount("NonLabour", 0) + 1

            Dim NonLabourDialog As New frmNonLabourItem("", "", "", "")

            ' The dialog result is not checked; its four values are stored however the dialog was
            ' closed.
            NonLabourDialog.ShowDialog()
            dms.Data("NonLabour", intRow, 1) = NonLabourDialog.Description
            dms.datamr2("NonLabour", intRow, 2) = NonLabourDialog.Price
            dms.Data("NonLabour", intRow, 8) = NonLabourDialog.NominalCode
            dms.Data("NonLabour", intRow, 9) = NonLabourDialog.VatCode
            Try
                NonLabourDialog.Dispose()
                NonLabourDialog = Nothing
            Catch

            End Try
            PopulateNonLabour()
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' The dialog opens filled with the row's current description, price, nominal code and
            ' VAT rate.
            Dim NonLabourDialog As New frmNonLabourItem(dms.Data("NonLabour", RowNo, 1), dms.Data("NonLabour", RowNo, 2), dms.Data("NonLabour", RowNo, 8), dms.Data("NonLabour", RowNo, 9))
            NonLabourDialog.ShowDialog()
            dms.Data("NonLabour", RowNo, 1) = NonLabourDialog.Description
            dms.datamr2("NonLabour", RowNo, 2) = NonLabourDialog.Price
            dms.Data("NonLabour", RowNo, 8) = NonLabourDialog.NominalCode
            dms.Data("NonLabour", RowNo, 9) = NonLabourDialog.VatCode
            Try
                NonLabourDialog.Dispose()
                NonLabourDialog = Nothing
            Catch

            End Try
            PopulateNonLabour()
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The Closing handler is empty, so only this button writes the record; closing the
            ' form another way leaves changes unsaved.
            dms.WriteRecord("NonLabour")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The later rows shift up after the delete, so the table is rebuilt to match.
            dms.Delete("NonLabour", currentRow)
            btnDelete.Enabled = False
            PopulateNonLabour()
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            currentRow = RowNo
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmNonLabourSetup.vb_DmsTable1_RowClick - Error: " & ex.Message)
        End Try
    End Sub

End Class
