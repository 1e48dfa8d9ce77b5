' Lets the user keep a list of extra part-exchange vehicles for one enquiry and edit the figures
' and details of each one. Init turns RawData into a JalriToAdditionalPxCollection, and
' PopulateVehicleList shows each vehicle's registration in lvwVehicles with its 1-based collection
' index in Tag. The vehicle on screen is held as attributes 1 to 18 of the "PxDets" dms record.
' Field edits are copied into _currentPartExchangeVehicle, and PxChange saves the whole record
' back to the collection before it loads the next vehicle. Callers must set RawData, EnquiryData,
' MainPxReg and the other public fields before the form loads, and they read EnquiryUpdateString
' back afterwards. Attribute 65 of EnquiryData is blanked while the form is open and set to
' MainAppraisalID when it closes.
Imports DorleVo

Public Class frmEnquiryMultiPX

    ''' <summary>
    ''' Built from RawData in Init. It holds every vehicle shown in the list and supplies the totals
    ''' and the serialised result.
    ''' </summary>
    Dim _partExchangeMasterList As JalriToAdditionalPxCollection
    ''' <summary>
    ''' The vehicle object that UpdateCurrentField writes single-field edits into. It points either
    ''' at a list entry (set by ShowDetails) or at the object built by a registration lookup. It is
    ''' Nothing after a cancelled add.
    ''' </summary>
    Dim _currentPartExchangeVehicle As JalriToEnqAdditionalPX
    ''' <summary>
    ''' Holds the object built by VrmLookup before it is promoted to _currentPartExchangeVehicle.
    ''' </summary>
    Dim _tempPartExchangeVehicle As JalriToEnqAdditionalPX
    Dim _readonlyColour As Color = Color.WhiteSmoke
    ''' <summary>
    ''' True while AddNewPxVehicleToList runs, so that PxChange ignores the selection events raised
    ''' when the list is rebuilt.
    ''' </summary>
    Dim _addingNew As Boolean
    ''' <summary>
    ''' Re-entrancy guard. It is set while the list is rebuilt and while PxChange itself runs, so
    ''' that selection changes made in code do not save or load a vehicle.
    ''' </summary>
    Dim _busyLoadingList As Boolean = False
    ''' <summary>
    ''' 1-based index of the vehicle picked in the list, read from the item's Tag. 0 means nothing
    ''' usable is selected.
    ''' </summary>
    Dim _currIndex As Integer = 0
    ''' <summary>
    ''' Top of gbPxMain when the add section is collapsed. In add mode it moves to END_POS_TOP,
    ''' which is 182 plus the 104-pixel add box plus a 9-pixel gap, giving 295.
    ''' </summary>
    Const START_POS_TOP As Integer = 182
    Const END_POS_TOP As Integer = 295
    Const ADD_BOX_HEIGHT As Integer = 104
    ''' <summary>
    ''' Image index given to every list item.
    ''' </summary>
    Const VEHICLE_ICON As Integer = 23
    Public SalesManData As PrideRel.DynamicArray
    Public CustomerData As PrideRel.DynamicArray
    Public EnquiryData As PrideRel.DynamicArray
    Public MgrFlag As Boolean
    ''' <summary>
    ''' Registration of the main part-exchange on the calling enquiry. CheckVrm compares against it,
    ''' so it must not be Nothing when a lookup is made.
    ''' </summary>
    Public MainPxReg As String
    Public RawData As String
    Public EnquiryNumber As String
    ''' <summary>
    ''' Written back into attribute 65 of EnquiryData when the form closes.
    ''' </summary>
    Public MainAppraisalID As String

    ''' <summary>
    ''' Serialised form of the collection that the caller stores. It relies on the collection that
    ''' Init creates, so it should only be read after the form has loaded.
    ''' </summary>
    Public ReadOnly Property EnquiryUpdateString As String
        Get
            Dim myData As String
            ' With no vehicles the result is an empty string rather than whatever the collection
            ' would serialise.
            If _partExchangeMasterList.vehicleCount > 0 Then
                myData = _partExchangeMasterList.enquiryMultiPxString
            Else
                myData = String.Empty
            End If
            Return myData
        End Get
    End Property

    Private Sub frmEnquiryMultiPX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The collection is constructed from RawData, so a Nothing value is turned into an
            ' empty string first.
            If IsNothing(RawData) Then RawData = String.Empty
            WriteDiagnostics("Loading MultiPX form...")
            ' The order here matters. Init builds the collection and fills PxDets, and the list is
            ' populated only after the layout is reset. PopulateVehicleList then decides whether
            ' the form opens in add mode (empty list) or browse mode.
            Init()
            HideVehicleAddSection()
            ColourStaticLabels()
            PopulateVehicleList()
            ' Attribute 65 is blanked again here without a null check. If EnquiryData was never
            ' set, this throws and the exception is only logged.
            EnquiryData.Replace(65, "")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.frmEnquiryMultiPX_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmEnquiryMultiPX_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Restores attribute 65, which Load cleared and FullAppraisal may have replaced, to
            ' the value the caller supplied.
            EnquiryData.Replace(65, MainAppraisalID)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.frmEnquiryMultiPX_Closing - Error: " & ex.Message)
        End Try
    End Sub

#Region "Handled Events"
    Private Sub btnHpiLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHpiLookup.Click
        Try
            VrmLookup()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.btnHpiLookup_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnAddVehicleToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnAddVehicleToList.Click
        Try
            AddNewPxVehicleToList()
            ' AddNewPxVehicleToList rebuilds the list and leaves add mode. Focus returns to the
            ' button that starts the next add.
            dmsBtnAddInterface.Focus()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.dmsBtnAddVehicleToList_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnAddInterface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnAddInterface.Click
        Try
            ' Blanks every PxDets attribute so the add section starts empty.
            ' _currentPartExchangeVehicle is left as it is until a lookup replaces it.
            dms.Record("PxDets").StringVal = String.Empty
            dms.RefreshControls()
            DmsTextBox18.Focus()
            ' Add mode disables the list group, so PxChange cannot fire while the new vehicle is
            ' being entered.
            SetVehicleAddMode(True)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.dmsBtnAddInterface_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnCancelAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnCancelAdd.Click
        Try
            dms.Record("PxDets").StringVal = String.Empty
            ' Both references are dropped so that later field edits are not written into a
            ' half-built or looked-up object. UpdateCurrentField just logs while they are Nothing.
            _currentPartExchangeVehicle = Nothing
            _tempPartExchangeVehicle = Nothing
            dms.RefreshControls()
            SetVehicleAddMode(False)
            dmsBtnAddInterface.Focus()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.dmsBtnCancelAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnRemovePx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnRemovePx.Click
        Try
            RemovePxVehicleFromList()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.dmsBtnRemovePx_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAppraisal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAppraisal.Click
        Try
            FullAppraisal()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.btnAppraisal_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each DmsUpdated or DmsChanged handler passes the PxDets attribute number of the field it
    ''' edits, so only that setter on the current vehicle runs. Here 4 is mileage, as mapped in
    ''' UpdateCurrentField.
    ''' </summary>
    Private Sub DmsTextBox15_DmsUpdated() Handles DmsTextBox15.DmsUpdated
        Try
            UpdateCurrentField(4)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.DmsTextBox15_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub QualaVelType2_DmsChanged() Handles QualaVelType2.DmsChanged
        Try
            ' The boat name controls are shown only for the "Boat" vehicle type. The type is still
            ' recorded as field 1 afterwards.
            If QualaVelType2.SelectedText = "Boat" Then
                dmsTxtBoatName.Visible = True
                lblBoatName.Visible = True
            Else
                dmsTxtBoatName.Visible = False
                lblBoatName.Visible = False
            End If

            UpdateCurrentField(1)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.QualaVelType2_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsModel1_Changed() Handles DmsModel1.Changed
        Try
            UpdateCurrentField(2)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.DmsModel1_Changed - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox5_DmsUpdated() Handles DmsTextBox5.DmsUpdated
        Try
            UpdateCurrentField(3)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.DmsTextBox5_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtVatStatus2_DmsChanged() Handles txtVatStatus2.DmsChanged
        Try
            UpdateCurrentField(7)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.txtVatStatus2_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox17_DmsUpdated() Handles DmsTextBox17.DmsUpdated
        Try
            UpdateCurrentField(6)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.DmsTextBox17_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSiv_DmsUpdated() Handles txtSiv.DmsUpdated
        Try
            UpdateCurrentField(9)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.txtSiv_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox16_DmsUpdated() Handles DmsTextBox16.DmsUpdated
        Try
            UpdateCurrentField(5)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.DmsTextBox16_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtRefurbCost_DmsUpdated() Handles txtRefurbCost.DmsUpdated
        Try
            UpdateCurrentField(8)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.txtRefurbCost_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtCustomerPrice_DmsUpdated() Handles txtCustomerPrice.DmsUpdated
        Try
            UpdateCurrentField(10)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.txtCustomerPrice_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtUnderWritten_DmsUpdated() Handles txtUnderWritten.DmsUpdated
        Try
            UpdateCurrentField(15)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.txtUnderWritten_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every change of selection, including ones made in code, goes through PxChange, which applies
    ''' its own guards.
    ''' </summary>
    Private Sub lvwVehicles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwVehicles.SelectedIndexChanged
        Try
            PxChange()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.lvwVehicles_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the collection and the PxDets record. When the list is not empty, the first vehicle
    ''' is loaded into the form.
    ''' </summary>
    Private Sub Init()
        Try
            ' Skips the clear when the caller has not supplied enquiry data. Load clears the
            ' attribute again anyway.
            If Not IsNothing(EnquiryData) Then
                EnquiryData.Replace(65, "")
            End If
            _partExchangeMasterList = New JalriToAdditionalPxCollection(RawData)
            If Not IsNothing(_partExchangeMasterList) Then
                ' An empty collection leaves PxDets blank, ready for the first add. Otherwise
                ' index 1 is shown, though PopulateVehicleList later replaces it with the last
                ' vehicle.
                If _partExchangeMasterList.vehicleCount = 0 Then
                    dms.Record("PxDets").StringVal = String.Empty
                    dmsBtnAddInterface.Focus()
                Else
                    ShowDetails(1)
                End If
                dms.RefreshControls()
            End If

        Catch ex As Exception
            WriteDiagnostics("Error in frmEnquiryMultiPX.Init(): " & ex.Message)
        End Try
    End Sub

#End Region

#Region "User Interface - Form Level"
    ''' <summary>
    ''' The summary labels are display-only. They share a single background colour so they look
    ''' read-only, and any failure is ignored.
    ''' </summary>
    Private Sub ColourStaticLabels()
        WriteDiagnostics("Formatting labels...")
        Try
            lblAppraisalNo.BackColor = _readonlyColour
            lblTotRefurb.BackColor = _readonlyColour
            lblTotSiv.BackColor = _readonlyColour
            lblTotVeh.BackColor = _readonlyColour
            lblTotSettlement.BackColor = _readonlyColour
            lblTotCustPrice.BackColor = _readonlyColour
        Catch
        End Try
    End Sub

    Private Sub HideVehicleAddSection()
        Try
            WriteDiagnostics("Closing Add Vehicle Section [Visual Controls]...")
            ' A height of 0 hides the add group box without removing it. gbPxMain moves up into
            ' the space it leaves.
            gbAdd.Height = 0
            gbPxMain.Top = START_POS_TOP

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Switches between add mode (add box open, list, appraisal and notes groups disabled) and
    ''' browse mode. Focus goes to the first field or to the Add button to match.
    ''' </summary>
    Private Sub SetVehicleAddMode(ByVal EditMode As Boolean)
        WriteDiagnostics("Setting EditMode=" & EditMode.ToString)
        ' Layout is suspended so that the height change and the move of gbPxMain take effect
        ' together.
        Me.SuspendLayout()
        Try
            ' IIf returns Object, so the chosen constant is converted at run time to the Integer
            ' that Height and Top expect.
            gbAdd.Height = IIf(EditMode = True, ADD_BOX_HEIGHT, 0)
            gbPxMain.Top = IIf(EditMode = False, START_POS_TOP, END_POS_TOP)
            ' The groups and buttons are disabled in add mode so the user cannot switch or remove
            ' vehicles before the add is finished or cancelled.
            gbPxMain.Enabled = Not EditMode
            gbQuickAppr.Enabled = Not EditMode
            gbUWNotes.Enabled = Not EditMode
            dmsBtnAddInterface.Enabled = Not EditMode
            dmsBtnRemovePx.Enabled = Not EditMode
        Catch

        End Try
        Me.ResumeLayout()
        If EditMode = False Then
            dmsBtnAddInterface.Focus()
        Else
            DmsTextBox18.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns the first selected item in list order, or Nothing when nothing is selected.
    ''' </summary>
    Private Function GetSelectedVehicle() As ListViewItem
        'Returns the selected ListViewItem (if any selected)
        GetSelectedVehicle = Nothing
        Try
            For Each VehicleInList As ListViewItem In lvwVehicles.Items
                If VehicleInList.Selected = True Then
                    GetSelectedVehicle = VehicleInList
                    Exit For
                End If
            Next
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Fills the total labels from the collection's own totals and returns the vehicle count, which
    ''' PopulateVehicleList uses to decide how many rows to build.
    ''' </summary>
    Private Function ShowVehicleListSummaryTotals() As Integer
        'Adds up all figures for vehicles currently in the list
        'This include both settled & user added PX's
        'Returns total number of vehicles in PxList
        Dim tmpVehicleCount As Integer = 0
        Dim tmpTotalSiv As Double = 0
        Dim tmpTotalRefurb As Double = 0
        Dim tmpTotalSettlement As Double = 0
        Dim tmpTotalCustPrice As Double = 0

        Try
            With _partExchangeMasterList
                ' The count is taken first, so it is still returned even if one of the money
                ' conversions below throws.
                tmpVehicleCount = .vehicleCount
                ' Each total goes through dms.Oconv with the "MR2" mask before it is parsed as a
                ' Double, then it is formatted to two decimal places for display.
                tmpTotalSiv = Double.Parse(dms.Oconv(.totalSiv, "MR2"))
                tmpTotalRefurb = Double.Parse(dms.Oconv(.totalRefurb, "MR2"))
                tmpTotalCustPrice = Double.Parse(dms.Oconv(.totalCustPrice, "MR2"))
                tmpTotalSettlement = Double.Parse(dms.Oconv(.totalSettlementValue, "MR2"))

                lblTotVeh.Text = tmpVehicleCount
                lblTotSiv.Text = tmpTotalSiv.ToString("0.00")
                lblTotRefurb.Text = tmpTotalRefurb.ToString("0.00")
                lblTotCustPrice.Text = tmpTotalCustPrice.ToString("0.00")
                lblTotSettlement.Text = tmpTotalSettlement.ToString("0.00")
            End With
        Catch ex As Exception
            WriteDiagnostics("Error totalling list: " & ex.Message)
        End Try
        Return tmpVehicleCount
    End Function

#End Region

    Private Sub PopulateVehicleList()
        Dim totalVehicles As Integer = 0
        ' Stays True for the whole rebuild. Clearing and selecting items raises
        ' SelectedIndexChanged, and PxChange must skip those events.
        _busyLoadingList = True
        'Loads all additional PX vehicles into the list control
        With lvwVehicles
            WriteDiagnostics("Clearing PX Vehicle ListView control...")
            ' The list is cleared before the totals are read, so a failure later on leaves an
            ' empty list rather than stale rows.
            .Items.Clear()
            .SuspendLayout()
            Try
                If Not IsNothing(_partExchangeMasterList) Then
                    totalVehicles = ShowVehicleListSummaryTotals()
                Else
                    WriteDiagnostics("Called PopulateList() - Master List not Initialised")
                End If
            Catch
            End Try

            ' A count of 0, including when the collection is missing or the totals failed, sends
            ' the form straight into add mode.
            If totalVehicles > 0 Then
                For ctr As Integer = 1 To totalVehicles
                    Try
                        ' Collection indexes run from 1 to the count. A row that fails to build is
                        ' skipped, and the loop goes on to the next.
                        With _partExchangeMasterList.PxVehicle(ctr)
                            Dim Itm As ListViewItem = lvwVehicles.Items.Add(.vehicleRegNo)
                            Itm.ImageIndex = VEHICLE_ICON
                            ' The Tag keeps the collection index, which PxChange and ShowDetails
                            ' read back with Integer.Parse.
                            Itm.Tag = ctr
                            Itm.Selected = True
                        End With
                    Catch
                    End Try

                Next
                ' Loads the last vehicle into PxDets. With three vehicles, ShowDetails(3) shows
                ' the third one.
                ShowDetails(totalVehicles)
                lvwVehicles.ResumeLayout()
                SetVehicleAddMode(False)
                dmsBtnAddInterface.Focus()
            Else
                WriteDiagnostics("No vehicles in master list to show!")
                ' With nothing to show, PxDets is blanked and add mode opens so that the first
                ' vehicle can be entered.
                dms.Record("PxDets").StringVal = String.Empty
                dms.RefreshControls()
                lvwVehicles.ResumeLayout()
                SetVehicleAddMode(True)
                DmsTextBox18.Focus()
            End If
        End With
        ' The guard is released only after the selections and layout changes are finished.
        _busyLoadingList = False
    End Sub

    ''' <summary>
    ''' Compares trimmed, upper-cased text against each list row, so "ab12 " matches a row reading
    ''' "AB12". The main part-exchange registration is not checked here.
    ''' </summary>
    Private Function IsVehicleInList(ByVal VehicleReg As String) As Boolean
        IsVehicleInList = False
        For Each tmpVeh As ListViewItem In lvwVehicles.Items
            Try
                If tmpVeh.Text.ToUpper.Trim.Equals(VehicleReg.ToUpper.Trim) Then
                    Return True
                End If
            Catch
            End Try
        Next
    End Function

    Private Sub AddNewPxVehicleToList()
        ' The registration typed in the add section is PxDets attribute 14.
        Dim NewVrm As String = dms.Data("PxDets", 14).Trim
        ' Set before the list is rebuilt, so that the selection events raised by
        ' PopulateVehicleList return early from PxChange.
        _addingNew = True
        ' A duplicate registration leaves the list unchanged and jumps past the add.
        If IsVehicleInList(NewVrm) Then
            clsDmsData.DmsMsgbox(NewVrm & " has already been added!", MsgBoxStyle.Exclamation, "Add New PX Vehicle")
            DmsTextBox18.Focus()
            GoTo Bailout
        End If

        WriteDiagnostics("Adding new PX vehicle: " & NewVrm)
        Try
            ' Reuses the object built by VrmLookup, including its stored lookup data, only when
            ' its registration matches the typed one case-insensitively. Otherwise a fresh object
            ' is built from PxDets.
            Dim newVehicle As JalriToEnqAdditionalPX = _currentPartExchangeVehicle
            If IsNothing(newVehicle) OrElse String.Compare(newVehicle.vehicleRegNo, NewVrm, True) <> 0 Then
                newVehicle = BuildPXObject()
            End If
            ' An exception from the add is not caught here, so it reaches the click handler's
            ' catch. The Finally block still clears the flag.
            _partExchangeMasterList.AddVehicle(newVehicle)
            ' Rebuilding the list recalculates the totals, selects the last row and leaves add
            ' mode.
            PopulateVehicleList()
        Finally
            _addingNew = False
        End Try
' Reached both after a normal add and from the duplicate check, so the flag is always cleared on
' exit.
Bailout:
        _addingNew = False
    End Sub

    Private Sub RemovePxVehicleFromList()
        Dim rmvRegNo As String = String.Empty
        Dim SelectedVehicle As ListViewItem

        ' Removal works on the first selected row. Its text (the registration) is used to find the
        ' vehicle in the collection.
        SelectedVehicle = GetSelectedVehicle()
        WriteDiagnostics("Removing vehicle from list...")
        If Not IsNothing(SelectedVehicle) Then
            WriteDiagnostics("Vehicle Selected: VRM=" & SelectedVehicle.Text & " ListIndex=" & SelectedVehicle.Tag)
            Dim myVehicle As JalriToEnqAdditionalPX = _partExchangeMasterList.PxVehicle(SelectedVehicle.Text)
            If Not IsNothing(myVehicle) Then
                rmvRegNo = "Are you sure you want to remove vehicle " & myVehicle.vehicleRegNo & " "
                ' When the vehicle carries an appraisal number, the prompt warns that its full
                ' appraisal data will be lost as well.
                If myVehicle.appraisalNumber.Length > 0 Then
                    rmvRegNo = rmvRegNo & "(and lose the full appraisal data) from the list?"
                Else
                    rmvRegNo = rmvRegNo & "from the list?"
                End If
                If clsDmsData.DmsMsgbox(rmvRegNo, MsgBoxStyle.YesNo, "Confirm Deletion") = vbYes Then
                    WriteDiagnostics("Performing Vehicle Removal")
                    ' Removes the vehicle by registration, then rebuilds the list so that Tags are
                    ' renumbered and the totals are recalculated.
                    _partExchangeMasterList.RemoveVehicle(myVehicle.vehicleRegNo)
                    PopulateVehicleList()
                Else
                    WriteDiagnostics("Vehicle Removal Aborted!")
                End If
            Else
                WriteDiagnostics("Unable to find VRM in master list: " & SelectedVehicle.Text)
            End If
        Else
            WriteDiagnostics("No vehicle selected!")
        End If

    End Sub

    Private Function CheckVrm() As String
        'Returns upper-trimmed registration number from form
        'Quits if rego already used in current enquiry (including main MasterList)
        Dim MyVrm As String = String.Empty
        Dim NewVrm As String = String.Empty

        ' With no PxDets record, the jump goes to NullReturn and Nothing is returned. All other
        ' paths end at the Return NewVrm above that label.
        If dms.RecordExists("PxDets") Then MyVrm = dms.Data("PxDets", 14).Trim Else GoTo NullReturn

        If MyVrm.Length > 0 Then
            Dim qMsg As String = String.Empty
            ' The typed registration is compared in upper case against the main part-exchange
            ' registration, so a vehicle cannot be both the main and a secondary part-exchange.
            If MyVrm.ToUpper.Equals(MainPxReg.ToUpper.Trim) Then
                'Check for duplicate entries of part-ex reg (both upper case)
                clsDmsData.DmsMsgbox("This vehicle has alreadybeen added as the primary part-exchange on the main Enquiry form!", MsgBoxStyle.Exclamation, "Add New PX Vehicle")
            ElseIf IsVehicleInList(MyVrm.ToUpper) Then
                clsDmsData.DmsMsgbox("This vehicle has already been added to the secondary part-exchange list!", MsgBoxStyle.Exclamation, "Add New PX Vehicle")
            Else
                ' Only a registration that passes both duplicate checks is returned, in upper
                ' case. Every other path returns an empty string.
                NewVrm = MyVrm.ToUpper
            End If
        Else
            'No rego number
            WriteDiagnostics("No VRM number entered by user!")
            clsDmsData.DmsMsgbox("Please enter registration number!", MsgBoxStyle.Exclamation, "Add New PX Vehicle")
        End If
        Return NewVrm
NullReturn:
        WriteDiagnostics("Unable to determine base data object in Dms.Data('PxDets')")
        Return Nothing
    End Function

    Private Sub VrmLookup()
        Dim Hpi As New MinoZa.Hpi
        ' CheckVrm shows its own message for an empty or duplicate registration and returns an
        ' empty string, so no lookup is made.
        Dim CheckedVrm As String = CheckVrm()
        Dim makeModelString As String = String.Empty

        If CheckedVrm.Length > 0 Then

            If Not IsNothing(Hpi) Then
                WriteDiagnostics("Performing VRM lookup, reg: " & CheckedVrm)
                Try
                    Hpi.DescriptiveCheck(CheckedVrm, True, True)
                    'Populate vehicle model data into record...
                    dms.CreateRecordOnly("HpiVehicle")
                    ' The lookup result is built as a record keyed by "tmp" plus the machine name,
                    ' then copied into the HpiVehicle record.
                    dms.Record("HpiVehicle") = Hpi.BuildCustomerRecord("tmp" & System.Environment.MachineName)
                    ' Attribute 1 holds make and model as separate values. Joining them with "."
                    ' turns values "FORD" and "FOCUS" into "FORD.FOCUS", the same form
                    ' BuildPXObject produces.
                    Dim MakeModelArray() As String = dms.Data("HpiVehicle", 1).Split(clsDmsData.VM)
                    makeModelString = String.Join(".", MakeModelArray)
                    dms.Data("PxDets", 17) = makeModelString
                    WriteDiagnostics("Make & Model: " & makeModelString)
                    Try
                        ' The new object takes the checked registration, the joined make and
                        ' model, value 2 of attribute 13 and attribute 3 of the lookup record.
                        _tempPartExchangeVehicle = New JalriToEnqAdditionalPX(CheckedVrm, makeModelString, dms.Data("HpiVehicle", 13, 2), dms.Data("HpiVehicle", 3))
                        With _tempPartExchangeVehicle
                            If Not IsNothing(Hpi.QualaVelData) Then
                                .SetVehicleData(Hpi.QualaVelData)
                            End If
                            ' The whole lookup record is kept on the vehicle, because
                            ' FullAppraisal later passes HpiData to the appraisal form.
                            .HpiData = dms.Record("HpiVehicle")
                            .SetMakeModel(makeModelString)
                            .SetVIN(dms.Data("HpiVehicle", 7, 1))
                            .SetEngineNo(dms.Data("HpiVehicle", 9))
                            Hpi = Nothing
                            dms.RefreshControls()
                            ' Making the looked-up object current means later field edits are
                            ' written into it, and AddNewPxVehicleToList reuses it when the
                            ' registration still matches.
                            _currentPartExchangeVehicle = _tempPartExchangeVehicle
                            dmsBtnAddVehicleToList.Focus()
                        End With
                    Catch ex As Exception
                        WriteDiagnostics("Error creating temporary Part-Ex Vehicle: " & ex.Message)
                    End Try
                Catch ex As Exception
                    WriteDiagnostics("Error in MinoZa.Hpi.DescriptiveCheck(): " & ex.Message)
                End Try
            Else
                WriteDiagnostics("Unable to instantiate MinoZa Object")
                Exit Sub
            End If
        Else
            Hpi = Nothing
            DmsTextBox18.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Builds a new vehicle object from PxDets attributes 1 to 18, one setter per attribute. It
    ''' returns Nothing if any step throws.
    ''' </summary>
    Private Function BuildPXObject() As JalriToEnqAdditionalPX
        BuildPXObject = Nothing

        WriteDiagnostics("Building PX Class Object from dms.Record('PxDets')...")

        Try
            ' The constructor receives registration (14), make and model (2), registration date
            ' (3) and colour (6). The setters below then apply every field, including those.
            BuildPXObject = New JalriToEnqAdditionalPX(dms.Data("PxDets", 14), dms.Data("PxDets", 2), dms.Data("PxDets", 3), dms.Data("PxDets", 6))

            BuildPXObject.SetVehicleType(dms.Data("PxDets", 1))
            ' Value and subvalue marks in make and model become "." so the stored string is flat.
            BuildPXObject.SetMakeModel(dms.Data("PxDets", 2).Replace(clsDmsData.VM, ".").Replace(clsDmsData.SVM, "."))
            BuildPXObject.SetRegDate(dms.Data("PxDets", 3))
            BuildPXObject.SetMileage(dms.Data("PxDets", 4))
            BuildPXObject.SetMOTExpiry(dms.Data("PxDets", 5))
            BuildPXObject.SetColour(dms.Data("PxDets", 6))
            BuildPXObject.SetVATStatus(dms.Data("PxDets", 7))
            BuildPXObject.SetReconCost(dms.Data("PxDets", 8))
            BuildPXObject.SetTradePrice(dms.Data("PxDets", 9))
            BuildPXObject.SetCustPrice(dms.Data("PxDets", 10))
            BuildPXObject.SetSettlementFinanceCompany(dms.Data("PxDets", 11))
            BuildPXObject.SetSettlementValue(dms.Data("PxDets", 12))
            BuildPXObject.SetFinanceSettlemetAgreeNo(dms.Data("PxDets", 13))
            BuildPXObject.SetRegNumber(dms.Data("PxDets", 14))
            BuildPXObject.SetUnderWritingNotes(dms.Data("PxDets", 15))
            BuildPXObject.SetAppraisalID(dms.Data("PxDets", 16))
            BuildPXObject.SetVIN(dms.Data("PxDets", 17))
            BuildPXObject.SetEngineNo(dms.Data("PxDets", 18))
        Catch ex As Exception
            WriteDiagnostics("Unable to create PX Object from DmsData: " & ex.Message)
        End Try
    End Function

    Private Sub PopulatePxRecord(ByVal IndexNumber As Integer)
        'Extracts data from passed object, encapsulating in 'PxDets' data object
        'Sets passed myVehicle argument as current in memory
        WriteDiagnostics("Extracting form values from PX Object IndexNo: " & IndexNumber)
        Try
            ' Only indexes from 1 to vehicleCount load a vehicle. Zero or anything out of range
            ' blanks PxDets instead.
            If IndexNumber > 0 And IndexNumber <= _partExchangeMasterList.vehicleCount Then
                'Populate current record with selected vehicle data
                Dim myVehicle As JalriToEnqAdditionalPX
                myVehicle = _partExchangeMasterList.PxVehicle(IndexNumber)
                WriteDiagnostics("Populating form...")
                ' The vehicle's record string keeps its fields as subvalues. Turning them into
                ' attribute marks lets PxDets attribute n hold field n. AppraisalBackFill does the
                ' reverse.
                dms.Record("PxDets").StringVal = myVehicle.pxRecordString.Replace(clsDmsData.SVM, clsDmsData.AM)
                lblAppraisalNo.Text = myVehicle.appraisalNumber


            Else
                'just clear the PxDets file
                WriteDiagnostics("Clearing form (invalid index number)")
                ' Also reached when nothing valid is selected, leaving the editing fields empty.
                dms.Record("PxDets").StringVal = String.Empty
            End If
            dms.RefreshControls()
        Catch
        End Try
    End Sub

    Private Sub PxChange()
        'A substitute for the MascotType ControlPickItemChanged event
        'Save the current vehicle (to the master list) & call for the next vehicle to be shown
        WriteDiagnostics("PxChange event invoked")
        ' The add in progress rebuilds the list itself, so the save and load below would act on
        ' the wrong record.
        If _addingNew Then
            'triggered by clsAdditionalPxVehicleList introducing another vehicle to the list
            WriteDiagnostics("Exiting PxChange (Add New Vehicle in progress)")
            Exit Sub
        End If


        ' PxChange raises further selection changes itself, so the flag stops those from
        ' re-entering.
        If _busyLoadingList = False Then
            _busyLoadingList = True
            ' The save must run before PopulateVehicleList or ShowDetails overwrites PxDets. At
            ' this point PxDets still holds the previously shown vehicle, and that is what gets
            ' written back.
            UpdateCurrent()
            Try
                WriteDiagnostics("Obtaining selected vehicle from list view control...")
                Dim selectedItem As ListViewItem = GetSelectedVehicle()
                If Not IsNothing(selectedItem) Then
                    ' The Tag of the newly selected row gives the collection index. A parse
                    ' failure or no selection leaves 0, and the form is not reloaded.
                    _currIndex = Integer.Parse(selectedItem.Tag)
                    WriteDiagnostics("Setting current index to " & _currIndex)
                Else
                    WriteDiagnostics("Unable to determine selected vehicle index number")
                    _currIndex = 0
                End If
            Catch
                _currIndex = 0
            End Try

            If _currIndex > 0 Then
                ShowDetails()
            End If
            _busyLoadingList = False
        Else
            WriteDiagnostics("Skipping PxChange (recursive call avoided)")
        End If

        ' This runs even when the guard skipped the work, so the Remove button follows whether the
        ' list has any rows.
        dmsBtnRemovePx.Enabled = lvwVehicles.Items.Count > 0
    End Sub

    Private Sub UpdateCurrent()
        'Updates the current vehicle to the collection
        Try
            Dim myPxVehicle As JalriToEnqAdditionalPX
            ' Rebuilds the shown vehicle entirely from PxDets. If BuildPXObject returns Nothing,
            ' the next line throws and the update is silently skipped.
            myPxVehicle = BuildPXObject()
            WriteDiagnostics("Sending updated PX object to main collection: " & myPxVehicle.vehicleRegNo)
            _partExchangeMasterList.UpdateVehicle(myPxVehicle)
        Catch

        End Try

    End Sub

    Private Sub UpdateCurrentField(ByVal FieldNumber As Integer)
        'Updates the current vehicle object field
        If Not IsNothing(_currentPartExchangeVehicle) Then
            'Populate only the required field
            Try
                With _currentPartExchangeVehicle
                    ' Case numbers match the PxDets attribute positions used in BuildPXObject.
                    ' Unlike BuildPXObject, case 2 passes make and model through without replacing
                    ' value marks.
                    Select Case FieldNumber
                        Case 1 : .SetVehicleType(dms.Data("PxDets", 1))
                        Case 2 : .SetMakeModel(dms.Data("PxDets", 2))
                        Case 3 : .SetRegDate(dms.Data("PxDets", 3))
                        Case 4 : .SetMileage(dms.Data("PxDets", 4))
                        Case 5 : .SetMOTExpiry(dms.Data("PxDets", 5))
                        Case 6 : .SetColour(dms.Data("PxDets", 6))
                        Case 7 : .SetVATStatus(dms.Data("PxDets", 7))
                        Case 8 : .SetReconCost(dms.Data("PxDets", 8))
                        Case 9 : .SetTradePrice(dms.Data("PxDets", 9))
                        Case 10 : .SetCustPrice(dms.Data("PxDets", 10))
                        Case 11 : .SetSettlementFinanceCompany(dms.Data("PxDets", 11))
                        Case 12 : .SetSettlementValue(dms.Data("PxDets", 12))
                        Case 13 : .SetFinanceSettlemetAgreeNo(dms.Data("PxDets", 13))
                        Case 14 : .SetRegNumber(dms.Data("PxDets", 14))
                        Case 15 : .SetUnderWritingNotes(dms.Data("PxDets", 15))
                        Case 16 : .SetAppraisalID(dms.Data("PxDets", 16))
                        Case 17 : .SetVIN(dms.Data("PxDets", 17))
                        Case 18 : .SetEngineNo(dms.Data("PxDets", 18))

                    End Select
                End With

            Catch ex As Exception
                WriteDiagnostics("Error updating current PX object field: " & ex.Message)
                WriteDiagnostics("FieldNumber=" & FieldNumber)
            End Try

        Else
            WriteDiagnostics("Current PX Object not initialised")
        End If
    End Sub

    ''' <summary>
    ''' Loads the vehicle at a given collection index into PxDets and makes that vehicle the target
    ''' of later field edits.
    ''' </summary>
    Private Sub ShowDetails(ByVal ItemNumber As Integer)
        'ItemNumber represents the index number of the item in the master list array
        WriteDiagnostics("Showing details by index number: " & ItemNumber)
        Try
            PopulatePxRecord(ItemNumber)

            Dim SelectedVehicle As JalriToEnqAdditionalPX
            ' If the index is out of range, PopulatePxRecord has already blanked PxDets. Any error
            ' here is swallowed and the current vehicle stays as it was.
            SelectedVehicle = _partExchangeMasterList.PxVehicle(ItemNumber)
            WriteDiagnostics("Assigning current PX object with " & SelectedVehicle.vehicleRegNo)
            _currentPartExchangeVehicle = SelectedVehicle
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as ShowDetails(ItemNumber), but takes the index from the selected row's Tag.
    ''' </summary>
    Private Sub ShowDetails()
        'Populates the items object from the vehicle selected in list control
        Dim SelectedVehicle As JalriToEnqAdditionalPX
        Dim SelectedItem As ListViewItem
        Dim itemIndex As Integer = 0

        WriteDiagnostics("Attempting to show details by selected vehicle...")

        SelectedItem = GetSelectedVehicle()

        If Not IsNothing(SelectedItem) Then
            WriteDiagnostics("Selected vehicle index number: " & SelectedItem.Tag)
            Try
                ' A Tag that will not parse leaves the index at 0, so PopulatePxRecord blanks
                ' PxDets.
                itemIndex = Integer.Parse(SelectedItem.Tag)
            Catch
            End Try
            WriteDiagnostics("Populating form for vehicle " & SelectedItem.Text)
            PopulatePxRecord(itemIndex)
            WriteDiagnostics("Assigning curren PX Object with vehicle " & SelectedItem.Text)
            _currentPartExchangeVehicle = _partExchangeMasterList.PxVehicle(itemIndex)

        Else
            WriteDiagnostics("Unable to determine selected vehicle")
        End If
    End Sub

    ''' <summary>
    ''' Copies the quick-appraisal figures into the appraisal form's properties. Each assignment has
    ''' its own Try, so one bad value does not stop the rest.
    ''' </summary>
    Private Sub AppraisalBackFill(ByRef appraisalForm As frmAppraisal)
        'Populates the appraisal form with data from the data entry form
        'Once complete, sends the line data back to the Px Add/Edit form
        WriteDiagnostics("Populating Appraisal Form with Quick-Appraisal data...")

        With appraisalForm
            Try : .SIV = dms.Data("PxDets", 9) : Catch : End Try
            Try : .Refurb = dms.Data("PxDets", 8) : Catch : End Try
            Try : .CustPrice = dms.Data("PxDets", 10) : Catch : End Try
            Try : .Mileage = dms.Data("PxDets", 4) : Catch : End Try
            Try : .VehColour = dms.Data("PxDets", 6) : Catch : End Try
            Try : .MotExp = dms.Data("PxDets", 5) : Catch : End Try
            Try : .RegDate = dms.Data("PxDets", 3) : Catch : End Try
            ' The full record is passed with attribute marks turned back into subvalue marks, the
            ' same layout as a vehicle's pxRecordString.
            Try : .MultiPxData = dms.Record("PxDets").StringVal.Replace(clsDmsData.AM, clsDmsData.SVM) : Catch : End Try
        End With
    End Sub

    ''' <summary>
    ''' Opens the full appraisal form for the vehicle shown, then copies the resulting figures back
    ''' into PxDets, the vehicle object and the collection.
    ''' </summary>
    Private Sub FullAppraisal()
        'Performs a full appraisal
        'Uses temporary MultiPx enquiry array data to populate appraisal form
        Dim SelectedVRM As String = String.Empty
        Dim selectedPX As JalriToEnqAdditionalPX = Nothing
        ' Needs a registration in PxDets and a matching vehicle in the collection. Otherwise it
        ' returns without opening anything.
        If dms.RecordExists("PxDets") Then SelectedVRM = dms.Data("PxDets", 14)
        If SelectedVRM.Length = 0 Then Exit Sub

        dms.CreateRecordOnly("tmpPx")

        Try
            selectedPX = _partExchangeMasterList.PxVehicle(SelectedVRM)
        Catch
        End Try

        If IsNothing(selectedPX) Then Exit Sub
        Dim frmAppraisal As frmAppraisal
        Dim strNewAppraisalID As String
        Dim iPosn As Integer
        ' When the checkbox is ticked, any appraisal ID from the quick appraisal is discarded in
        ' both PxDets and the enquiry, so the appraisal form starts without one.
        If DmsCheckBox1.Checked = True Then
            'If we  are clearing the appraisal data passed by quick appraisal we are setting field 16 to a zero length string
            dms.Data("PxDets", 16) = ""
            'And then we are setting the appraisal id in the main data enquiry form to zero length string
            EnquiryData.Replace(65, "")
        Else
            'here we are working out the appraisal no which we don't get passed as a parameter because the reg is used from main enquiry which
            'doesn't know it because the appraisal ID is in sub-bits of the data
            'which VRM do we need to find?
            'set the record tmpPx to the persistent data as a temp variable
            dms.CreateRecordOnly("tmpPx")
            dms.Record("tmpPx") = EnquiryData  'Read the persistent variable from the calling form
            dms.CreateRecordOnly("pxsRecord")
            ' Attribute 66 of the enquiry holds one value per part-exchange, with the registration
            ' in subvalue 14 and the appraisal ID in subvalue 16.
            Dim pxCount As Integer = dms.Dcount("tmpPx", 66)
            Dim pxList As String = dms.Data("tmpPx", 66)
            For i As Integer = 1 To pxCount
                ' The registrations are gathered as values of pxsRecord attribute 1, so Locate can
                ' find the position of the selected registration.
                dms.Data("pxsRecord", 1, i) = dms.Data("tmpPx", 66, i, 14)
            Next

            'and then here we locate which position has the registration of the vehicle we are using in the multipx dialog
            iPosn = dms.Locate("pxsRecord", SelectedVRM, 1)
            'now we can add the appraisal no
            selectedPX.SetAppraisalID(dms.Data("tmpPx", 66, iPosn, 16))

            'set the main record - this is for the main enquiry detail- whatever it is - the first time it will be a quotation number - then
            'it is replacing that with the appraisalid
            strNewAppraisalID = selectedPX.appraisalNumber
            ' The appraisal ID found at the Locate position is written to attribute 65. For
            ' example, if attribute 66 holds values with registrations REG1 and REG2 and REG2 is
            ' selected, Locate gives 2 and subvalue 16 of value 2 is used. The Closing handler
            ' later replaces attribute 65 with MainAppraisalID.
            EnquiryData.Replace(65, strNewAppraisalID)
            If strNewAppraisalID.Length > 0 Then
                dms.Data("PxDets", 16) = strNewAppraisalID
            End If
        End If
        ' The constructor is outside the Try, so a failure here reaches btnAppraisal_Click's catch
        ' and nothing is copied back.
        frmAppraisal = New frmAppraisal(selectedPX.HpiData, SalesManData, CustomerData, EnquiryNumber, EnquiryData, selectedPX.vehicleData, True)

        Try
            ' Both the whole PxDets record and the individual back-filled figures are handed over
            ' before the modal dialog opens.
            frmAppraisal.VehicleDataPlus = dms.Record("PxDets")
            frmAppraisal.SalesmanagerFlag = MgrFlag
            AppraisalBackFill(frmAppraisal)
            frmAppraisal.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("Error with Aprraisal Form: " & ex.Message)
        End Try

        'The dimension values in memory populated with appraisal figs
        'Transfer minimum values back to PxDets (main appraisal figures)
        dms.CreateRecordOnly("Appraisal")
        ' When the form produced no appraisal record, the PxDets fields below are filled from the
        ' newly created Appraisal record.
        If IsNothing(frmAppraisal.Appraisal) = False Then
            dms.Record("Appraisal") = frmAppraisal.Appraisal
        End If
        dms.Data("PxDets", 1) = dms.Data("Appraisal", 10)     'Vehicle Type
        dms.Data("PxDets", 2) = dms.Data("Appraisal", 11).Replace(clsDmsData.VM, ".").Replace(clsDmsData.SVM, ".")    'Make/Model
        dms.Data("PxDets", 3) = dms.Data("Appraisal", 18)     'Reg Date
        dms.Data("PxDets", 4) = dms.Data("Appraisal", 24)     'Mileage
        dms.Data("PxDets", 5) = dms.Data("Appraisal", 21)     'MOT Expiry
        dms.Data("PxDets", 6) = dms.Data("Appraisal", 13)     'Vehicle Colour
        dms.Data("PxDets", 8) = dms.Data("Appraisal", 205)    'Recond Cost
        dms.Data("PxDets", 9) = dms.Data("Appraisal", 92)     'Trade Value
        dms.Data("PxDets", 10) = dms.Data("Appraisal", 94)    'Customer Price
        dms.Data("PxDets", 12) = dms.Data("Appraisal", 87)    'Settlement Value
        dms.Data("PxDets", 14) = dms.Data("Appraisal", 12)    'PX Reg No (again - doesn't change)
        dms.Data("PxDets", 16) = frmAppraisal.AppraisalNumber     'Appraisal No
        ' Pushes the new appraisal number into the current vehicle object. UpdateCurrent then
        ' rebuilds the vehicle from the whole PxDets record and stores it in the collection, and
        ' the totals are refreshed to match.
        UpdateCurrentField(16)
        dms.RefreshControls()
        lblAppraisalNo.Text = frmAppraisal.AppraisalNumber
        UpdateCurrent()
        ShowVehicleListSummaryTotals()
        Try
            ' The dialog is disposed only after its Appraisal and AppraisalNumber values have been
            ' read.
            frmAppraisal.Dispose()
            frmAppraisal = Nothing
        Catch
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Closing raises the Closing event, which restores attribute 65 of EnquiryData.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryMultiPX.vb_btnClose.Click - Error:" & ex.Message)
        End Try
    End Sub

End Class
