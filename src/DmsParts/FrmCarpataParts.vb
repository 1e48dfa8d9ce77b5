' Lets the user search for parts for a job, fetch priced offers for a chosen search row, and build
' a list of parts to hand back to the caller. The search text, quantity and a percentage value are
' held in the shared "Search" record. The search grid is filled by one server call using that
' text. Picking a row in it, by click or double-select, enables or runs a second call that fills
' the offers grid. Adding an offer checks its price, oe value and quantity, makes sure a parts
' record exists (optionally creating one), then appends a value position across ten fields of
' "CarpataParts", which the ready grid displays.
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DorleVo

Public Class FrmCarpataParts

    ''' <summary>
    ''' Job number from the caller; it is sent as field 1 of both server call records and shown in
    ''' the title.
    ''' </summary>
    Private _JobNo As String
    ''' <summary>
    ''' Text written into the search record on load.
    ''' </summary>
    Private _PrefillSearch As String

    ''' <summary>
    ''' Set while a search call is being awaited, so repeated clicks or Enter presses cannot start
    ''' an overlapping search.
    ''' </summary>
    Private _searching As Boolean

    ''' <summary>
    ''' Selected row in each of the three grids, or -1 when nothing is selected; AddSelectedOffer,
    ''' GetPricesForSelected and BtnRemove_Click refuse to act on -1.
    ''' </summary>
    Private _searchRow As Integer = -1
    Private _offerRow As Integer = -1
    Private _readyRow As Integer = -1

    Public Sub New(ByVal jobno As String, Optional ByVal vhcSearchText As String = "")
        InitializeComponent()
        _JobNo = jobno
        _PrefillSearch = vhcSearchText
    End Sub

    ''' <summary>
    ''' The whole list of added parts, one value position per part across fields 1 to 10, for the
    ''' caller to read after the form closes with OK.
    ''' </summary>
    Public ReadOnly Property CarpataPartsRecord As PrideRel.DynamicArray
        Get
            Return dms.record("CarpataParts")
        End Get
    End Property

    ''' <summary>
    ''' Counts values in field 1, which AddSelectedOffer never leaves empty, so this equals the
    ''' number of parts added.
    ''' </summary>
    Public ReadOnly Property ChosenCount As Integer
        Get
            Return dms.Dcount("CarpataParts", 1, 0)
        End Get
    End Property

    Private Sub FrmCarpataParts_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("Search")
            dms.CreateRecordOnly("CarpataParts")
            ' Field 1 holds the search text, field 2 the quantity for added parts (default 1), and
            ' field 3 a value copied into each part's field 5 and shown under the VAT % heading
            ' (default 20).
            dms.data("Search", 1, 0, 0) = _PrefillSearch
            dms.data("Search", 2, 0, 0) = "1"
            dms.data("Search", 3, 0, 0) = "20"
            dms.RefreshControls()
            Text = "Carpata Parts - job " & _JobNo
            RefreshReadyGrid()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Enter inside the search box runs the search; returning True stops the key from getting
        ' any further form handling.
        If keyData = Keys.Enter AndAlso TxtSearch.ContainsFocus Then
            BtnSearch.PerformClick()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub PushSearchTextToRecord()
        Try
            ' Reads the text straight from the editor inside TxtSearch, so the search uses what is
            ' typed at that moment rather than whatever the record already holds.
            Dim innerEdit As BaseEdit = TxtSearch.Controls.OfType(Of BaseEdit)().FirstOrDefault()
            If innerEdit IsNot Nothing Then dms.data("Search", 1, 0, 0) = innerEdit.Text
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_PushSearchTextToRecord - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SelectSearchRow(ByVal rowno As Integer)
        _searchRow = rowno
        ' Any offers shown belonged to the previous row, so they are dropped; Get Prices is
        ' enabled only when column 7, the code GetPricesForSelected sends, is filled.
        ClearOffers()
        BtnGetPrices.Enabled = (RptSearch.Item(rowno, 7) <> "")
    End Sub

    Private Sub RptSearch_RowClicked(ByVal rowno As Integer) Handles RptSearch.RowClicked
        Try
            If rowno < 0 Then Exit Sub
            SelectSearchRow(rowno)
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RptSearch_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Offer rows with an empty column 12 are treated as messages, not offers: their column-0 text
    ''' is gathered one per line and shown. Three rows with one blank column 12 keep the grid and
    ''' show one line, while three blank rows clear the grid.
    ''' </summary>
    Private Sub ReportResolveNotices()
        Try
            Dim notices As String = ""
            Dim resolved As Integer = 0
            For qi As Integer = 0 To RptOffers.DataRowCount - 1
                If Trim(RptOffers.Item(qi, 12) & "") = "" Then
                    Dim descr As String = Trim(RptOffers.Item(qi, 0) & "")
                    If descr <> "" Then
                        If notices <> "" Then notices &= vbCrLf
                        notices &= descr
                    End If
                Else
                    resolved += 1
                End If
            Next
            If notices = "" Then Exit Sub
            If resolved = 0 Then ClearOffers()
            clsDmsData.DmsMsgbox(notices, MsgBoxStyle.Exclamation, "Carpata")
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_ReportResolveNotices - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub SelectOfferRow(ByVal rowno As Integer)
        _offerRow = rowno
        ' An offer can only be added when it has a price in column 17.
        BtnAddOffer.Enabled = (RptOffers.Item(rowno, 17) <> "")
    End Sub

    Private Sub RptOffers_RowClicked(ByVal rowno As Integer) Handles RptOffers.RowClicked
        Try
            If rowno < 0 Then Exit Sub
            SelectOfferRow(rowno)
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RptOffers_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RptOffers_RowSelected2(ByVal rowno As Integer) Handles RptOffers.RowSelected2
        Try
            If rowno < 0 Then Exit Sub
            SelectOfferRow(rowno)
            ' A double-select selects the offer and adds it in one step.
            AddSelectedOffer()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RptOffers_RowSelected2 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAddOffer_Click(sender As Object, e As EventArgs) Handles BtnAddOffer.Click
        AddSelectedOffer()
    End Sub

    Private Sub AddSelectedOffer()
        Try
            If _offerRow < 0 Then
                clsDmsData.DmsMsgbox("Pick an offer first", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If

            Dim oe As String = RptOffers.Item(_offerRow, 13)
            Dim cost As String = RptOffers.Item(_offerRow, 17)
            If cost = "" Then
                clsDmsData.DmsMsgbox("That offer has no price", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If

            ' Both an empty oe value and the string of ten zeros are refused here.
            If oe = "" OrElse oe = "0000000000" Then
                clsDmsData.DmsMsgbox("That offer has no OE part number so it cannot be added." & vbCrLf & _
                                   "Use Free Type Part if you want it on the VHC anyway.", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If

            ' The quantity comes from Search field 2; Val gives 0 for non-numeric text, so "abc"
            ' is refused just like "0".
            If dms.data("Search", 2, 0, 0) = "" OrElse Val(dms.data("Search", 2, 0, 0)) <= 0 Then
                clsDmsData.DmsMsgbox("Enter a quantity", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If

            Dim partSale As String = ""
            ' partSale comes back as a sale price in pounds: the column-6 value if usable,
            ' otherwise the cost, or the price entered when a parts record is created.
            If Not EnsurePartRecord(oe, RptOffers.Item(_offerRow, 0), RptOffers.Item(_offerRow, 6), cost, partSale) Then
                Exit Sub
            End If
            ' Falls back to cost when FromPence could not parse the entered sale price and
            ' returned empty.
            If partSale = "" Then partSale = cost

            ' Appends at the next value position; with two parts already listed, the new one goes
            ' to position 3 in every field. All ten fields must use the same position so the ready
            ' grid and BtnRemove_Click line up.
            Dim newIndex As Integer = dms.Dcount("CarpataParts", 1, 0) + 1
            dms.data("CarpataParts", 1, newIndex, 0) = oe
            dms.data("CarpataParts", 2, newIndex, 0) = RptOffers.Item(_offerRow, 0)
            dms.data("CarpataParts", 3, newIndex, 0) = dms.data("Search", 2, 0, 0)
            dms.data("CarpataParts", 4, newIndex, 0) = partSale
            dms.data("CarpataParts", 5, newIndex, 0) = dms.data("Search", 3, 0, 0)
            dms.data("CarpataParts", 6, newIndex, 0) = RptOffers.Item(_offerRow, 14)
            dms.data("CarpataParts", 7, newIndex, 0) = RptOffers.Item(_offerRow, 15)
            dms.data("CarpataParts", 8, newIndex, 0) = RptOffers.Item(_offerRow, 16)
            dms.data("CarpataParts", 9, newIndex, 0) = RptOffers.Item(_offerRow, 12)
            dms.data("CarpataParts", 10, newIndex, 0) = RptOffers.Item(_offerRow, 6)
            RefreshReadyGrid()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_AddSelectedOffer - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when a parts record for oe exists or is created now, and False if the user
    ''' declines, cancels, or an error occurs. salePounds is set before the record is checked.
    ''' </summary>
    Private Function EnsurePartRecord(ByVal oe As String, ByVal descr As String, ByVal rrp As String, ByVal cost As String, ByRef salePounds As String) As Boolean
        Try
            salePounds = rrp
            ' Uses rrp unless it fails to parse or is not positive. A leading currency symbol
            ' makes Val return 0, so such a value falls back to cost even when ToPence accepts it.
            If ToPence(salePounds) = "" OrElse Val(salePounds) <= 0 Then salePounds = cost

            dms.createrecord("carpPartChk", "PARTS.MFR.DATA", oe, clsDmsData.ReadAction.read)
            ' A non-empty field 1 in the record just read is taken to mean the parts record
            ' exists.
            If dms.data("carpPartChk", 1, 0, 0) <> "" Then Return True

            If clsDmsData.DmsMsgbox("Part " & oe & " has no parts record, so it cannot be ordered." & vbCrLf & _
                                   "Create it now?" & vbCrLf & vbCrLf & "Choosing No will not add the part.", _
                                   MsgBoxStyle.YesNo, "Carpata") <> MsgBoxResult.Yes Then Return False

            Using frm As New frmCreatePartShort()
                frm.CarpataPart = True
                ' The create form works in pence, so pound amounts are converted here and its
                ' SalePrice is converted back below.
                frm.Prefill(oe, descr, ToPence(rrp), ToPence(cost), "", ToPence(salePounds))
                If frm.ShowDialog() <> DialogResult.OK Then Return False
                If frm.SalePrice <> "" Then salePounds = FromPence(frm.SalePrice)
                Return True
            End Using
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_EnsurePartRecord - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Turns a pounds string into whole pence using current-culture parsing; "12.50" gives 1250.
    ''' Decimal.Round rounds halves to even, so "12.345" gives 1234. Blank or unparseable input
    ''' returns empty.
    ''' </summary>
    Private Shared Function ToPence(ByVal pounds As String) As String
        If String.IsNullOrWhiteSpace(pounds) Then Return ""
        Dim amount As Decimal
        If Not Decimal.TryParse(pounds, NumberStyles.Any, CultureInfo.CurrentCulture, amount) Then Return ""
        Return Decimal.Round(amount * 100D)
    End Function

    ''' <summary>
    ''' Reverse of ToPence: "1250" gives "12.5" and "1234" gives "12.34", written with a dot and
    ''' without trailing zeros.
    ''' </summary>
    Private Shared Function FromPence(ByVal pence As String) As String
        If String.IsNullOrWhiteSpace(pence) Then Return ""
        Dim amount As Decimal
        If Not Decimal.TryParse(pence, NumberStyles.Any, CultureInfo.CurrentCulture, amount) Then Return ""
        Return (amount / 100D).ToString("0.####", CultureInfo.InvariantCulture)
    End Function


    ''' <summary>
    ''' Empties the offers grid and its selection so a stale offer cannot be added.
    ''' </summary>
    Private Sub ClearOffers()
        Try
            _offerRow = -1
            BtnAddOffer.Enabled = False
            RptOffers.DataSource = Nothing
            RptOffers.ClearReport()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_ClearOffers - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RefreshReadyGrid()
        Try
            _readyRow = -1
            BtnRemove.Enabled = False
            ' Shows fields 1, 2, 3, 4, 5, 10 and 7 of each part; grid row n is value position n+1,
            ' which BtnRemove_Click relies on.
            RptReady.PopulateToDynArray(dms.record("CarpataParts"), _
                                       {1, 2, 3, 4, 5, 10, 7}, _
                                       {"OE Number", "Description", "Qty", "Sale", "VAT %", "RRP", "Supplier"}, _
                                       {"S18", "S30", "R8", "R10", "R8", "R10", "S14"})
            Dim chosen As Integer = ChosenCount
            If chosen = 0 Then
                LblChosen.Text = "No parts added yet"
            Else
                LblChosen.Text = chosen & " part(s) ready"
            End If
            BtnDone.Enabled = (chosen > 0)
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RefreshReadyGrid - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub RptReady_RowClicked(ByVal rowno As Integer) Handles RptReady.RowClicked
        Try
            If rowno < 0 Then Exit Sub
            _readyRow = rowno
            ' Remove is enabled only for rows that map to an existing value position.
            BtnRemove.Enabled = (rowno < ChosenCount)
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RptReady_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles BtnRemove.Click
        Try
            If _readyRow < 0 Then
                clsDmsData.DmsMsgbox("Pick a part to remove first", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If
            ' Grid rows count from zero, value positions from one.
            Dim valueIndex As Integer = _readyRow + 1
            If valueIndex > ChosenCount Then
                RefreshReadyGrid()
                Exit Sub
            End If
            ' Compares the row's first column with field 1 at that position, so a grid out of step
            ' with the record cannot delete the wrong part.
            If Trim(RptReady.Item(_readyRow, 0)) <> Trim(dms.data("CarpataParts", 1, valueIndex, 0)) Then
                clsDmsData.DmsMsgbox("That row no longer lines up with the list - try again.", _
                                   MsgBoxStyle.Exclamation, "Carpata")
                RefreshReadyGrid()
                Exit Sub
            End If
            ' Deletes the same position from all ten fields written by AddSelectedOffer, so the
            ' fields stay aligned.
            For fieldNo As Integer = 1 To 10
                dms.Delete("CarpataParts", fieldNo, valueIndex, 0)
            Next
            RefreshReadyGrid()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_BtnRemove_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnDone_Click(sender As Object, e As EventArgs) Handles BtnDone.Click
        Try
            If ChosenCount = 0 Then
                clsDmsData.DmsMsgbox("Nothing added yet", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_BtnDone_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Async Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        ' This exit comes before the Try, so a second click during a search leaves the flag alone.
        ' The later exit on empty text still passes through Finally and resets the flag.
        If _searching Then Exit Sub
        Try
            _searching = True
            PushSearchTextToRecord()
            If dms.data("Search", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Enter something to search for", MsgBoxStyle.Exclamation, "Carpata")
                Exit Sub
            End If
            _searchRow = -1
            BtnGetPrices.Enabled = False
            ClearOffers()

            ' Request fields: job number, search text, and a fixed "25".
            dms.CreateRecordOnly("carpSearch")
            dms.data("carpSearch", 1, 0, 0) = _JobNo
            dms.data("carpSearch", 2, 0, 0) = dms.data("Search", 1, 0, 0)
            dms.data("carpSearch", 3, 0, 0) = "25"
            ' The flag stays set until the grid has been filled or the call fails.
            Await RptSearch.PopulateCallAsync("WIN.VHC.CARPATA.SEARCH", dms.record("carpSearch"), False)
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_BtnSearch_Click - Error: " & ex.Message, Nothing)
        Finally
            _searching = False
        End Try
    End Sub

    Private Async Sub RptSearch_RowSelected2(ByVal rowno As Integer) Handles RptSearch.RowSelected2
        Try
            If rowno < 0 Then Exit Sub
            SelectSearchRow(rowno)
            ' A double-select selects the row and fetches its offers at once.
            Await GetPricesForSelected()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_RptSearch_RowSelected2 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub BtnGetPrices_Click(sender As Object, e As EventArgs) Handles BtnGetPrices.Click
        Await GetPricesForSelected()
    End Sub

    ''' <summary>
    ''' Sends the job number and the selected row's column-7 code to the resolve call, fills the
    ''' offers grid from the reply, then shows any message rows through ReportResolveNotices.
    ''' </summary>
    Private Async Function GetPricesForSelected() As Task
        Try
            If _searchRow < 0 Then
                clsDmsData.DmsMsgbox("Pick a component first", MsgBoxStyle.Exclamation, "Carpata")
                Exit Function
            End If
            Dim componentCode As String = RptSearch.Item(_searchRow, 7)
            If componentCode = "" Then
                clsDmsData.DmsMsgbox("That row has no component code", MsgBoxStyle.Exclamation, "Carpata")
                Exit Function
            End If

            ' The offer selection is cleared before the grid is refilled, so the old row index
            ' cannot point into the new offers.
            _offerRow = -1
            BtnAddOffer.Enabled = False
            dms.CreateRecordOnly("carpResolve")
            dms.data("carpResolve", 1, 0, 0) = _JobNo
            dms.data("carpResolve", 2, 0, 0) = componentCode
            Await RptOffers.PopulateCallAsync("WIN.VHC.CARPATA.RESOLVE", dms.record("carpResolve"), False)
            ReportResolveNotices()
        Catch ex As Exception
            WriteDiagnostics("FrmCarpataParts_GetPricesForSelected - Error: " & ex.Message, Nothing)
        End Try
    End Function

End Class
