' Loads one customer vehicle into the shared dms "Vehicle" record, fills the form from it, and
' writes some control state back into the same fields. Both constructors set the customer id and
' registration, then call ReadRecord, which finds, creates or reads the record and keeps a
' "VehicleBak" copy of its string. Make and model are read after that. PopulateData then fills the
' controls, contract flags and service alerts, and appends manufacturer tabs. The Save methods
' write to the same field positions that the Populate methods read, so the two must stay in step.
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports DmsImages
Imports DevExpress.XtraTab
Imports DorleVo
Imports DmsObjects
Imports DevExpress.Utils
Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase
    Private WithEvents frmReplaceVehicle As frmCustomerReplaceVehicle
    ''' <summary>
    ''' Supplies the extra tab pages that PopulateData appends for the current Vehicle record.
    ''' </summary>
    Private WithEvents ManInterfaces As New DmsManufacturerInterfaces.Interfaces

    ''' <summary>
    ''' Make and model come from values 1 and 2 of field 1, read right after ReadRecord, so they
    ''' hold the values as loaded.
    ''' </summary>
    Private _vehicleMake As String = ""
    Private _vehicleModel As String = ""
    Private _hpi As New MinoZa.Hpi

    Dim _historyPopulated As Boolean = False
    Dim _appraisalsPopulated As Boolean = False
    Dim _hasCheckedReg As Boolean = False
    ''' <summary>
    ''' Set only when a constructor receives Standalone = True, which also shows the standalone Save
    ''' and Cancel buttons.
    ''' </summary>
    Dim _IsStandalone As Boolean = False

    Public Sub New(ByVal CustId As String, ByVal RegNo As String, Optional Standalone As Boolean = False)
        InitializeComponent()
        _customerId = CustId
        _regNumN = RegNo
        ' ReadRecord must run before make and model are read, because it replaces the whole
        ' Vehicle record.
        ReadRecord()
        _vehicleMake = dms.data("Vehicle", 1, 1, 0)
        _vehicleModel = dms.data("Vehicle", 1, 2, 0)
        ' When the record has no registration, the requested one is written in. If ReadRecord
        ' cleared _regNumN because nothing matched, this writes an empty string.
        If dms.data("Vehicle", 2, 0, 0) = "" Then
            dms.data("Vehicle", 2, 0, 0) = _regNumN
        End If
        _motCheckService = New MotCheck()
        _serviceHistory = New JalriToServiceHistory
        If Standalone Then
            _IsStandalone = True
            BtnSaveStandalone.Visible = True
            BtnCancelStandalone.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Sets _isNewCustomer before ReadRecord, because ReadRecord uses it to decide whether an
    ''' unmatched registration is kept or cleared. The other constructor leaves it False.
    ''' </summary>
    Public Sub New(ByVal customerId As String, ByVal registrationNumber As String, ByVal isNewCustomer As Boolean, Optional Standalone As Boolean = False)
        InitializeComponent()
        _isNewCustomer = isNewCustomer
        _customerId = customerId
        _regNumN = registrationNumber
        ReadRecord()
        _vehicleMake = dms.data("Vehicle", 1, 1, 0)
        _vehicleModel = dms.data("Vehicle", 1, 2, 0)
        If dms.data("Vehicle", 2, 0, 0) = "" Then
            dms.data("Vehicle", 2, 0, 0) = _regNumN
        End If
        _motCheckService = New MotCheck()
        _serviceHistory = New JalriToServiceHistory
        If Standalone Then
            _IsStandalone = True
            BtnSaveStandalone.Visible = True
            BtnCancelStandalone.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each value i of field 86 becomes one row. Subvalue 1, read as a date, is the row text, and
    ''' subvalues 2 to 4 become subitems. A row that throws is skipped by the inner Catch, and the
    ''' remaining rows still load.
    ''' </summary>
    Private Sub ShowServiceAlerts()
        Try
            Dim count = dms.Dcount("Vehicle", 86, 0)

            For i = 1 To count
                Try
                    Dim listItem As New ListViewItem(dms.dataDate("Vehicle", 86, i, 1))
                    For j = 2 To 4
                        listItem.SubItems.Add(dms.data("Vehicle", 86, i, j))
                    Next
                    lvwServiceAlerts.Items.Add(listItem)
                Catch
                End Try
            Next
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.ShowServiceAlerts - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Row k is written back to value k of field 86. Subitem n-1 goes to subvalue n, because
    ''' SubItems(0) is the row text, which goes to subvalue 1 as a date.
    ''' </summary>
    Private Sub SaveServiceAlerts()
        Try
            Dim fileIndex = 0
            For Each item As ListViewItem In lvwServiceAlerts.Items
                fileIndex += 1
                dms.dataDate("Vehicle", 86, fileIndex, 1) = item.Text
                For n = 2 To 4
                    dms.data("Vehicle", 86, fileIndex, n) = item.SubItems(n - 1).Text
                Next
            Next
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.SaveServiceAlerts - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Sub ReorderTabControls()
        '| The following code checks the order of the tabcontrols and corrects if necessary.
        '| It removes any tabs that may need to be located at the end of the tab list when dynamically adding them.
        Try
            Dim listToMove As New Microsoft.VisualBasic.Collection()
            Dim tab As XtraTabPage
            For Each tab In TabControl1.TabPages
                If tab.Name = tbPageServiceAlerts.Name Then
                    listToMove.Add(tab)
                End If
                If tab.Name = tabPageAuthorisation.Name Then
                    listToMove.Add(tab)
                End If

                If tab.Name = tabPageGenricNotes.Name Then
                    listToMove.Add(tab)
                End If
            Next
            ' Tabs are removed and re-added in the order found, so these three move to the end and
            ' keep their order, e.g. A, Alerts, B, Notes becomes A, B, Alerts, Notes.
            For Each tab In listToMove
                TabControl1.TabPages.Remove(tab)
            Next
            For Each tab In listToMove
                TabControl1.TabPages.Add(tab)
            Next
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.ReorderTabControls - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub SaveContractPlanFlags()
        Try
            ' The ten checkboxes map to values 1 to 10 of field 84 as "1" or "0".
            dms.data("Vehicle", 84, 1, 0) = IIf(chkScheduledServicing.Checked, "1", "0")

            dms.data("Vehicle", 84, 2, 0) = IIf(chkRepairsAndMaintenance.Checked, "1", "0")

            dms.data("Vehicle", 84, 3, 0) = IIf(chkSafetyInspection.Checked, "1", "0")

            dms.data("Vehicle", 84, 4, 0) = IIf(chkPreparationForMOT.Checked, "1", "0")

            dms.data("Vehicle", 84, 5, 0) = IIf(chkRoadTax.Checked, "1", "0")

            dms.data("Vehicle", 84, 6, 0) = IIf(chkTyres.Checked, "1", "0")

            dms.data("Vehicle", 84, 7, 0) = IIf(chkPuncturesDamage.Checked, "1", "0")

            dms.data("Vehicle", 84, 8, 0) = IIf(chkBodyMaintenance.Checked, "1", "0")

            dms.data("Vehicle", 84, 9, 0) = IIf(chkReplacementVehicles.Checked, "1", "0")

            dms.data("Vehicle", 84, 10, 0) = IIf(chkCollectionDelivery.Checked, "1", "0")

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.SaveContractPlanFlags - Error: {ex.Message}", Nothing)
        End Try

    End Sub
    Private Sub PopulateContractPlanFlags()
        Try
            ' Any stored value other than "1", including an empty one, leaves the box unchecked.
            chkScheduledServicing.Checked = (dms.data("Vehicle", 84, 1, 0) = "1")
            chkRepairsAndMaintenance.Checked = (dms.data("Vehicle", 84, 2, 0) = "1")
            chkSafetyInspection.Checked = (dms.data("Vehicle", 84, 3, 0) = "1")
            chkPreparationForMOT.Checked = (dms.data("Vehicle", 84, 4, 0) = "1")
            chkRoadTax.Checked = (dms.data("Vehicle", 84, 5, 0) = "1")
            chkTyres.Checked = (dms.data("Vehicle", 84, 6, 0) = "1")
            chkPuncturesDamage.Checked = (dms.data("Vehicle", 84, 7, 0) = "1")
            chkBodyMaintenance.Checked = (dms.data("Vehicle", 84, 8, 0) = "1")
            chkReplacementVehicles.Checked = (dms.data("Vehicle", 84, 9, 0) = "1")
            chkCollectionDelivery.Checked = (dms.data("Vehicle", 84, 10, 0) = "1")
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.PopulateContractPlanFlags - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub ReadRecord()
        Try
            ' With a registration, a temporary Ncus record carries the customer id in field 1 and
            ' the registration in field 2 to WIN.FIND.VEHICLE, and the result replaces the Vehicle
            ' record.
            If _regNumN <> "" Then
                dms.CreateRecordOnly("Vehicle")
                dms.CreateRecordOnly("Ncus")
                dms.data("Ncus", 1, 0, 0) = _customerId

                dms.data("Ncus", 2, 0, 0) = _regNumN                     '| Registration Number
                dms.record("Vehicle") = dms.CallProg("WIN.FIND.VEHICLE", dms.record("Ncus"))

                ' An empty field 1 means no vehicle was found, so a blank record is made. Exit Sub
                ' then skips the derived date, the backup copy, the HPI caption and the keeper,
                ' stolen and scrapped labels below.
                If dms.data("Vehicle", 1, 0, 0) = "" Then
                    dms.CreateRecordOnly("Vehicle")
                    If _isNewCustomer Then
                        dms.data("Vehicle", 2, 0, 0) = _regNumN
                    Else
                        _regNumN = ""
                    End If
                    Exit Sub
                End If

            Else
                'Create Vehicle From Database
                CreateRecordFromDatabase()
            End If


            ' Value 3 of field 20 becomes the numeric date in 13.1 plus the months in 16.1 turned
            ' into days. For example, 36 months gives 36 / 12 * 365 = 1095 days. Any conversion
            ' error is ignored.
            If dms.data("Vehicle", 13, 1, 0) <> "" AndAlso dms.data("Vehicle", 16, 0, 0) <> "" Then
                Try
                    dms.datanumeric("Vehicle", 20, 3, 0) = (dms.datanumeric("Vehicle", 13, 1, 0) + (dms.datanumeric("Vehicle", 16, 1, 0) / 12) * 365)
                Catch
                End Try
            End If

            '| Create a vehicle backup record
            dms.CreateRecordOnly("VehicleBak")
            ' The backup is taken after the derived date is set, so it includes that value.
            dms.record("VehicleBak").StringVal = dms.record("Vehicle").StringVal

            If dms.data("Vehicle", 43, 0, 0) = "6" Then
                btnHpi.Text = "Update"
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.ReadRecord - Error: {ex.Message}", Nothing)
        End Try

        ' These checks sit outside the Try, so they still run after an error logged above. Each
        ' label shows when its value of field 20 is present and its subvalue 1 is above zero.
        If dms.data("Vehicle", 20, 25, 0) <> "" AndAlso dms.data("Vehicle", 20, 25, 1) > 0 Then
            lblKeeperChange.Visible = True
        End If

        If dms.data("Vehicle", 20, 26, 0) <> "" AndAlso dms.data("Vehicle", 20, 26, 1) > 0 Then
            lblStolen.Visible = True
        End If

        If dms.data("Vehicle", 20, 27, 0) <> "" AndAlso dms.data("Vehicle", 20, 27, 1) > 0 Then
            lblScrapped.Visible = True
        End If

    End Sub
    Private Sub CreateRecordFromDatabase()
        ' Reads CUSTOMERS.VEHICLES keyed by customer id with CreateAlways. If 37.1 is "1", the
        ' loaded data is replaced by a blank record.
        dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", _customerId, DorleVo.clsDmsData.ReadAction.CreateAlways)
        If dms.data("Vehicle", 37, 1, 0) = "1" Then
            dms.CreateRecordOnly("Vehicle")
        End If
    End Sub

    Private Sub CheckNextPmiDate()
        Dim Weeks As Integer = 0
        ' When both 20.17 and 20.18 are present, nothing changes. Otherwise an empty interval in
        ' 20.19 defaults to 6 weeks. The date is only worked out when both fields are empty.
        If dms.data("Vehicle", 20, 17, 0) <> "" And dms.data("Vehicle", 20, 18, 0) <> "" Then                    ' Next pmi has been set so leave it
        Else
            If dms.data("Vehicle", 20, 19, 0) = "" Then
                dms.data("Vehicle", 20, 19, 0) = "6"
            End If
            Try
                Weeks = Integer.Parse(dms.data("Vehicle", 20, 19, 0))

                If dms.data("Vehicle", 20, 17, 0) = "" And dms.data("Vehicle", 20, 18, 0) = "" AndAlso Weeks > 0 Then
                    Dim pdate As Date
                    pdate = dms.dataDate("Vehicle", 13, 2, 0)
                    ' Steps forward from 13.2 until the date is past now. For example, 1 Jan with
                    ' 6 weeks and now 20 Mar gives 12 Feb, then 26 Mar, which is stored in 20.18.
                    ' A non-numeric interval is logged by the Catch.
                    While pdate <= Date.Now
                        pdate = pdate.AddDays(Weeks * 7)
                    End While
                    dms.dataDate("Vehicle", 20, 18, 0) = pdate.ToShortDateString
                End If
            Catch ex As Exception
                WriteDiagnostics($"Error checking Next PMI Date: {ex.Message}", Nothing)
            End Try
        End If
    End Sub
    Private Sub CheckNextVosaDate()
        Dim months As Integer = 0
        ' Follows the same pattern as the PMI date, using 20.20, 20.21 and an interval in 20.22
        ' that defaults to 1 month.
        If dms.data("Vehicle", 20, 20, 0) <> "" And dms.data("Vehicle", 20, 21, 0) <> "" Then                    ' Next VOSA date has been set so leave it
        Else
            If dms.data("Vehicle", 20, 22, 0) = "" Then
                dms.data("Vehicle", 20, 22, 0) = "1"
            End If
            Try
                months = Integer.Parse(dms.data("Vehicle", 20, 22, 0))
                If dms.data("Vehicle", 20, 20, 0) = "" And dms.data("Vehicle", 20, 21, 0) = "" AndAlso months > 0 Then
                    Dim pdate As Date
                    pdate = dms.dataDate("Vehicle", 13, 2, 0)
                    While pdate <= Date.Now
                        ' AddMonths clamps to the month's last day, so later steps start from the
                        ' clamped day. For example, 31 Jan becomes 28 Feb and then 28 Mar.
                        pdate = pdate.AddMonths(months)
                    End While
                    dms.dataDate("Vehicle", 20, 21, 0) = pdate.ToShortDateString
                End If
            Catch ex As Exception
                WriteDiagnostics($"Error checking Next PMI Date: {ex.Message}", Nothing)
            End Try
        End If
    End Sub

    Private Sub PopulateData()
        Try
            TabControl1.SelectedTabPage = tbHistory
            ' A record with both a registration and field 1 is treated as existing, so the
            ' registration is locked.
            If dms.data("Vehicle", 2, 0, 0) <> "" And dms.data("Vehicle", 1, 0, 0) <> "" Then
                txtReg.Enabled = False
                btnHpi.Text = "Update"
            End If

            ' The HPI button shows if HPI is enabled or a registration exists.
            If _hpi.HpiEnabled Or dms.data("Vehicle", 2, 0, 0) <> "" Then
                btnHpi.Visible = True
            Else
                btnHpi.Visible = False
            End If

            ' The mileage controls are told how many values field 23 holds.
            Dim RecCount As Integer = dms.Dcount("Vehicle", 23, 0)
            txtMileage.Vmc = RecCount
            txtMileageDate.Vmc = RecCount
            PopulateHistory()
            Try
                ' The form Tag holds the Customer record string, and this step is skipped silently
                ' if that record is unavailable.
                Me.Tag = dms.record("Customer").StringVal
            Catch
            End Try

            If dms.data("Vehicle", 73, 2, 0) <> "" Then
                btnViewServicePlan.Visible = True
            Else
                btnViewServicePlan.Visible = False
            End If
            PopulateContractPlanFlags()
            ShowServiceAlerts()
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.frmCustomerVehicle_Load - Error: {ex.Message}", Nothing)
        End Try

        Try
            ' This block runs even if the one above failed. It sets txtReg.Enabled in both
            ' branches, so it overrides the lock set earlier. A registration starting "REG", or
            ' type "2" or "4" in field 43, keeps it locked and sets Caravan mode.
            If dms.data("Vehicle", 2, 0, 0).StartsWith("REG") Or dms.data("Vehicle", 43, 0, 0) = "2" Or dms.data("Vehicle", 43, 0, 0) = "4" Then  '4/7/2022 Added Trailer Caravan
                txtReg.Enabled = False
                DmsModel1.Caravan = True
            Else
                txtReg.Enabled = True
                DmsModel1.Caravan = False
            End If

            PopulateExtraIds()

            Dim Pages() As XtraTabPage = ManInterfaces.CustomerVehicleTabs(dms.record("Vehicle"))
            ' Manufacturer tabs are appended after the existing pages, and none are added when
            ' Nothing is returned.
            If Pages IsNot Nothing Then TabControl1.TabPages.AddRange(Pages)
            ' The boat name controls are shown only when field 43 is "6", the same value that
            ' gives the HPI button its "Update" caption in ReadRecord.
            If dms.data("Vehicle", 43, 0, 0) = "6" Then
                lblBoatName.Visible = True
                dmsTxtBoatName.Visible = True
            Else
                lblBoatName.Visible = False
                dmsTxtBoatName.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.PopulateData - Error: {ex.Message}", Nothing)
        End Try

    End Sub
End Class
