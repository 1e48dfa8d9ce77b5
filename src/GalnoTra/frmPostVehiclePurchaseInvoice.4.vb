' Loads invoice header values into the "Data" record and lets the user search branch stock and
' pick a vehicle. It also keeps the "ToAllocate" amount current as cost fields change. A search
' fills DmsReport1, and picking a row, or a single result, goes through DisplayRowNew, which may
' switch branch and then sets StockNo. Many edit and report events funnel into UpdateAllocated.
' ClearForNoSelection reverses what LoadInvoice and selection set up.
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors


Partial Public Class frmPostVehiclePurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Fills default expected costs when no vehicle row carries one but the Line "5" row has a
    ''' positive amount to post. Errors are logged, not rethrown.
    ''' </summary>
    Private Sub checkVehicleCostByMake()
        Try

            Dim CopartTotal As Double = 0.0
            Dim ExpectedTotal As Double = 0.0

            Dim r0 As System.Data.DataRow
            ' CopartTotal keeps the "To Post" of the last Line "5" row, while ExpectedTotal sums
            ' every row.
            For Each r0 In dsVehicle.Tables("Vehicle").Rows
                ExpectedTotal += r0.Item("Expected Cost")
                If r0.Item("Line") = "5" Then CopartTotal = r0.Item("To Post")
            Next

            If ExpectedTotal = 0 And CopartTotal > 0 Then
                ' DpcKeyOk lets only the first Line "2" row receive a default.
                Dim DpcKeyOk As Boolean = False
                For Each r0 In dsVehicle.Tables("Vehicle").Rows

                    If r0.Item("Line") = "1" Then
                        ' Stored values are divided by 100 and shown to two decimals, so 12345
                        ' becomes "123.45". Lines "1", "2" and "4" read sub-values 1, 2 and 3 of
                        ' field 30.
                        Dim vh As Double = dms.Data("Data", 30, 1)
                        r0.Item("Expected Cost") = Format(vh / 100, "0.00")
                    End If
                    If r0.Item("Line") = "2" And Not DpcKeyOk Then
                        Dim vd As Double = dms.Data("Data", 30, 2)
                        r0.Item("Expected Cost") = Format(vd / 100, "0.00")
                        DpcKeyOk = True
                    End If
                    If r0.Item("Line") = "4" Then
                        Dim vh As Double = dms.Data("Data", 30, 3)
                        r0.Item("Expected Cost") = Format(vh / 100, "0.00")
                    End If
                    If r0.Item("Line") = "5" Then
                        r0.Item("To Post") = Format(0, "0.00")
                    End If
                Next
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmPostPurchaseInvoice.checkVehicleCostByMake - Error: " & ex.Message, Nothing)
        End Try
    End Sub




    Private Sub tileVehicle_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)

    End Sub

    Private Sub XtraTabPage8_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    ''' <summary>
    ''' Writes the six values into "Data" fields 2, 3, 5, 6, 7 and 31, then shows NavigationPage1.
    ''' </summary>
    Public Sub LoadInvoice(Inv As VlInvoice)
        dms.Data("Data", 2, 0) = Inv.Supplier
        dms.Data("Data", 3, 0) = Inv.InvoiceNo
        dms.Data("Data", 5, 0) = Inv.InvoiceDate
        dms.Data("Data", 6, 0) = Inv.InvoiceTotal
        dms.Data("Data", 7, 0) = Inv.InvoiceTax
        dms.Data("Data", 31, 0) = Inv.FilingRef
        navSelectVehicle.SelectedPage = NavigationPage1
    End Sub
    ''' <summary>
    ''' Blanks the fields LoadInvoice writes, zeroes "ToAllocate", clears the stock number and
    ''' report binding, and rebuilds tblOptions as one "Dealer Option" column.
    ''' </summary>
    Public Sub ClearForNoSelection()
        Try
            ' NoEvents stays True through the field and page changes and is cleared just before
            ' RefreshControls redraws from the record.
            dms.NoEvents = True
            dms.Data("Data", 2, 0, 0) = ""
            dms.Data("Data", 3, 0, 0) = ""
            dms.Data("Data", 5, 0, 0) = ""
            dms.Data("Data", 6, 0, 0) = ""
            dms.Data("Data", 7, 0, 0) = ""
            dms.Data("Data", 31, 0, 0) = ""


            dms.resetrecord("ToAllocate")
            dms.Data("ToAllocate", 1, 0) = 0
            _StockNo = ""
            rptVehicle.DataSource = Nothing
            rptVehicle.DataMember = Nothing
            Dim t As DmsTable
            t = tblOptions
            t.ClearTable()
            t.Cols = 1
            t.ColHeaderDesc(1) = "Dealer Option"
            ' The column spans the table less 5, e.g. 395 for a 400-wide table.
            t.ColWidth(1) = tblOptions.Width - 5
            navSelectVehicle.SelectedPage = NavigationPage2
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            dms.NoEvents = False
            dms.RefreshControls()
            Me.Invalidate(True) : Me.Update() : Me.Refresh()
        Catch ex As Exception
            WriteDiagnostics("frmPostVehiclePurchaseInvoice.ClearForNoSelection - " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(rowNo As Integer) Handles DmsReport1.RowSelected
        DisplayRowNew(rowNo)
    End Sub
    ''' <summary>
    ''' Column 0 holds a stock number, optionally suffixed "." and a branch. If the suffix differs
    ''' from dmsuser.BranchNo, the user is asked whether to change branch.
    ''' </summary>
    Private Sub DisplayRowNew(rowNo As Integer)
        dms.CreateRecordOnly("SearchData")
        ' Only the text after the first "." is compared: "1234.5" with branch 3 prompts, but
        ' "1234" never does.
        If DmsReport1.Item(rowNo, 0).ToString.IndexOf(".") > -1 _
         AndAlso CDbl(DmsReport1.Item(rowNo, 0).ToString.Split(".")(1)) <> dmsuser.BranchNo Then
            WriteDiagnostics("QualaVel.frmVehicleSearch.DisplayRow() - vehicle in other branch", Nothing)
            Select Case clsDmsData.DmsMsgbox("Vehicle is in branch " & DmsReport1.Item(rowNo, 0).ToString.Split(".")(1) & vbCrLf & "Would you like to change branch ?", vbYesNo, "Vehicle in another branch")
                Case vbYes
                    dmsuser.ChangeBranch()
                    PopulateStatusBar()
                    ' After the branch change, the same row is processed again against the new
                    ' branch.
                    DisplayRowNew(rowNo)
                    Exit Sub
                Case vbNo
                    Exit Sub
            End Select
        End If
        ' A number without a suffix gets the current branch, so "1234" with branch 3 becomes
        ' "1234.3".
        If DmsReport1.Item(rowNo, 0).ToString.IndexOf(".") <> -1 Then
            StockNo = DmsReport1.Item(rowNo, 0)
        Else
            StockNo = DmsReport1.Item(rowNo, 0) & "." & dmsuser.BranchNo
        End If

    End Sub

    Private Sub BtnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            dms.CreateRecordOnly("SearchData")
            dms.NoEvents = True
            dms.RefreshControls()
            dms.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleSearch.btnReset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAllocate_Click(sender As Object, e As EventArgs) Handles btnAllocate.Click

        ' The page change raises SelectedPageChanged, whose handler refreshes the "ToAllocate"
        ' amount.
        navSelectVehicle.SelectedPage = NavigationPage3

    End Sub

    Private Sub navSelectVehicle_SelectedPageChanged(sender As Object, e As SelectedPageChangedEventArgs) Handles navSelectVehicle.SelectedPageChanged
        dms.CreateRecordOnly("ToAllocate")
        dms.Data("ToAllocate", 1, 0) = amountToAllocate

    End Sub

    Public Delegate Sub InvoicePostedEventHandler()


    Private Sub txtOptToPost_DmsUpdated() Handles txtOptToPost.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub rptVehicle_Load(sender As Object, e As EventArgs) Handles rptVehicle.Load

    End Sub

    Private Sub rptVehicle_TextChanged(sender As Object, e As EventArgs) Handles rptVehicle.TextChanged
        UpdateAllocated()
    End Sub
    ''' <summary>
    ''' Shared target of the events around it; it recreates "ToAllocate" each time so that field 1
    ''' shows the current amountToAllocate.
    ''' </summary>
    Private Sub UpdateAllocated()
        dms.CreateRecordOnly("ToAllocate")
        dms.Data("ToAllocate", 1, 0) = amountToAllocate
    End Sub

    Private Sub DmsTextBox10_DmsUpdated() Handles DmsTextBox10.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub DmsTextBox15_DmsUpdated() Handles DmsTextBox15.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub DmsTextBox18_DmsUpdated() Handles DmsTextBox18.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub DmsTextBox19_DmsUpdated() Handles DmsTextBox19.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub DmsTextBox21_DmsUpdated() Handles DmsTextBox21.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub DmsTextBox23_DmsUpdated() Handles DmsTextBox23.DmsUpdated
        UpdateAllocated()
    End Sub
    Private Sub DmsTextBox25_DmsUpdated() Handles DmsTextBox25.DmsUpdated
        UpdateAllocated()
    End Sub

    Private Sub rptVehicle_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles rptVehicle.Validating
        UpdateAllocated()
    End Sub

    Private Async Sub BtnSearchStock_Click(sender As Object, e As EventArgs) Handles btnSearchStock.Click
        Try
            dms.Data("SearchData", 2) = dmsuser.BranchNo
            dms.Data("SearchData", 6) = 2 'stock status to exclude
            dms.Data("SearchData", 25) = String.Empty

            ' The button stays disabled during the awaited call so that a second search cannot
            ' start; both paths re-enable it.
            btnSearchStock.Enabled = False
            Dim vehicleAvailable = Await DmsReport1.PopulateCallAsync("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", dms.record("SearchData"), False)
            btnSearchStock.Enabled = True

            DmsReport1.AnchorColumn(0, True) : DmsReport1.SortAscending(0)
            ' With exactly one result, row 0 is displayed after 100 ms, as if the user had picked
            ' it.
            If DmsReport1.Splits(0).Rows.Count = 1 Then
                Await Task.Delay(100)
                DisplayRowNew(0)
            End If
        Catch ex As Exception
            btnSearchStock.Enabled = True
            WriteDiagnostics("frmVehicleSearch.BtnSearchStock_Click - ErrorL " & ex.Message, Nothing)
        End Try
    End Sub
End Class
