' Maintains a grid of RFL price rows held in the dimensional record "Rfl", with band names looked
' up in the second record "RflBands". On load, both records are read, the five-column table is set
' up and filled. Text boxes bound to a row index (Vmc) edit the record, and each update refills
' the grid. New, delete and close act on that shared index and record, and an install button has a
' server program reload the table, after which both records are read again.
Imports TalvoTia

Public Class frmMaintRFLTable
    Inherits frmDmsBase

    Private Sub frmMaintUsedCarRfl_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.createrecord("Rfl", "MODEL.DATA", "RFL.PRICES", DorleVo.clsDmsData.ReadAction.ReadActionDimensional)
            dms.createrecord("RflBands", "PROFILE.TABLES", "RFL.BANDS", DorleVo.clsDmsData.ReadAction.ReadActionDimensional)

            With tblRfl
                .Cols = 5

                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 80

                .ColHeaderDesc(2) = "Period #"
                .ColWidth(2) = 10

                .ColHeaderDesc(3) = "Type"
                .ColWidth(3) = 10

                .ColHeaderDesc(4) = "Basic Price"
                .ColWidth(4) = 10

                .ColHeaderDesc(5) = "FRF + Showroom Tax"
                .ColWidth(5) = 10

                .ColJustification(4) = HorizontalAlignment.Right
                .ColJustification(5) = HorizontalAlignment.Right

                .resizeTable()
            End With


            populateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.frmMaintUsedCarRfl_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateData()
        Try
            Dim rflsNo As Integer
            ' The row count is the larger of the value counts of field 1 (description) and field 5
            ' (band), because a row may carry only one of them; 3 descriptions and 5 bands give 5
            ' rows.
            If dms.Dcount("Rfl", 5) < dms.Dcount("Rfl", 1) Then
                rflsNo = dms.Dcount("Rfl", 1)
            Else
                rflsNo = dms.Dcount("Rfl", 5)
            End If

            tblRfl.ClearTable()
            For i As Integer = 1 To rflsNo
                Dim row(4) As String
                ' A non-empty field 5 is a band number, so the description column shows "Band "
                ' followed by field 1 of RflBands at that number; for example, band 2 reads value
                ' 2 of RflBands field 1.
                If dms.data("Rfl", 5, i) <> "" Then
                    row(0) = "Band " & dms.data("RflBands", 1, dms.datanumeric("Rfl", 5, i))
                Else
                    row(0) = dms.data("Rfl", 1, i)
                End If
                row(1) = dms.data("Rfl", 3, i)
                row(2) = dms.data("Rfl", 4, i)
                ' Fields 2 and 6 fill the two price columns, which were set to right-justify on
                ' load.
                row(3) = dms.datamr2("Rfl", 2, i)
                row(4) = dms.datamr2("Rfl", 6, i)
                tblRfl.AddRow(row, False, False)
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.populateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Try
            ' Uses the same larger-count rule as populateData, plus one, so 5 existing rows give
            ' index 6 for the new row.
            Dim n As Integer = Math.Max(dms.Dcount("Rfl", 1), dms.Dcount("Rfl", 5)) + 1
            txtboxFrf.Vmc = n
            DmsTextBox2.Vmc = n
            DmsTextBox3.Vmc = n
            DmsTextBox4.Vmc = n
            txtRflBand.Vmc = n
            ' Seeds field 1 with the index so the new row is not empty when the controls refresh.
            dms.data("Rfl", 1, n) = n
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.btnNew_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            ' The record is written before closing; if the write throws, Close is skipped and the
            ' form stays open.
            dms.WriteRecord("Rfl")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A value update on any bound box, or a change of band, rebuilds the grid from the record.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox2.DmsUpdated, DmsTextBox3.DmsUpdated, DmsTextBox4.DmsUpdated, txtboxFrf.DmsUpdated, txtRflBand.DmsChanged
        Try

            populateData()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblRfl_RowClick(RowNo As Integer) Handles tblRfl.RowClick
        Try
            ' The grid row number is used directly as the value index; this holds because
            ' populateData adds rows 1 to rflsNo in record order.
            txtboxFrf.Vmc = RowNo
            DmsTextBox2.Vmc = RowNo
            DmsTextBox3.Vmc = RowNo
            DmsTextBox4.Vmc = RowNo
            txtRflBand.Vmc = RowNo
            btnDelete.Enabled = True
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.tblRfl_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblRfl_RowSelected(RowNo As Integer) Handles tblRfl.RowSelected
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' The bound boxes share the selected index, and zero means no row has been selected or
            ' created yet.
            Dim n As Integer = DmsTextBox2.Vmc
            If n = 0 Then
                Exit Sub
            End If
            ' Clears fields 1 to 6 at the selected index, covering every column the grid reads.
            For i As Integer = 1 To 6
                dms.Delete("Rfl", i, n, 0)
            Next
            btnDelete.Enabled = False
            populateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddRflBand_Click(sender As Object, e As EventArgs) Handles btnAddRflBand.Click
        Try
            Using frmRflBand As New frmMaintRflBands
                frmRflBand.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintRFLTable.btnAddRflBand_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Dim ReturnValue As String

        dms.CreateRecordOnly("install")

        ' The staff number goes out in field 1, and the called program returns its message in that
        ' same field.
        dms.data("install", 1) = frmDmsBase.dmsuser.StaffNo
        dms.record("install") = dms.CallProg("WIN.INSTALL.RFL.TABLE", dms.record("install"))
        ReturnValue = dms.data("install", 1)
        ' "DOWNLOAD FAILURE!" is the only reply treated as failure; any other text is shown as an
        ' information message.
        If ReturnValue = "DOWNLOAD FAILURE!" Then
            DorleVo.clsDmsData.DmsMsgbox("There was a problem during installing RFL table. Please contact Help desk!", MsgBoxStyle.Exclamation, "Install RFL table")
        Else
            DorleVo.clsDmsData.DmsMsgbox(ReturnValue, MsgBoxStyle.Information, "Install RFL table")

            ' Both records are read again so the grid shows the newly installed table.
            dms.createrecord("Rfl", "MODEL.DATA", "RFL.PRICES", DorleVo.clsDmsData.ReadAction.ReadActionDimensional)
            dms.createrecord("RflBands", "PROFILE.TABLES", "RFL.BANDS", DorleVo.clsDmsData.ReadAction.ReadActionDimensional)

            populateData()
        End If
    End Sub
End Class
