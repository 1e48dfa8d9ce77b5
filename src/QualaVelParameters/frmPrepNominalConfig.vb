' Lists the preparation types and their nominal codes from a single record, which the constructor
' loads into the "Data" buffer, and lets the user edit one code at a time. On load, the grid is
' filled from positions 1 (prep type) and 2 (nominal code) of that record. Selecting a row opens a
' modal dialog seeded with that row's code. On OK, the record is saved and the grid is rebuilt.
Imports TalvoTia
Imports DmsObjects
Imports PrideRel
Public Class frmPrepNominalConfig
    Inherits frmDmsBase

    Public Sub New()
        InitializeComponent()
        dms.createrecord("Data", "PROFILE.TABLES", "PURCHASE.ORDER.CATEGORY", DorleVo.clsDmsData.ReadAction.MustExist)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub frmPrepNominalConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refreshTable()
    End Sub

    Private Sub TblNominals_RowSelected(RowNo As Integer) Handles TblNominals.RowSelected
        ' A blank code becomes 0 so that CInt on the next line doesn't throw on an empty string.
        If dms.data("Data", 2, RowNo, 0) = "" Then
            dms.data("Data", 2, RowNo, 0) = 0
        End If
        Dim frmChangePrepNominal As New frmChangePrepNominal(CInt(dms.data("Data", 2, RowNo, 0)))
        frmChangePrepNominal.ShowDialog()

        If frmChangePrepNominal.DialogResult = DialogResult.OK Then
            dms.data("Data", 2, RowNo, 0) = frmChangePrepNominal.GetNominal()
            ' The record is written before the grid is rebuilt, so the table shows the saved
            ' value.
            dms.WriteRecord("Data")
            dms.RefreshControls()
            refreshTable()
        End If
        frmChangePrepNominal.Dispose()
    End Sub

    Private Sub refreshTable()
        With TblNominals
            .ClearTable()
            .Cols = 3
            ' Column 1 has zero width and stays empty, because rows fill only columns 2 and 3.
            .ColWidth(1) = 0
            .ColHeaderDesc(2) = "Prep Type"
            .ColWidth(2) = 200
            .ColHeaderDesc(3) = "Nominal Code"
            .ColWidth(3) = 200

            ' The row count comes from position 1 only, so nominal codes beyond that count never
            ' appear.
            Dim loopcount As Integer = dms.Dcount("Data", 1, 0)


            TblNominals.SuspendLayout()

            For Did = 1 To loopcount
                ' A row that fails to build is skipped and the loop carries on.
                Try

                    Dim row As New DynamicArray()

                    row.Replace(2, dms.data("Data", 1, Did, 0))
                    row.Replace(3, dms.data("Data", 2, Did, 0))
                    TblNominals.AddRow(row, False, False)

                Catch
                End Try

                dms.PleaseWaitClear()
            Next
            TblNominals.ResumeLayout()

        End With


    End Sub
End Class
