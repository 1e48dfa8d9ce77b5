''' <summary>
''' Edits the vehicle tyre settings record: lists of brands, sizes, speed ratings and loads
''' (attributes 1 to 4) and a table of tread depths (attribute 5) with a status code for each
''' (attribute 6, at the same position). Load fetches the record into "TyreSettings". The add,
''' remove, clear and generate handlers change that record in memory and then redraw the affected
''' table from it. Save sends the whole record back. The _row fields hold the row last clicked in
''' each list table, and the remove handlers read them.
''' </summary>
Public Class frmVhcTyreSettings

    ''' <summary>
    ''' Row last clicked in the brands table. -1 means no row is selected, and the remove handler
    ''' ignores any value of 0 or below.
    ''' </summary>
    Private _rowBrand As Integer = -1
    Private _rowSize As Integer = -1
    Private _rowSpeed As Integer = -1
    Private _rowLoad As Integer = -1

    Private Sub frmVhcTyreSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fetch call takes a record as input, so an empty scratch record is created only to
        ' pass to it.
        dms.CreateRecordOnly("junk")
        dms.record("TyreSettings") = dms.CallProg("WIN.GET.VHC.TYRE.SETTINGS", dms.record("junk"))
        PopulateDepthRules()
        populateBrands()
        populateSizes()
        populateSpeeds()
        populateLoads()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.CreateRecordOnly("Result")
        ' The whole edited record is sent at once, including the blanks that clearing and removal
        ' leave behind. "Result" is stored but not inspected before the dialog closes with OK.
        dms.record("Result") = dms.CallProg("WIN.SAVE.VHC.TYRE.SETTINGS", dms.record("TyreSettings"))
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub PopulateDepthRules()
        Dim pos As Integer
        Dim depth As String
        Dim dStatus As String
        Dim status As String
        tblRules.ClearTable()
        tblRules.Cols = 2
        tblRules.ColHeaderDesc(1) = "Depth"
        tblRules.ColHeaderDesc(2) = "Status"
        tblRules.ColWidth(1) = 10
        tblRules.ColWidth(2) = 10
        tblRules.resizeTable()

        ' Attributes 5 and 6 are paired by position. Blank depths are skipped, so positions
        ' emptied by Clear or Generate do not show as rows. A status code other than 1, 2 or 3
        ' shows as an empty status.
        For pos = 1 To dms.Dcount("TyreSettings", 5, 0)
            depth = dms.data("TyreSettings", 5, pos, 0)
            If depth <> "" Then
                dStatus = dms.data("TyreSettings", 6, pos, 0)
                status = ""
                Select Case dStatus
                    Case "1"
                        status = "Green"
                    Case "2"
                        status = "Amber"
                    Case "3"
                        status = "Red"
                End Select
                tblRules.AddRow(New String() {depth, status}, False, False)
            End If
        Next

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Values are blanked rather than deleted, so Dcount can stay the same. PopulateDepthRules
        ' hides the blank rows.
        For pos As Integer = 1 To dms.Dcount("TyreSettings", 5, 0) Step +1
            dms.data("TyreSettings", 5, pos, 0) = ""
        Next

        For pos As Integer = 1 To dms.Dcount("TyreSettings", 6, 0) Step +1
            dms.data("TyreSettings", 6, pos, 0) = ""
        Next
        PopulateDepthRules()

    End Sub


    Private Sub btnGenRules_Click(sender As Object, e As EventArgs) Handles btnGenRules.Click
        Dim MinDepth As Decimal
        Dim MaxDepth As Decimal
        Dim StepDepth As Decimal
        Dim GreenLimit As Decimal
        Dim AmberLimit As Decimal
        Dim Count As Integer
        Dim NewVal As Decimal
        Dim NewStatus As String


        'Verify information provided
        If Not Decimal.TryParse(dms.data("Depth", 1, 0, 0), MinDepth) Then
            txtDepthMin.Focus()
            Exit Sub
        End If

        If Not Decimal.TryParse(dms.data("Depth", 2, 0, 0), MaxDepth) Then
            txtDepthMax.Focus()
            Exit Sub
        End If

        If Not Decimal.TryParse(dms.data("Depth", 3, 0, 0), StepDepth) Then
            txtStep.Focus()
            Exit Sub
        End If

        If Not Decimal.TryParse(dms.data("Depth", 4, 0, 0), GreenLimit) Then
            txtGreen.Focus()
            Exit Sub
        End If

        If Not Decimal.TryParse(dms.data("Depth", 5, 0, 0), AmberLimit) Then
            txtAmber.Focus()
            Exit Sub
        End If

        If StepDepth <= 0 Then
            txtStep.Focus()
            Exit Sub
        End If

        If MaxDepth <= MinDepth Then
            txtDepthMin.Focus()
            Exit Sub
        End If

        ' Green may equal amber but must not be below it, because the status tests below try green
        ' first.
        If GreenLimit < AmberLimit Then
            txtGreen.Focus()
            Exit Sub
        End If

        If AmberLimit < 0 Then
            txtAmber.Focus()
            Exit Sub
        End If

        'Make room for new data
        For pos As Integer = 1 To dms.Dcount("TyreSettings", 5, 0) Step +1
            dms.data("TyreSettings", 5, pos, 0) = ""
        Next

        For pos As Integer = 1 To dms.Dcount("TyreSettings", 6, 0) Step +1
            dms.data("TyreSettings", 6, pos, 0) = ""
        Next

        'Calculate steps
        Dim count1 As Integer = CInt(Math.Floor(Convert.ToDouble((MaxDepth - MinDepth) / StepDepth))) + 1
        Count = 0
        For pos As Integer = 0 To count1 - 1 Step +1
            NewVal = MinDepth + StepDepth * pos
            ' Rounding to one decimal can move a value past max. Example: min 0, max 0.96, step
            ' 0.48 gives 3 steps, but 0.96 rounds to 1.0, which is above 0.9601, so the loop stops
            ' and Count is 2. Count, not pos, decides where each value is written.
            NewVal = Decimal.Round(NewVal, 1, Global.System.MidpointRounding.AwayFromZero)
            If NewVal > MaxDepth + 0.0001D Then Exit For
            Count += 1
            ' Status codes are 1 for green, 2 for amber and 3 for red. With green 4 and amber 2,
            ' the depth 5.0 gives 1, 3.0 gives 2 and 1.6 gives 3. A negative depth is always red,
            ' since the checks allow a negative min.
            If NewVal < 0 Then
                NewStatus = "3"
            ElseIf NewVal >= GreenLimit Then
                NewStatus = "1"
            ElseIf NewVal >= AmberLimit Then
                NewStatus = "2"
            Else
                NewStatus = "3"
            End If
            ' The depth is stored as entered, to one decimal, as the rules table shows it.
            dms.data("TyreSettings", 5, Count, 0) = NewVal.ToString("0.0")
            dms.data("TyreSettings", 6, Count, 0) = NewStatus
        Next

        PopulateDepthRules()
    End Sub

    Private Sub tblBrands_RowClick(RowNo As Integer) Handles tblBrands.RowClick
        ' The clicked row number is used later, directly, as the value position passed to
        ' RemoveVhcMvAt.
        _rowBrand = RowNo
    End Sub

    Private Sub tblSizes_RowClick(RowNo As Integer) Handles tblSizes.RowClick
        _rowSize = RowNo
    End Sub
    Private Sub tblSpeed_RowClick(RowNo As Integer) Handles tblSpeed.RowClick
        _rowSpeed = RowNo
    End Sub

    Private Sub tblLoad_RowClick(RowNo As Integer) Handles tblLoad.RowClick
        _rowLoad = RowNo
    End Sub

    Private Sub populateBrands()
        Dim pos As Integer
        Dim value As String
        tblBrands.ClearTable()
        tblBrands.Cols = 1
        tblBrands.ColHeaderDesc(1) = "Brand"
        tblBrands.ColWidth(1) = 30
        tblBrands.resizeTable()

        ' Blank entries, such as the one removal leaves at the end, are not shown.
        For pos = 1 To dms.Dcount("TyreSettings", 1, 0)
            value = dms.data("TyreSettings", 1, pos, 0)
            If value <> "" Then
                tblBrands.AddRow(New String() {value}, False, False)
            End If
        Next
    End Sub

    Private Sub populateSizes()
        Dim pos As Integer
        Dim value As String
        tblSizes.ClearTable()
        tblSizes.Cols = 1
        tblSizes.ColHeaderDesc(1) = "Size"
        tblSizes.ColWidth(1) = 30
        tblSizes.resizeTable()

        For pos = 1 To dms.Dcount("TyreSettings", 2, 0)
            value = dms.data("TyreSettings", 2, pos, 0)
            If value <> "" Then
                tblSizes.AddRow(New String() {value}, False, False)
            End If
        Next
    End Sub

    Private Sub populateSpeeds()
        Dim pos As Integer
        Dim value As String
        tblSpeed.ClearTable()
        tblSpeed.Cols = 1
        tblSpeed.ColHeaderDesc(1) = "Speed"
        tblSpeed.ColWidth(1) = 30
        tblSpeed.resizeTable()

        For pos = 1 To dms.Dcount("TyreSettings", 3, 0)
            value = dms.data("TyreSettings", 3, pos, 0)
            If value <> "" Then
                tblSpeed.AddRow(New String() {value}, False, False)
            End If
        Next
    End Sub

    Private Sub populateLoads()
        Dim pos As Integer
        Dim value As String
        tblLoad.ClearTable()
        tblLoad.Cols = 1
        tblLoad.ColHeaderDesc(1) = "Load"
        tblLoad.ColWidth(1) = 30
        tblLoad.resizeTable()

        For pos = 1 To dms.Dcount("TyreSettings", 4, 0)
            value = dms.data("TyreSettings", 4, pos, 0)
            If value <> "" Then
                tblLoad.AddRow(New String() {value}, False, False)
            End If
        Next
    End Sub

    Private Sub btnAddBrand_Click(sender As Object, e As EventArgs) Handles btnAddBrand.Click
        ' Blank or whitespace-only selections are ignored. The value is placed after the last
        ' non-blank entry, with no check for duplicates.
        Dim brand = ddlBrands.SelectedText.Trim()
        If brand <> "" Then
            Dim pos = NextVhcMvPos(1)
            dms.data("TyreSettings", 1, pos, 0) = brand
            populateBrands()
        End If

    End Sub

    Private Sub btnAddSize_Click(sender As Object, e As EventArgs) Handles btnAddSize.Click
        ' Sizes follow the same pattern as brands: trimmed, blanks ignored, appended after the
        ' last non-blank value, and no check for duplicates.
        Dim Size = ddlSizes.SelectedText.Trim()
        If Size <> "" Then
            Dim pos = NextVhcMvPos(2)
            dms.data("TyreSettings", 2, pos, 0) = Size
            populateSizes()
        End If
    End Sub

    Private Sub btnAddSpeed_Click(sender As Object, e As EventArgs) Handles btnAddSpeed.Click
        ' Same add pattern as brands, on attribute 3.
        Dim Speed = ddlSpeed.SelectedText.Trim()
        If Speed <> "" Then
            Dim pos = NextVhcMvPos(3)
            dms.data("TyreSettings", 3, pos, 0) = Speed
            populateSpeeds()
        End If

    End Sub

    Private Sub btnAddLoad_Click(sender As Object, e As EventArgs) Handles btnAddLoad.Click
        ' Same add pattern as brands, on attribute 4.
        Dim Load = ddlLoad.SelectedText.Trim()
        If Load <> "" Then
            Dim pos = NextVhcMvPos(4)
            dms.data("TyreSettings", 4, pos, 0) = Load
            populateLoads()
        End If

    End Sub

    ''' <summary>
    ''' The position after the last non-blank value of a list attribute, so that a value added
    ''' after a removal takes the blank that RemoveVhcMvAt leaves at the end.
    ''' </summary>
    Private Function NextVhcMvPos(attr As Integer) As Integer
        ' The search starts at the last position and walks back over blanks. Example: values A, B,
        ' "" give Dcount 3, then stop at 2 and return 3. An empty attribute returns 1.
        Dim pos = dms.Dcount("TyreSettings", attr, 0)
        Do While pos > 0 AndAlso dms.data("TyreSettings", attr, pos, 0) = ""
            pos -= 1
        Loop
        Return pos + 1
    End Function

    ''' <summary>
    ''' Closes the gap at pos by shifting each later value down one place and blanking the last. The
    ''' count of values stays the same, for example A, B, C with pos 2 become A, C, "". A pos of 0
    ''' or less, or past the end, does nothing.
    ''' </summary>
    Private Sub RemoveVhcMvAt(attr As Integer, pos As Integer)
        Dim mv As Integer
        Dim endPos As Integer
        If pos <= 0 Then Exit Sub
        endPos = dms.Dcount("TyreSettings", attr, 0)
        If pos > endPos Then Exit Sub
        For mv = pos To endPos - 1 Step +1
            dms.data("TyreSettings", attr, mv, 0) = dms.data("TyreSettings", attr, mv + 1, 0)
        Next
        dms.data("TyreSettings", attr, endPos, 0) = ""
    End Sub


    Private Sub btnRemoveBrand_Click(sender As Object, e As EventArgs) Handles btnRemoveBrand.Click
        ' Only acts after a row has been clicked. The field is reset afterwards, so a second click
        ' without a new selection does nothing.
        If _rowBrand <= 0 Then Exit Sub
        RemoveVhcMvAt(1, _rowBrand)
        _rowBrand = -1
        populateBrands()
    End Sub

    Private Sub btnRemoveSize_Click(sender As Object, e As EventArgs) Handles btnRemoveSize.Click
        ' Same remove pattern as brands, on attribute 2.
        If _rowSize <= 0 Then Exit Sub
        RemoveVhcMvAt(2, _rowSize)
        _rowSize = -1
        populateSizes()
    End Sub

    Private Sub btnRemoveSpeed_Click(sender As Object, e As EventArgs) Handles btnRemoveSpeed.Click
        ' Same remove pattern as brands, on attribute 3.
        If _rowSpeed <= 0 Then Exit Sub
        RemoveVhcMvAt(3, _rowSpeed)
        _rowSpeed = -1
        populateSpeeds()
    End Sub

    Private Sub btnRemoveLoad_Click(sender As Object, e As EventArgs) Handles btnRemoveLoad.Click
        ' Same remove pattern as brands, on attribute 4.
        If _rowLoad <= 0 Then Exit Sub
        RemoveVhcMvAt(4, _rowLoad)
        _rowLoad = -1
        populateLoads()
    End Sub

End Class
