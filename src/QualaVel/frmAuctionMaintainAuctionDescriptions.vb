''' <summary>
''' Lets the user keep a list of preset auction description texts, held in one read-write record
''' that is opened when the form loads. Each row of the one-column grid is one value of the record's
''' first field. Selecting a row edits that value in an input box, and Add stores the entered text
''' one position past the current count. Every change rebuilds the grid from the record, and the
''' record is written back only when Close is pressed.
''' </summary>
Public Class frmAuctionMaintainAuctionDescriptions

    Private Sub frmAuctionMaintainAuctionDescriptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The record must be open before populate runs, because populate and every handler
            ' read and write it under the name Description.
            dms.createrecord("Description", "PARAMETERS", "AUCTION.PRESET.TEXT", DorleVo.clsDmsData.ReadAction.ReadWrite)

            Call populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionDescriptions_Load. Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populate()
        Try
            With DmsTable1

                .ClearTable()


                .Cols = 1

                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 500

                .resizeTable()
                ' Grid rows follow value positions one for one, so grid row N shows value N; when
                ' the count is 0 the loop body never runs and the grid stays empty.
                For icnt As Integer = 1 To dms.Dcount("Description", 1, 0)

                    .AddRow(New String() {dms.data("Description", 1, icnt, 0)}, False, False)

                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionDescriptions_populate. Error :" & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Edits made since loading reach storage only here, and Me.Close is not reached if
            ' this write throws.
            dms.WriteRecord("Description")
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionDescriptions_btnClose_Click. Error :" & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try

            ' RowNo is used directly as the value position, which relies on populate adding rows
            ' in value order; the current text is offered as the default answer.
            dms.data("Description", 1, RowNo, 0) = dms.InputBox("Description", "Auction Description", dms.data("Description", 1, RowNo, 0))
            Call populate()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionDescriptions_DmsTable1_RowSelected Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' With 3 existing values the new text goes to position 4, and populate then shows it
            ' as a fourth row.
            Dim iRowNo As Integer = dms.Dcount("Description", 1, 0) + 1

            dms.data("Description", 1, iRowNo, 0) = dms.InputBox("Description", "Auction Description", dms.data("Description", 1, iRowNo, 0))

            populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Auction.frmAuctionMaintainAuctionDescriptions_btnAdd_click. Error :" & ex.Message, Nothing)
        End Try
    End Sub
End Class
