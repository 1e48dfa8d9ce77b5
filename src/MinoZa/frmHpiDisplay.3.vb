' Shows the data that dms holds under the "HpiRecord" key, spread over tab pages that are chosen
' once the form has loaded. Load refreshes the bound controls; the FormLoaded handler then calls
' populateData, which rebuilds the tab collection from counts and field values in that record and
' refreshes again. The finance, insurance, inspections, error, plate and stolen tabs each pair an
' Enter handler with Prev/Next buttons. On each of these tabs the first numbered control's
' position property is the shared cursor: every click copies the new position to all of that tab's
' numbered controls and rewrites an "n of m" label. Every handler catches exceptions and writes
' the message to diagnostics instead of rethrowing.
Imports TalvoTia

Partial Class frmHpiDisplay
    Inherits frmDmsBase

#Region "Load Event"
    Private Sub frmHpiDisplay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This first refresh runs before any tab selection. populateData refreshes again
            ' later, once the final page set is known.
            dms.RefreshControls()
        Catch ex As Exception
            ' Any exception ends here. The message goes to diagnostics with the form and method
            ' name as a prefix, and the load itself is not aborted.
            WriteDiagnostics("MinoZa.frmHpiDisplay.frmHpiDisplay_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Populate"
    ''' <summary>
    ''' populate the extra tabs required for the data options selected
    ''' </summary>
    Private Sub populateData()
        ' The tab set is rebuilt from scratch. Dcount results are tested as counts (greater than
        ' zero), and data results are tested as non-empty strings. Pages are appended in the order
        ' of these checks, which fixes their left-to-right order.
        Try
            ' Clearing first means the collection reflects only the current checks. The page
            ' objects stay fields of the form, so they can be added again below.
            TabControl1.TabPages.Clear()
            ' The vehicle and registration pages are added unconditionally, so they are always the
            ' first two tabs.
            TabControl1.TabPages.Add(tabVehicle)
            TabControl1.TabPages.Add(tabRegData)
            'Finance tab only required if finance data present
            If dms.Dcount("HpiRecord", 3, 1) > 0 Then TabControl1.TabPages.Add(tabFinance)
            'Insurance tab only required if insurance data present
            If dms.Dcount("HpiRecord", 5, 1) > 0 Then TabControl1.TabPages.Add(tabIns)
            'Inspection tab only required if inspection data present
            If dms.Dcount("HpiRecord", 5, 10) > 0 Then TabControl1.TabPages.Add(tabInspections)
            'Error tab only required if ecu errors present
            If dms.data("HpiRecord", 6, 1, 0) <> "" Then TabControl1.TabPages.Add(tabError)
            'Written off and plate change data only required if written off or plate change data present
            If dms.Dcount("HpiRecord", 8, 0) > 0 Then
                ' The plate page depends only on the count at (8, 0).
                TabControl1.TabPages.Add(tabPlate)
                ' The previous-plate finance page is nested. It appears only when the plate page
                ' was added and field (8, 1, 18) is non-empty.
                If dms.data("HpiRecord", 8, 1, 18) <> "" Then
                    TabControl1.TabPages.Add(tabPrevPlateFin)
                End If
            End If
            'Stolen tab only required if stolen details present
            If dms.Dcount("HpiRecord", 9, 1) > 0 Then TabControl1.TabPages.Add(tabStolen)
            ' The mileage and cap pages are gated on a single field being non-empty rather than on
            ' a count. They have no paging handlers in this form.
            If dms.data("HpiRecord", 10, 14, 0) <> "" Then TabControl1.TabPages.Add(tabMileage)
            If dms.data("HpiRecord", 11, 11, 0) <> "" Then TabControl1.TabPages.Add(tabCap)
            ' Refreshing after the pages are in place lets controls on the newly added tabs be
            ' populated.
            dms.RefreshControls()
        Catch ex As Exception
            ' If a check throws, the pages added before it stay in the collection and the final
            ' refresh is skipped.
            WriteDiagnostics("MinoZa.frmHpiDisplay.populateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Tab specific logic"
    ''' <summary>
    ''' Finance tab
    ''' </summary>
#Region "Finance Tab"
    Private Sub tabFinance_Click(sender As System.Object, e As System.EventArgs) Handles tabFinance.Click

    End Sub
    ''' <summary>
    ''' Runs each time the tab is entered. With fewer than 2 records the buttons are left as they
    ''' are. Otherwise both buttons are shown and enabled to match the current position.
    ''' </summary>
    Private Sub tabFinance_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabFinance.Enter
        ' The count at (3, 1) is the same value populateData used to decide whether this tab
        ' exists, so here it is at least 1.
        Try
            'Finance tab - more than 1 record, enable next button
            Dim maxSv As Integer = dms.Dcount("HpiRecord", 3, 1)
            If maxSv < 2 Then
                Exit Sub
            Else
                btnFinNext.Visible = True
                btnFinPrev.Visible = True
                ' Example: with three records and fin1 at position 1, Prev is disabled, Next is
                ' enabled, and the label reads "1 of 3". At position 3, Next is disabled instead.
                btnFinPrev.Enabled = (fin1.Svmc > 1)
                btnFinNext.Enabled = (fin1.Svmc < maxSv)
                ' The count is fetched again for the label rather than reusing maxSv.
                txtFinCount.Text = fin1.Svmc & " of " & dms.Dcount("HpiRecord", 3, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabFinance_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnFinPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinPrev.Click
        Try
            ' fin1 is read as the current position. The other finance controls are assumed to hold
            ' the same value.
            Dim curParaRow As Integer = fin1.Svmc
            ' At the first record nothing moves; the button is only disabled.
            If curParaRow = 1 Then
                btnFinPrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' All eight finance controls must move together, or they would show fields from
                ' different records. A control added to this tab needs the same assignment here
                ' and in btnFinNext_Click.
                fin1.Svmc = curParaRow
                fin2.Svmc = curParaRow
                fin3.Svmc = curParaRow
                fin4.Svmc = curParaRow
                fin5.Svmc = curParaRow
                fin6.Svmc = curParaRow
                fin7.Svmc = curParaRow
                fin8.Svmc = curParaRow
                ' Moving back always leaves a record ahead, so Next can be re-enabled
                ' unconditionally.
                btnFinNext.Enabled = True
                If curParaRow = 1 Then
                    btnFinPrev.Enabled = False
                End If
                ' Example: with three records at position 2, a click moves to 1, disables Prev,
                ' enables Next and shows "1 of 3".
                txtFinCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 3, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnFinPrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnFinNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinNext.Click
        Try
            ' The position is read from fin1, as in the Prev handler.
            Dim curParaRow As Integer = fin1.Svmc
            ' Using >= rather than = also blocks a move when the position is already past the
            ' count, for example if the count has shrunk.
            If curParaRow >= dms.Dcount("HpiRecord", 3, 1) Then
                btnFinNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' The same eight controls are kept in step as in btnFinPrev_Click.
                fin1.Svmc = curParaRow
                fin2.Svmc = curParaRow
                fin3.Svmc = curParaRow
                fin4.Svmc = curParaRow
                fin5.Svmc = curParaRow
                fin6.Svmc = curParaRow
                fin7.Svmc = curParaRow
                fin8.Svmc = curParaRow
                btnFinPrev.Enabled = True
                ' Example: with three records at position 2, a click moves to 3, enables Prev,
                ' disables Next and shows "3 of 3".
                If curParaRow >= dms.Dcount("HpiRecord", 3, 1) Then
                    btnFinNext.Enabled = False
                End If
                txtFinCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 3, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnFinNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Ins tab
    ''' </summary>
#Region "Ins Tab"
    ''' <summary>
    ''' The insurance tab works like the finance tab, but its cursor is Ins1 and its count is at (5,
    ''' 1), which is also the count that gates this tab in populateData.
    ''' </summary>
    Private Sub tabIns_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabIns.Enter
        Try
            'Ins tab - more than 1 record, enable next button
            Dim maxSv As Integer = dms.Dcount("HpiRecord", 5, 1)
            If maxSv < 2 Then
                Exit Sub
            Else
                btnInsNext.Visible = True
                btnInsPrev.Visible = True
                ' The buttons' enabled state is derived from Ins1's position against the count, so
                ' re-entering the tab restores a consistent state.
                btnInsPrev.Enabled = (Ins1.Svmc > 1)
                btnInsNext.Enabled = (Ins1.Svmc < maxSv)
                txtInsCount.Text = Ins1.Svmc & " of " & dms.Dcount("HpiRecord", 5, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabIns_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnInsPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsPrev.Click
        Try
            ' Only Ins1 is read; Ins1 through Ins4 are expected to share its position.
            Dim curParaRow As Integer = Ins1.Svmc
            If curParaRow = 1 Then
                btnInsPrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' The four insurance controls are moved together so they stay on the same record.
                Ins1.Svmc = curParaRow
                Ins2.Svmc = curParaRow
                Ins3.Svmc = curParaRow
                Ins4.Svmc = curParaRow
                btnInsNext.Enabled = True
                If curParaRow = 1 Then
                    btnInsPrev.Enabled = False
                End If
                ' The label uses the live count rather than a cached value.
                txtInsCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 5, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnInsPrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnInsNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsNext.Click
        Try
            ' The upper bound is the count at (5, 1), checked with >=.
            Dim curParaRow As Integer = Ins1.Svmc
            If curParaRow >= dms.Dcount("HpiRecord", 5, 1) Then
                btnInsNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' Ins1 to Ins4 advance together; a new control on this tab needs the same line
                ' here and in the Prev handler.
                Ins1.Svmc = curParaRow
                Ins2.Svmc = curParaRow
                Ins3.Svmc = curParaRow
                Ins4.Svmc = curParaRow
                btnInsPrev.Enabled = True
                ' Reaching the count disables Next, so the user cannot step past the last record.
                If curParaRow >= dms.Dcount("HpiRecord", 5, 1) Then
                    btnInsNext.Enabled = False
                End If
                txtInsCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 5, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnInsNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Inspections tab
    ''' </summary>
#Region "Inspections Tab"
    ''' <summary>
    ''' The inspections tab is counted at (5, 10), which shares its first index with insurance but
    ''' is a separate count that also gates this tab.
    ''' </summary>
    Private Sub tabInspections_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabInspections.Enter
        Try
            'Inspections tab - more than 1 record, enable next button
            Dim maxSv As Integer = dms.Dcount("HpiRecord", 5, 10)
            If maxSv < 2 Then
                Exit Sub
            Else
                btnInspectionsNext.Visible = True
                btnInspectionsPrev.Visible = True
                ' Example: with two records and Inspections1 at position 2, Prev is enabled, Next
                ' is disabled, and the label reads "2 of 2".
                btnInspectionsPrev.Enabled = (Inspections1.Svmc > 1)
                btnInspectionsNext.Enabled = (Inspections1.Svmc < maxSv)
                txtInspectionsCount.Text = Inspections1.Svmc & " of " & dms.Dcount("HpiRecord", 5, 10)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabInspections_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnInspectionsPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInspectionsPrev.Click
        Try
            ' Inspections1 is the cursor for all seven inspection controls.
            Dim curParaRow As Integer = Inspections1.Svmc
            If curParaRow = 1 Then
                btnInspectionsPrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' Seven controls are kept in step here, and the same seven in the Next handler.
                Inspections1.Svmc = curParaRow
                Inspections2.Svmc = curParaRow
                Inspections3.Svmc = curParaRow
                Inspections4.Svmc = curParaRow
                Inspections5.Svmc = curParaRow
                Inspections6.Svmc = curParaRow
                Inspections7.Svmc = curParaRow
                btnInspectionsNext.Enabled = True
                If curParaRow = 1 Then
                    btnInspectionsPrev.Enabled = False
                End If
                ' The label reflects the new position against the (5, 10) count.
                txtInspectionsCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 5, 10)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnInspectionsPrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnInspectionsNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInspectionsNext.Click
        Try
            ' The same cursor is read before checking the upper bound.
            Dim curParaRow As Integer = Inspections1.Svmc
            If curParaRow >= dms.Dcount("HpiRecord", 5, 10) Then
                btnInspectionsNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' All seven inspection controls advance together.
                Inspections1.Svmc = curParaRow
                Inspections2.Svmc = curParaRow
                Inspections3.Svmc = curParaRow
                Inspections4.Svmc = curParaRow
                Inspections5.Svmc = curParaRow
                Inspections6.Svmc = curParaRow
                Inspections7.Svmc = curParaRow
                btnInspectionsPrev.Enabled = True
                ' Next is disabled once the position reaches the count.
                If curParaRow >= dms.Dcount("HpiRecord", 5, 10) Then
                    btnInspectionsNext.Enabled = False
                End If
                txtInspectionsCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 5, 10)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnInspectionsNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Errors tab
    ''' </summary>
#Region "Error Tab"
    ''' <summary>
    ''' This tab appears when field (6, 1, 0) is non-empty, but paging here uses the count at (6,
    ''' 1).
    ''' </summary>
    Private Sub tabError_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabError.Enter
        Try
            'Error tab - more than 1 record, enable next button
            Dim maxSv As Integer = dms.Dcount("HpiRecord", 6, 1)
            If maxSv < 2 Then
                Exit Sub
            Else
                btnErrorNext.Visible = True
                btnErrorPrev.Visible = True
                ' Error1 holds the position; Prev is enabled only above 1, and Next only below the
                ' count.
                btnErrorPrev.Enabled = (Error1.Svmc > 1)
                btnErrorNext.Enabled = (Error1.Svmc < maxSv)
                txtErrorCount.Text = Error1.Svmc & " of " & dms.Dcount("HpiRecord", 6, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabError_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnErrorPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorPrev.Click
        Try
            ' Error1 is read as the cursor shared with Error2 and Error3.
            Dim curParaRow As Integer = Error1.Svmc
            If curParaRow = 1 Then
                btnErrorPrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' The three error controls are moved back together.
                Error1.Svmc = curParaRow
                Error2.Svmc = curParaRow
                Error3.Svmc = curParaRow
                btnErrorNext.Enabled = True
                If curParaRow = 1 Then
                    btnErrorPrev.Enabled = False
                End If
                ' The label shows the new position out of the (6, 1) count.
                txtErrorCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 6, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnErrorPrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnErrorNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorNext.Click
        Try
            ' At or beyond the count, Next is disabled without moving.
            Dim curParaRow As Integer = Error1.Svmc
            If curParaRow >= dms.Dcount("HpiRecord", 6, 1) Then
                btnErrorNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' All three error controls advance together.
                Error1.Svmc = curParaRow
                Error2.Svmc = curParaRow
                Error3.Svmc = curParaRow
                btnErrorPrev.Enabled = True
                ' Reaching the last record disables Next.
                If curParaRow >= dms.Dcount("HpiRecord", 6, 1) Then
                    btnErrorNext.Enabled = False
                End If
                txtErrorCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 6, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnErrorNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Plate change tab
    ''' </summary>
#Region "Plate Change Tab"
    ''' <summary>
    ''' Unlike the other paged tabs, this one uses the Vmc property as its cursor and the count at
    ''' (8, 0), the same count that gates the plate tab.
    ''' </summary>
    Private Sub tabPlate_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabPlate.Enter
        Try
            'Plate tab - more than 1 record, enable next button
            Dim maxVm As Integer = dms.Dcount("HpiRecord", 8, 0)
            If maxVm < 2 Then
                Exit Sub
            Else
                btnPlateNext.Visible = True
                btnPlatePrev.Visible = True
                ' Example: with four entries and Plate1 at 1, Prev is disabled, Next is enabled,
                ' and the label reads "1 of 4".
                btnPlatePrev.Enabled = (Plate1.Vmc > 1)
                btnPlateNext.Enabled = (Plate1.Vmc < maxVm)
                txtPlateCount.Text = Plate1.Vmc & " of " & dms.Dcount("HpiRecord", 8, 0)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabPlate_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnPlatePrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlatePrev.Click
        Try
            ' Plate1.Vmc is the cursor for the three plate controls.
            Dim curParaRow As Integer = Plate1.Vmc
            If curParaRow = 1 Then
                btnPlatePrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' Plate1 to Plate3 are set to the same Vmc so they stay on one entry.
                Plate1.Vmc = curParaRow
                Plate2.Vmc = curParaRow
                Plate3.Vmc = curParaRow
                btnPlateNext.Enabled = True
                If curParaRow = 1 Then
                    btnPlatePrev.Enabled = False
                End If
                ' The label uses the (8, 0) count.
                txtPlateCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 8, 0)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnPlatePrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnPlateNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlateNext.Click
        Try
            ' The upper bound is the (8, 0) count, checked with >=.
            Dim curParaRow As Integer = Plate1.Vmc
            If curParaRow >= dms.Dcount("HpiRecord", 8, 0) Then
                btnPlateNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' The three plate controls advance together.
                Plate1.Vmc = curParaRow
                Plate2.Vmc = curParaRow
                Plate3.Vmc = curParaRow
                btnPlatePrev.Enabled = True
                ' Next is disabled once the last entry is reached.
                If curParaRow >= dms.Dcount("HpiRecord", 8, 0) Then
                    btnPlateNext.Enabled = False
                End If
                txtPlateCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 8, 0)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnPlateNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Stolen tab
    ''' </summary>
#Region "Stolen Tab"
    ''' <summary>
    ''' The stolen tab follows the same pattern with Stolen1 as its cursor and the count at (9, 1),
    ''' which also gates this tab.
    ''' </summary>
    Private Sub tabStolen_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabStolen.Enter
        Try
            'Stolen tab - more than 1 record, enable next button
            Dim maxSv As Integer = dms.Dcount("HpiRecord", 9, 1)
            If maxSv < 2 Then
                Exit Sub
            Else
                btnStolenNext.Visible = True
                btnStolenPrev.Visible = True
                ' Button states are derived from Stolen1's position each time the tab is entered.
                btnStolenPrev.Enabled = (Stolen1.Svmc > 1)
                btnStolenNext.Enabled = (Stolen1.Svmc < maxSv)
                txtStolenCount.Text = Stolen1.Svmc & " of " & dms.Dcount("HpiRecord", 9, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.tabStolen_Enter - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnStolenPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStolenPrev.Click
        Try
            ' Only Stolen1 is read; Stolen2 to Stolen5 are expected to match it.
            Dim curParaRow As Integer = Stolen1.Svmc
            If curParaRow = 1 Then
                btnStolenPrev.Enabled = False
            Else
                curParaRow = curParaRow - 1
                ' All five stolen controls move back together.
                Stolen1.Svmc = curParaRow
                Stolen2.Svmc = curParaRow
                Stolen3.Svmc = curParaRow
                Stolen4.Svmc = curParaRow
                Stolen5.Svmc = curParaRow
                btnStolenNext.Enabled = True
                If curParaRow = 1 Then
                    btnStolenPrev.Enabled = False
                End If
                ' The label shows the position out of the (9, 1) count.
                txtStolenCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 9, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnStolenPrev_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnStolenNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStolenNext.Click
        Try
            ' The cursor is read from Stolen1 before the bound check.
            Dim curParaRow As Integer = Stolen1.Svmc
            If curParaRow >= dms.Dcount("HpiRecord", 9, 1) Then
                btnStolenNext.Enabled = False
            Else
                curParaRow = curParaRow + 1
                ' Five controls advance in step; a new control on this tab needs adding here and
                ' in the Prev handler.
                Stolen1.Svmc = curParaRow
                Stolen2.Svmc = curParaRow
                Stolen3.Svmc = curParaRow
                Stolen4.Svmc = curParaRow
                Stolen5.Svmc = curParaRow
                btnStolenPrev.Enabled = True
                ' Reaching the count disables Next.
                If curParaRow >= dms.Dcount("HpiRecord", 9, 1) Then
                    btnStolenNext.Enabled = False
                End If
                txtStolenCount.Text = curParaRow & " of " & dms.Dcount("HpiRecord", 9, 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnStolenNext_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region
#End Region

#Region "Form Exit logic"
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Closing is the only action; the form saves nothing here.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Form PostLoad logic - execute logic once form load event has completed"
    Private Sub frmHpiDisplay_FormLoaded() Handles Me.FormLoaded
        Try
            ' Running here rather than in Load means the tab pages are chosen after the Load
            ' refresh has run.
            populateData()
        Catch ex As Exception
            WriteDiagnostics("MinoZa.frmHpiDisplay.frmHpiDisplay_FormLoaded - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The handler has an empty body, so the panel paints with its default behaviour only.
    ''' </summary>
    Private Sub Panel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
