' Builds and shows a workshop proforma, checks customer and parts data on the job card, and runs
' the vehicle health check (VHC) tab and its related actions. Most methods read and write numbered
' positions in shared dms records ("Jobcard", "vhc", "proforma", "Result"), and several send a
' record to a named server program with CallProg and read the reply back from the same or another
' record. PopulateVhcTable fills _vhcIndex, which maps grid rows to vhc item positions;
' RptVhc_RowClicked reads it to set _selectedVhcItem. The add-labour and add-parts buttons act on
' _selectedVhcItem, so a row click must come before them. Each VHC change is written into the
' "vhc" record, the grid is rebuilt, and the record is saved.
Imports DmsObjects.Functions
Imports System.Math
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.GridControl
Imports DevExpress.XtraGrid.Columns
Imports DmsObjects
Imports System.Runtime.InteropServices

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

#Region "CO ZA STARI CODE"
    ''' <summary>
    ''' Checks the job card only when either the value at 73,3,1 or the value at 45 is empty. It
    ''' loads the customer by the id at 1,1 and copies the email and name into those positions. The
    ''' email is checked first, so a customer with no email returns False before the name is copied.
    ''' Returns True straight away when both positions already hold text.
    ''' </summary>
    Private Function CustomerHasAllInfoNeeded() As Boolean
        If dms.data("Jobcard", 73, 3, 1) = String.Empty Or
            dms.data("Jobcard", 45, 0, 0) = String.Empty Then
            Using _Customer As New JalriTo.Customer
                _Customer.CustomerId = dms.data("Jobcard", 1, 1, 0)

                If _Customer.emailAddress = String.Empty Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("Customer does Not have an email!", "Hold on!", MessageBoxButtons.OK)
                    Return False
                Else
                    dms.data("Jobcard", 73, 3, 1) = _Customer.emailAddress
                End If
                If _Customer.CustomerName = String.Empty Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("Customer name Is empty!", "Hold on!", MessageBoxButtons.OK)
                    Return False
                Else
                    dms.data("Jobcard", 45, 0, 0) = _Customer.CustomerName
                End If
            End Using
        End If
        Return True
    End Function
#End Region

    ''' <summary>
    ''' The order matters: allocation is checked, then UpdateJob and Populate run, so the Jobcard
    ''' record matches the screen before it is copied whole into "proforma".
    ''' </summary>
    Private Sub CreateWorkshopProforma()
        If Not AreAllPartsAllocated() Then Exit Sub
        UpdateJob()
        Populate()
        dms.CreateRecordOnly("Result")
        dms.CreateRecordOnly("proforma")
        dms.record("proforma") = dms.record("Jobcard")
        ' Leaves without a message when the proforma value at 51,2 is 10 or more.
        If dms.data("proforma", 51, 2, 0) >= 10 Then Exit Sub

        dms.data("proforma", 112, 0, 0) = 2 ' Only workshop parts here
        ' Each costing code in position 101 may overwrite position 103, so the last matching code
        ' wins. For example, codes "6","1" with 115 = "2" leave 103 holding the value at 99,2.
        ' Code "1" with any 115 value other than "1" or "2" leaves 103 unchanged.
        For i = 1 To dms.Dcount("proforma", 101, 0) ' Code for workshop costing
            Select Case dms.data("proforma", 101, i, 0)
                Case "1"
                    If dms.data("proforma", 115, 0, 0) = "1" Then dms.data("proforma", 103, 0, 0) = dms.data("proforma", 99, 1, 0)
                    If dms.data("proforma", 115, 0, 0) = "2" Then dms.data("proforma", 103, 0, 0) = dms.data("proforma", 99, 2, 0)
                    Continue For
                Case "6"
                    dms.data("proforma", 103, 0, 0) = dms.data("proforma", 99, 3, 0)
            End Select
        Next
        dms.data("proforma", 91, 0, 0) = dms.data("extra", 3, 0, 0) ' Customer Reference required
        dms.data("proforma", 121, 0, 0) = dms.data("extra", 1, 0, 0) ' Discount
        dms.data("proforma", 122, 0, 0) = dms.data("extra", 2, 0, 0) ' Extra Charge
        dms.data("proforma", 203, 0, 0) = DorleVo.clsDmsData.Date ' Todays Date
        dms.data("proforma", 204, 0, 0) = dms.data("extra", 4, 0, 0) 'Proforma Description
        dms.data("proforma", 205, 0, 0) = dms.data("extra", 5, 0, 0)  'Proforma Remark
        ' The reply replaces the "Result" record. A first value of "1" means success; any other
        ' value shows the text at position 2 and stops before the viewer opens.
        dms.record("Result") = dms.CallProg("WIN.WORKS.COSTING", dms.record("proforma"))
        If dms.data("Result", 1, 0, 0) <> "1" Then
            DorleVo.clsDmsData.DmsMsgbox($"Unable To proforma: {dms.data("Result", 2, 0, 0)}")
            Exit Sub
        End If
        ' The viewer gets both the proforma sent and the costing reply.
        Using _form As New frmViewProforma(dms.record("proforma"), dms.record("Result"))
            _form.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Looks at every multivalue counted in Jobcard position 56 and fails on the first line whose
    ''' value at 110 is numerically zero. A job with no lines passes.
    ''' </summary>
    Private Function AreAllPartsAllocated() As Boolean
        For i As Integer = 1 To dms.Dcount("Jobcard", 56, 0)
            If dms.datanumeric("Jobcard", 110, i, 0) = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Unallocated parts on job, allocate before producing a proforma!", "Hold on!", MessageBoxButtons.OK)
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Printing is handed to JobCard with only the job number.
    ''' </summary>
    Private Sub PrintVehicleHealthCheck()
        JobCard.PrintVehicleHealthCheck(_jobNo)
    End Sub
    ''' <summary>
    ''' The vhc record is read only when its key at position 2 is empty, so an already loaded record
    ''' is reused.
    ''' </summary>
    Private Sub ShowNavVehicleHealthCheck()
        dms.CreateRecordOnly("vhcPrint")
        If dms.data("vhc", 2, 0, 0) = "" Then ReadVhcRecord()
        dms.data("vhcPrint", 1, 0, 0) = _jobNo
        dms.data("vhcPrint", 2, 0, 0) = dms.data("vhc", 2, 0, 0)
        ' The reply overwrites "vhcPrint", and its position 1 is then read as the address to open.
        ' Nothing happens when the reply leaves it empty.
        dms.record("vhcPrint") = dms.CallProg("WIN.VHC.PRINT.VIEW", dms.record("vhcPrint"))
        Dim _url = dms.data("vhcPrint", 1, 0, 0)
        If Not String.IsNullOrEmpty(_url) Then
            dms.DisplayWebBrowser(_url) 'call browser
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the VHC grid only while the VHC tab is showing. It makes a DataSet with a master
    ''' table of vhc items and two child tables of parts and labours, joined on Request Number, then
    ''' rebuilds the grid's detail levels.
    ''' </summary>
    Private Sub PopulateVhcTable()
        If TabControl1.SelectedTabPage IsNot TbpVhc Then Exit Sub
        _vhcIndex.Clear()
        Dim Datasource As New DataTable
        Dim vhcsummary As DataRow
        Dim vhcPartsList As DataRow
        Dim vhcLaboursList As DataRow
        Dim Ds As New DataSet
        Datasource = Ds.Tables.Add("vhc")
        With Datasource
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Comment", GetType(String))
            .Columns.Add("Additional Comments", GetType(String))
            .Columns.Add("Authorized", GetType(Boolean))
            .Columns.Add("Action", GetType(String))
            .Columns.Add("Status", GetType(String))
            .Columns.Add("Line Total", GetType(Decimal))
            .Columns.Add("GridType", GetType(String))
            .BeginLoadData()
        End With

        Dim dtPartsList As New DataTable
        dtPartsList = Ds.Tables.Add("parts")
        With dtPartsList
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Price", GetType(String))
            .Columns.Add("Quantity", GetType(String))
            .Columns.Add("Part Number", GetType(String))
            .Columns.Add("Free Type", GetType(Boolean))
            .Columns.Add("Carpata", GetType(Boolean))
            .BeginLoadData()
        End With
        Dim dtLaboursList As New DataTable
        dtLaboursList = Ds.Tables.Add("labours")
        With dtLaboursList
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Time", GetType(String))
            .Columns.Add("Price Excl Tax", GetType(String))
            .Columns.Add("Tax Rate", GetType(String))
            .Columns.Add("Price Inc Tax", GetType(String))
            .BeginLoadData()
        End With

        ' From here _vhcIndex is refilled in step with the grid rows added below.
        _vhcIndex.Clear()

        Dim gridRowIndex As Integer = 0
        Dim TotalLineValue As Decimal = 0
        For i As Integer = 1 To dms.Dcount("vhc", 5, 0)
            ' Items whose status at position 9 is "0" get no grid row and no index entry.
            If dms.data("vhc", 9, i, 0) = "0" Then
                Continue For
            End If
            Dim lineValue As Decimal = 0
            gridRowIndex += 1
            ' Grid rows are counted from 1 and skip hidden items. For example, with items 1 to 3
            ' where item 2 has status "0", row 1 maps to item 1 and row 2 maps to item 3.
            _vhcIndex(gridRowIndex) = i
            vhcsummary = Datasource.NewRow
            ' Request Number is the vhc position i, not the grid row, so it is unique in the
            ' master table and can serve as the relation's parent key.
            vhcsummary("Request Number") = i
            vhcsummary("Description") = dms.data("vhc", 5, i, 0)
            Dim itemComment As String = ""
            ' Subvalues are joined one per line, and TrimEnd drops the final newline.
            For j As Integer = 1 To dms.Dcount("vhc", 6, i)
                itemComment = itemComment & dms.data("vhc", 6, i, j) & Environment.NewLine
            Next
            vhcsummary("Comment") = itemComment.TrimEnd
            Dim description As String = ""
            For h As Integer = 1 To dms.Dcount("vhc", 52, i)
                description = description & dms.data("vhc", 52, i, h) & Environment.NewLine
            Next
            vhcsummary("Additional Comments") = description.TrimEnd
            vhcsummary("Authorized") = dms.data("vhc", 7, i, 0) = "True"
            ' An empty action is written back into the record as "1", so showing the grid changes
            ' the record.
            If dms.data("vhc", 8, i, 0).IsNullOrEmpty Then dms.data("vhc", 8, i, 0) = "1"
            Select Case dms.data("vhc", 8, i, 0)
                Case "3"
                    vhcsummary("Action") = "Pending Klarna"
                Case "4"
                    vhcsummary("Action") = "Klarna Authorised"
                Case Else
                    ' A numeric text that is not defined in VhcAction comes back as its number.
                    vhcsummary("Action") = [Enum].Parse(GetType(VhcAction), dms.data("vhc", 8, i, 0)).ToString()
            End Select

            vhcsummary("Status") = dms.data("vhc", 9, i, 0)
            vhcsummary("GridType") = "Main"
            For j As Integer = 1 To dms.Dcount("vhc", 14, i)
                vhcPartsList = dtPartsList.NewRow
                vhcPartsList("Request Number") = i
                vhcPartsList("Description") = dms.data("vhc", 15, i, j)
                ' The grid shows formatted prices from datamr2, but the totals below use the raw
                ' stored values.
                vhcPartsList("Price") = dms.datamr2("vhc", 17, i, j)
                vhcPartsList("Quantity") = dms.data("vhc", 19, i, j)
                vhcPartsList("Part Number") = dms.data("vhc", 14, i, j)
                vhcPartsList("Free Type") = dms.data("vhc", 59, i, j) = "1"
                vhcPartsList("Carpata") = dms.data("vhc", 71, i, j) = "1"

                dtPartsList.Rows.Add(vhcPartsList)
                ' Stored amounts are in hundredths. Val turns non-numeric text into 0. The part
                ' cost is price times quantity; a labour line adds its price including tax.
                lineValue += CDec(Val(dms.data("vhc", 17, i, j))) * CDec(Val(dms.data("vhc", 19, i, j)))
            Next
            For j As Integer = 1 To dms.Dcount("vhc", 32, i)
                vhcLaboursList = dtLaboursList.NewRow
                vhcLaboursList("Request Number") = i
                vhcLaboursList("Description") = dms.data("vhc", 38, i, j)
                vhcLaboursList("Time") = dms.data("vhc", 33, i, j)
                vhcLaboursList("Price Excl Tax") = dms.datamr2("vhc", 30, i, j)
                vhcLaboursList("Tax Rate") = dms.data("vhc", 35, i, j)
                vhcLaboursList("Price Inc Tax") = dms.datamr2("vhc", 29, i, j)
                dtLaboursList.Rows.Add(vhcLaboursList)
                lineValue += CDec(Val(dms.data("vhc", 29, i, j)))
            Next
            ' For example, a part at 1250 with quantity 2 plus labour at 3000 gives 5500, shown as
            ' 55.00.
            vhcsummary("Line Total") = lineValue / 100
            TotalLineValue += lineValue / 100
            Datasource.Rows.Add(vhcsummary)
        Next
        ' The total covers only the items shown in the grid.
        TxtTotal.Text = TotalLineValue.ToString("0.00")
        SetKlarnaCheckboxFromRecord()

        ' The relations are added only after every table is filled. Each child row uses an i that
        ' also has a master row, so the parent key constraint holds.
        dtPartsList.AcceptChanges()
        dtPartsList.EndLoadData()
        dtLaboursList.AcceptChanges()
        dtLaboursList.EndLoadData()
        Datasource.AcceptChanges()
        Datasource.EndLoadData()

        Dim fkColumnRepair As DataColumn = Ds.Tables("vhc").Columns("Request Number")
        Dim fkColumnLabours As DataColumn = Ds.Tables("labours").Columns("Request Number")
        Dim fkColumnParts As DataColumn = Ds.Tables("parts").Columns("Request Number")

        ' These relation names must match the level node names added below, or the child rows do
        ' not appear under their master row.
        Ds.Relations.Add("PartsOnRequest", fkColumnRepair, fkColumnParts)
        Ds.Relations.Add("LaboursOnRequest", fkColumnRepair, fkColumnLabours)

        RptVhc.DataSource = Ds.Tables("vhc").DefaultView
        ' Each rebuild removes and disposes the old detail views before clearing the level tree,
        ' so views do not pile up in ViewCollection.
        For Each oldNode As DevExpress.XtraGrid.GridLevelNode In RptVhc.GridControl1.LevelTree.Nodes
            If oldNode.LevelTemplate IsNot Nothing Then
                RptVhc.GridControl1.ViewCollection.Remove(oldNode.LevelTemplate)
                oldNode.LevelTemplate.Dispose()
            End If
        Next
        RptVhc.GridControl1.LevelTree.Nodes.Clear()
        ' Parts show as cards under each item, and labours show as a nested grid.
        Dim childViewParts As New CardView(RptVhc.GridControl1)

        Dim partsLevel = RptVhc.GridControl1.LevelTree.Nodes.Add("PartsOnRequest", childViewParts)

        ' A VisibleIndex of -1 hides the key and type columns while keeping them in the data.
        RptVhc.GridView1.Columns("Request Number").VisibleIndex = -1
        RptVhc.GridView1.Columns("GridType").VisibleIndex = -1
        RptVhc.GridView1.Columns("Comment").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit With {
            .WordWrap = True,
            .ScrollBars = ScrollBars.None
        }
        RptVhc.GridView1.Columns("Additional Comments").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit With {
            .WordWrap = True,
            .ScrollBars = ScrollBars.None
        }
        ' With RowAutoHeight on, the word-wrapped memo comments can grow rows beyond the base
        ' height.
        RptVhc.GridView1.RowHeight = 50
        RptVhc.GridView1.OptionsView.RowAutoHeight = True

        childViewParts.PopulateColumns(Ds.Tables("parts"))
        childViewParts.Columns("Request Number").VisibleIndex = -1
        ' The two flag columns show as check boxes that cannot be changed here.
        childViewParts.Columns("Free Type").OptionsColumn.AllowEdit = False
        childViewParts.Columns("Carpata").OptionsColumn.AllowEdit = False

        Dim childViewLabours As New GridView(RptVhc.GridControl1)
        Dim laboursLevel = RptVhc.GridControl1.LevelTree.Nodes.Add("LaboursOnRequest", childViewLabours)
        childViewLabours.PopulateColumns(Ds.Tables("labours"))
        ' The delete button column is added after PopulateColumns, so it is an extra unbound
        ' column beside the data columns.
        childViewLabours.Columns("Request Number").VisibleIndex = -1

        '-- Add button to delete labour function --'
        childViewLabours.Columns.Add(AddVhcDeleteLabourButton)

        RptVhc.GridView1.Columns("Line Total").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RptVhc.GridView1.Columns("Line Total").DisplayFormat.FormatString = "0.00"

        ApplyVhcReportFormatting()  'Apply colour formatting to report
    End Sub

    ''' <summary>
    ''' Returns a column whose only editor is a button wired to DeleteVhcLabour. On error it logs
    ''' and returns an empty column, so the caller can still add it.
    ''' </summary>
    Private Function AddVhcDeleteLabourButton() As DevExpress.XtraGrid.Columns.GridColumn
        Try
            '-- Function adds a delete button to the child Labours gridview to delete labour items from the VHC --'

            Dim _btnColumn As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
            ' Turning off the text editor leaves only the button clickable in the cell.
            _btnColumn.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            _btnColumn.Buttons(0).Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph
            _btnColumn.Buttons(0).Caption = "Delete"
            _btnColumn.Buttons(0).Appearance.BackColor = Color.LightSalmon
            AddHandler _btnColumn.ButtonClick, AddressOf DeleteVhcLabour

            Dim FakeColumn As New DevExpress.XtraGrid.Columns.GridColumn
            FakeColumn.Visible = True
            FakeColumn.ColumnEdit = _btnColumn
            Return FakeColumn

        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.AddVhcDeleteLabourButton - Error: {ex.Message}")
            Return New DevExpress.XtraGrid.Columns.GridColumn
        End Try
    End Function

    ''' <summary>
    ''' A failure here is only logged, so the grid stays loaded without the colours.
    ''' </summary>
    Private Sub ApplyVhcReportFormatting()
        '-- Procedure Applies formatting to VHC report --'
        Try
            '-- No highlight and black focus --'
            RptVhc.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False
            '-- Green for Item 1 --'
            RptVhc.SetConditionalFormatting("Status", "[Status] == '0'", Color.Green, Color.Green)
            '-- Orange for Item 2 --'
            RptVhc.SetConditionalFormatting("Status", "[Status] == '1'", Color.Orange, Color.Orange)
            '-- Red for Item 3 --'
            RptVhc.SetConditionalFormatting("Status", "[Status] == '2'", Color.Red, Color.Red)

            '-- AutoWidth each columns in Repgrid to Data --'
            RptVhc.AutoWidthColumn()
        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.vb_ApplyVhcReportFormatting() - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' rowno is zero based, so 1 is added to look up _vhcIndex. Negative values are ignored. For
    ''' example, row 0 selects the item mapped to grid row 1.
    ''' </summary>
    Private Sub RptVhc_RowClicked(rowno As Integer) Handles RptVhc.RowClicked
        If rowno < 0 Then Exit Sub
        _selectedVhcItem = _vhcIndex(rowno + 1)
        BtnVhcAddLabour.Enabled = True
        btnVhcAddParts.Enabled = True
    End Sub
    ''' <summary>
    ''' On OK the labour is added, the grid is rebuilt and the record is saved, in that order. The
    ''' button is then disabled whatever the result, so another row click is needed before the next
    ''' add.
    ''' </summary>
    Private Sub BtnVhcAddLabour_Click(sender As Object, e As EventArgs) Handles BtnVhcAddLabour.Click
        Using addLabourForm As New FrmVhcAddLabour(_jobNo)
            addLabourForm.ShowDialog()
            If addLabourForm.DialogResult = DialogResult.OK Then
                _vhcEdited = True
                AddNewVhcLabour(addLabourForm.Time, addLabourForm.Rate, addLabourForm.LabourCode, addLabourForm.Discount, addLabourForm.Net, addLabourForm.VatPercentage, addLabourForm.Total, addLabourForm.Description)
                PopulateVhcTable()
                SaveVhcRecord()
            End If
        End Using
        BtnVhcAddLabour.Enabled = False
    End Sub
    ''' <summary>
    ''' Appends a labour subvalue after the last one counted in position 32 for the selected item.
    ''' Money values are stored as hundredths; for example, a rate of "12.5" is stored as "1250".
    ''' CDbl throws on non-numeric rate, total or net text.
    ''' </summary>
    Private Sub AddNewVhcLabour(time As String, rate As String, labourCode As String, discount As String, net As String, vatPercentage As String, total As String, description As String)
        Dim line As Integer = dms.Dcount("vhc", 32, _selectedVhcItem) + 1
        dms.data("vhc", 28, _selectedVhcItem, line) = CStr(CDbl(rate) * 100)
        dms.data("vhc", 29, _selectedVhcItem, line) = CStr(CDbl(total) * 100)
        dms.data("vhc", 30, _selectedVhcItem, line) = CStr(CDbl(net) * 100)
        dms.data("vhc", 31, _selectedVhcItem, line) = discount
        ' Setting position 32 makes the new line part of the count that this method and
        ' PopulateVhcTable use.
        dms.data("vhc", 32, _selectedVhcItem, line) = "1"
        dms.data("vhc", 33, _selectedVhcItem, line) = time
        dms.data("vhc", 34, _selectedVhcItem, line) = DateTime.Now.ToShortTimeString
        dms.data("vhc", 35, _selectedVhcItem, line) = vatPercentage
        dms.data("vhc", 36, _selectedVhcItem, line) = "0"
        dms.data("vhc", 37, _selectedVhcItem, line) = labourCode
        dms.data("vhc", 38, _selectedVhcItem, line) = description
    End Sub
    ''' <summary>
    ''' _loadingKlarnaCheck stays True only while the box is set from the record. An empty value
    ''' falls back to _klarnaGlobalEnabled; otherwise the box is checked only for "1".
    ''' </summary>
    Private Sub SetKlarnaCheckboxFromRecord()
        _loadingKlarnaCheck = True
        chkKlarnaAllow.Visible = True
        Dim value = dms.data("vhc", 60, 0, 0)

        If value.IsNullOrEmpty Then
            chkKlarnaAllow.Checked = _klarnaGlobalEnabled
        Else
            chkKlarnaAllow.Checked = value = "1"
        End If
        _loadingKlarnaCheck = False
    End Sub
    ''' <summary>
    ''' Passes the customer id at 1,1, the job card value at position 2, the job number and "B" to
    ''' the split payment form.
    ''' </summary>
    Private Sub BtnSplitPayment_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnSplitPayment.ItemClick
        Using _frmSplitPayment As New frmSplitPyment(
                                                            dms.data("Jobcard", 1, 1, 0),
                                                            dms.data("Jobcard", 2, 0, 0),
                                                            _jobNo,
                                                           "B")
            _frmSplitPayment.ShowDialog()
        End Using
    End Sub
    Private Sub frmWorkshopJobProcessing_Scroll(sender As Object, e As ScrollEventArgs) Handles Me.Scroll

    End Sub
    ''' <summary>
    ''' Asks WIN.VHC.LINK for a link, stores the reply at vhc 3,2 and saves before the email dialog
    ''' opens. All data is reloaded after the dialog closes.
    ''' </summary>
    Private Sub btnSendVhcEmail_Click(sender As Object, e As EventArgs) Handles btnSendVhcEmail.Click
        dms.CreateRecordOnly("vhcLink")
        dms.data("vhcLink", 1, 0, 0) = _jobNo
        dms.data("vhcLink", 2, 0, 0) = dms.data("vhc", 2, 0, 0)
        dms.record("vhcLink") = dms.CallProg("WIN.VHC.LINK", dms.record("vhcLink"))
        dms.data("vhc", 3, 2, 0) = dms.data("vhcLink", 1, 0, 0)
        SaveVhcRecord()
        Using _sendVhcEmail As New frmJobCardSendEmail(_jobNo, dms.data("JobCard", 29, 2, 0))
            _sendVhcEmail.ShowDialog()
        End Using
        ReloadData()
    End Sub
    ''' <summary>
    ''' Gets and saves the link the same way as the email button, then sends it through the
    ''' late-bound DMSDiary message object with the job card value at 73,5 and the customer id.
    ''' Afterwards it refreshes the history.
    ''' </summary>
    Private Sub btnSendVhcSms_Click(sender As Object, e As EventArgs) Handles btnSendVhcSms.Click
        dms.CreateRecordOnly("vhcLink")
        dms.data("vhcLink", 1, 0, 0) = _jobNo
        dms.data("vhcLink", 2, 0, 0) = dms.data("vhc", 2, 0, 0)
        dms.record("vhcLink") = dms.CallProg("WIN.VHC.LINK", dms.record("vhcLink"))
        dms.data("vhc", 3, 2, 0) = dms.data("vhcLink", 1, 0, 0)
        SaveVhcRecord()
        With LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            .sendVhcSms(dms.data("Jobcard", 73, 5, 0), dms.data("Jobcard", 1, 1, 0), String.Empty, _jobNo, dms.data("vhc", 3, 2, 0))
        End With
        popualteHistory()
    End Sub
    ''' <summary>
    ''' The parts sales form is loaded by name and priced against the job and _selectedVhcItem. Any
    ''' error is shown in a message box.
    ''' </summary>
    Private Sub btnVhcAddParts_Click(sender As Object, e As EventArgs) Handles btnVhcAddParts.Click
        Try
            Dim frmParts = LoadMeByName("DmsParts.dll", "DmsParts.frmPartsSales", {False})
            With frmParts
                .PriceVhc(_jobNo, _selectedVhcItem)
                .showdialog()
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sums up the authorisation reply in "authVHCRes", for example "Picklist: P1   Carpata order:
    ''' C9" with three spaces between the parts. It returns "No parts to order." when both values
    ''' are empty and an empty string on error.
    ''' </summary>
    Private Function AuthoriseOutcome() As String
        Try
            Dim valuereturn As String = ""
            If dms.data("authVHCRes", 3, 0, 0) <> "" Then valuereturn = "Picklist: " & dms.data("authVHCRes", 3, 0, 0)
            If dms.data("authVHCRes", 4, 0, 0) <> "" Then
                If valuereturn <> "" Then valuereturn &= "   "
                valuereturn = valuereturn & "Carpata order: " & dms.data("authVHCRes", 4, 0, 0)
            End If
            If valuereturn = "" Then valuereturn = "No parts to order."
            Return valuereturn
        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.AuthoriseOutcome - Error: {ex.Message}")
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Shows the loan car document on screen only when job card position 14,1 is filled, using the
    ''' key at position 47.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim _func As New DmsObjects.Functions
        If dms.data("Jobcard", 14, 1, 0) <> "" Then
            With New DmsObjects.Functions With {.Printer = DmsObjects.Functions.PrintType.OnScreen}
                .GetDocument("LOANCARFORM", dms.data("Jobcard", 47, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
            End With
        Else
            DorleVo.clsDmsData.DmsMsgbox("No Loan Car On Job", MsgBoxStyle.Information, "No Loan Car On Job")
        End If
    End Sub
    ''' <summary>
    ''' Saves the job, reloads it and repopulates the screen in that order. Errors are only logged.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs)
        Try
            UpdateJob()
            ReloadData()
            Populate()

        Catch ex As Exception
            WriteDiagnostics($"frmWorkshopJobProcessing.vb_btnSaveJob_Click - Error: {ex.Message}")
        End Try
    End Sub
End Class
