Public Class frmParcAnalysis

    Private Sub frmParcAnalysis_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Routine Description:
        '
        '   This event occurs when the form is loaded
        '   It is used to set up initial conditions.
        '
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================

        Try

            With tblMakes
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                ' Zero width hides the make key while keeping it in the row for the report loop.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Make"
                .ColWidth(2) = 100
                .resizeTable()
            End With


            With tblPostCodes
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Post Code"
                .ColWidth(1) = 100
                .resizeTable()
            End With

        Catch ex As Exception
            ' Errors are written to diagnostics and not rethrown, so the form stays open.
            WriteDiagnostics("frmParcAnalysis.vb_frmParcAnalysis_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnAddMake_Click(sender As System.Object, e As System.EventArgs) Handles btnAddMake.Click
        ' Routine Description:
        '
        '   This event occurs when the Add Make button is clicked
        ' 
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================

        Try

            If dms.Data("Make") <> "" Then
                ' Duplicates are not checked, so adding the same make twice gives two rows.
                tblMakes.AddRow({dms.Data("Make"), txtMake.SelectedText}, False, False)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmParcAnalysis.vb_btnAddMake_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        ' Routine Description:
        '
        '   This event occurs when the Add button is clicked
        ' 
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================

        Try

            If dms.Data("PostCode") <> "" Then
                tblPostCodes.AddRow({dms.Data("PostCode")}, False, False)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmParcAnalysis.vb_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Selecting a row deletes it at once, with no confirmation.
    ''' </summary>
    Private Sub tblMakes_RowSelected(RowNo As Integer) Handles tblMakes.RowSelected
        ' Routine Description:
        '
        ' This event occurs when a row in the table is selected. 
        ' It is used to perform a delete.
        '
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================
        Try

            tblMakes.DeleteRow(RowNo)

        Catch ex As Exception
            WriteDiagnostics("frmParcAnalysis.vb_tblMakes_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub tblPostCodes_RowSelected(RowNo As Integer) Handles tblPostCodes.RowSelected
        ' Routine Description:
        '
        '   This event occurs when a row in the table is selected. 
        '   It is used to perform a delete.
        '
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================
        Try

            tblPostCodes.DeleteRow(RowNo)

        Catch ex As Exception
            WriteDiagnostics("frmParcAnalysis.vb_tblPostCodes_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        ' Routine Description:
        '
        ' This event occurs when the Report button is clicked. 
        ' It is used to perform a parc analysis report.
        '
        ' Change Log:
        '
        ' Date       Reason
        ' 07/01/2021 Creation of Parc Analysis Form
        ' ========================================================================

        Dim i As Integer

        Try

            ' All three inputs are required. The report is never called with an empty make list,
            ' an empty postcode list or a blank date.
            If tblMakes.RowCount = 0 Or tblPostCodes.RowCount = 0 Or dms.Data("Date") = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Please select at least one Make, one Postcode and enter a Last Visit Date!", MsgBoxStyle.Exclamation, "Error")
                Return
            End If

            dms.CreateRecordOnly("tmp")

            ' The tables are 1-based. Row i goes into value i of field 2, so three makes fill
            ' values 1 to 3.
            For i = 1 To tblMakes.RowCount
                ' Column 1 is the hidden "#" column, so the report receives the make key held in
                ' dms.Data("Make") rather than the description shown in column 2.
                dms.Data("tmp", 2, i, 0) = tblMakes.Data(i, 1, 1)
            Next

            For i = 1 To tblPostCodes.RowCount
                ' Postcodes go into field 4 and the date into field 3. The back-end routine reads
                ' the record by these positions, so they must stay in step with it.
                dms.Data("tmp", 4, i, 0) = tblPostCodes.Data(i, 1, 1)
            Next

            dms.Data("tmp", 3, 0, 0) = dms.Data("Date")

            DmsReport.PopulateCallAsync("WIN.WORKS.PARC.ANALYSIS", dms.Record("tmp"), False)


        Catch ex As Exception
            WriteDiagnostics("frmParcAnalysis.vb_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub


End Class
