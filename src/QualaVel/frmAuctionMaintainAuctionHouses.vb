''' <summary>
''' Lists auction houses, each with a description and a location, and hands adding or editing a
''' house to a frmAuctionChangeAuctionHouse dialog. Field 1 holds descriptions and field 2 holds
''' locations, paired by position. After each dialog closes, populate opens the record again and
''' redraws the grid. Close only closes the form and writes nothing itself.
''' </summary>
Public Class frmAuctionMaintainAuctionHouses

    Private Sub frmAuctionMaintainAuctionHouses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionHouses_Load. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try

            Me.Close()


        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionHouses_btnClose_Click. Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populate()
        Try
            ' The record is opened again on every call, before the grid reads from it, so each
            ' refresh starts from a newly opened record.
            dms.createrecord("Auction", "PARAMETERS", "BCA.ACCOUNT.NUMBER", DorleVo.clsDmsData.ReadAction.ReadWrite)
            With DmsTable1

                .ClearTable()


                .Cols = 2

                .ColWidth(1) = 100
                .ColWidth(2) = 20
                .ColHeaderDesc(1) = "Description"
                .ColHeaderDesc(2) = "Location"


                .resizeTable()
                ' The row count comes from field 1 alone, and row N pairs description N with
                ' location N.
                For icnt As Integer = 1 To dms.Dcount("Auction", 1, 0)

                    .AddRow(New String() {dms.data("Auction", 1, icnt, 0), dms.data("Auction", 2, icnt, 0)}, False, False)

                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionHouses_populate. Error :" & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Count plus one points the dialog at a new position, for example 5 when 4 houses
            ' exist, while RowSelected passes an existing row instead.
            Dim osingleton As New frmAuctionChangeAuctionHouse(dms.Dcount("Auction", 1, 0) + 1)
            osingleton.ShowDialog()

            Try
                ' Any error from Dispose is swallowed so that populate still runs after the
                ' dialog.
                osingleton.Dispose()

            Catch

            End Try
            populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionHouses_btnAdd_Click. Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' The grid row number serves as the record position, matching the order in which
            ' populate added the rows.
            Dim osingleton As New frmAuctionChangeAuctionHouse(RowNo)
            osingleton.ShowDialog()

            Try
                osingleton.Dispose()
            Catch

            End Try
            populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionHouses_DmsTable1_RowSelected. Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
