' Event handlers for a customer vehicle form that edit an in-memory "Vehicle" record through the
' dms get_data/set_data accessors and compare it with a "VehicleBak" copy. Changing the vehicle
' type can convert the vehicle to a caravan or boat by fetching a generated number from a server
' program. Changing the chassis number asks another server program to rebuild the service history,
' then saves and reloads the report. Closing the form saves the record unless the cancel button
' set _cancel, and the history report rows open either an image or an invoice document.
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common.Models.Account

Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    Public Delegate Sub CloseCustomerEventHandler()
    Public Delegate Sub VehicleIdChangedEventHandler(ByVal CustomerId As String)

    ''' <summary>
    ''' Checking hgv shows both group boxes and hides DmsTextBox23, and unchecking does the reverse,
    ''' so exactly one of the two alternatives is visible at a time.
    ''' </summary>
    Private Sub hgv_CheckedChanged(sender As Object, e As EventArgs) Handles hgv.CheckedChanged
        If hgv.Checked = True Then
            GroupBox3.Visible = True
            GroupBox2.Visible = True
            DmsTextBox23.Visible = False
        Else
            GroupBox3.Visible = False
            GroupBox2.Visible = False
            DmsTextBox23.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Activated fires again whenever focus returns, including after a modal dialog such as the
    ''' service alert form closes, so PopulateData runs repeatedly and not just on first display.
    ''' </summary>
    Private Sub frmCustomerVehicle_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        PopulateData()

    End Sub

    Private Sub FrmCustomerVehicle_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' A form closed through the cancel button skips every save in this handler.
            If _cancel Then Return

            ' When both attribute 1 and attribute 2 of the Vehicle record are empty, nothing is
            ' saved, e.g. a new record that was never filled in.
            If dms.get_data("Vehicle", 1, 0, 0) = "" And dms.get_data("Vehicle", 2, 0, 0) = "" Then Return
            ' The vehicle record is saved before the warranty details, and an exception from
            ' either is only logged, so the form still closes.
            SaveVehicleRecord()
            'this will save it in the vehicle warranty file
            SaveVehicleWarrantyDetails()
        Catch ex As Exception
            WriteDiagnostics(String.Format("frmCustomerVehicle_FormClosing: {0}", ex.Message))
        End Try
    End Sub

    Private Sub dmsDtnAddServiceAlert_Click_1(sender As Object, e As EventArgs) Handles dmsDtnAddServiceAlert.Click
        ' open up addServiceAlert Form
        Dim frmAddServiceAlert As New frmAddServiceAlert
        Dim listItem As ListViewItem
        frmAddServiceAlert.ShowDialog()
        ' An empty comment, e.g. from a dialog closed without text, adds nothing. Otherwise the
        ' new row gets today's short date, the comment, the current staff name and "No". It goes
        ' into the list view only, and errors while adding it are swallowed.
        If frmAddServiceAlert.comments = String.Empty Then

        Else
            Try
                listItem = New ListViewItem(Date.Now.ToShortDateString)
                listItem.SubItems.Add(frmAddServiceAlert.comments)
                listItem.SubItems.Add(dmsuser.StaffName)
                listItem.SubItems.Add("No")
                lvwServiceAlerts.Items.Add(listItem)
                listItem = Nothing
            Catch
            End Try


        End If

        ' Forms shown with ShowDialog are not disposed when they close, so the dialog is disposed
        ' explicitly after its comments have been read.
        frmAddServiceAlert.Dispose()
        frmAddServiceAlert = Nothing

    End Sub

    Private Sub QualaVelType1_DmsChanged() Handles QualaVelType1.DmsChanged
        ' The flag is set before any prompt, so later type changes skip this conversion block even
        ' when the user declined or the conversion failed, as long as nothing resets
        ' _hasCheckedReg.
        If (txtReg.Text = String.Empty Or txtReg.Text Is Nothing) AndAlso _hasCheckedReg = False Then
            Try
                _hasCheckedReg = True
                ' Type codes "2" and "4" take the Tourer/Camper conversion and "6" the boat
                ' conversion. Either one happens only while attribute 2 is still empty.
                If dms.get_data("Vehicle", 43, 0, 0) = "2" Or dms.get_data("Vehicle", 43, 0, 0) = "4" Then
                    If dms.get_data("Vehicle", 2, 0, 0) = "" Then
                        If clsDmsData.DmsMsgbox("Convert to Tourer/Camper (will lose Registration No)", MsgBoxStyle.YesNo, "Tourer/Camper") = MsgBoxResult.No Then
                            ' Declining resets the type to "0" and exits before the last line, so
                            ' DmsModel1.VehicleType is not updated on this path.
                            dms.set_data("Vehicle", 43, 0, 0, "0")
                            Exit Sub
                        End If
                        DmsModel1.VehicleType = "2"
                        ' The tmp record with attribute 1 set to "1" is sent to WIN.CARAVAN.INDEX.
                        ' Attribute 1 of the returned CaravanReg record becomes the vehicle's
                        ' attribute 2, and the registration box is then locked.
                        dms.CreateRecordOnly("CaravanReg")
                        dms.CreateRecordOnly("tmp")
                        dms.set_data("tmp", 1, 0, 0, "1")
                        dms.set_record("CaravanReg", dms.CallProg("WIN.CARAVAN.INDEX", dms.get_record("tmp")))
                        dms.set_data("Vehicle", 2, 0, 0, dms.get_data("CaravanReg", 1, 0, 0))

                        txtReg.Enabled = False
                        DmsModel1.Caravan = True
                    End If
                ElseIf dms.get_data("Vehicle", 43, 0, 0) = "6" Then 'BOAT
                    If dms.get_data("Vehicle", 2, 0, 0) = "" Then
                        If clsDmsData.DmsMsgbox("Convert to Boat (will lose Registration No)", MsgBoxStyle.YesNo, "Boat") = MsgBoxResult.No Then
                            dms.set_data("Vehicle", 43, 0, 0, "0")
                            Exit Sub
                        End If
                        ' Same sequence as the caravan branch, using WIN.BOAT.INDEX, but it leaves
                        ' DmsModel1.Caravan and VehicleType untouched inside the block.
                        dms.CreateRecordOnly("BoatReg")
                        dms.CreateRecordOnly("tmp")
                        dms.set_data("tmp", 1, 0, 0, "1")
                        dms.set_record("BoatReg", dms.CallProg("WIN.BOAT.INDEX", dms.get_record("tmp")))
                        dms.set_data("Vehicle", 2, 0, 0, dms.get_data("BoatReg", 1, 0, 0))
                        txtReg.Enabled = False
                    End If
                Else
                    DmsModel1.Caravan = False
                End If
                ' Boat name visibility follows the lookup's displayed text "Boat", not the "6"
                ' code tested above.
                If QualaVelType1.SelectedText = "Boat" Then
                    dmsTxtBoatName.Visible = True
                    lblBoatName.Visible = True
                Else
                    dmsTxtBoatName.Visible = False
                    lblBoatName.Visible = False
                End If

            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerVehicle.DmsLookup3_DmsChanged - Error: " & ex.Message)
            End Try
        End If
        ' This runs after every change that does not exit early, so the model's type always ends
        ' up as the stored code. For example, a type "4" conversion first sets "2" on the model,
        ' and this line puts "4" back.
        DmsModel1.VehicleType = dms.get_data("Vehicle", 43, 0, 0)
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        ' The check runs only when the backup holds a non-empty chassis number (attribute 7, value
        ' 1) that differs from the current one.
        If dms.get_data("VehicleBak", 7, 1, 0) <> "" AndAlso dms.get_data("VehicleBak", 7, 1, 0) <> dms.get_data("Vehicle", 7, 1, 0) Then
            If clsDmsData.DmsMsgbox("Updating the Chassis No will trigger a service history update process." & Environment.NewLine & "Continue?", MsgBoxStyle.YesNo, "Reminder") = MsgBoxResult.Yes Then
                ' Attribute 1 of the request carries the old chassis number and attribute 2 the
                ' new one. The server program's reply replaces the record, and "1" in attribute 1
                ' means success.
                dms.CreateRecordOnly("rebuidChassisHistory")
                dms.set_data("rebuidChassisHistory", 1, 0, 0, dms.get_data("VehicleBak", 7, 1, 0))
                dms.set_data("rebuidChassisHistory", 2, 0, 0, dms.get_data("Vehicle", 7, 1, 0))
                dms.set_record("rebuidChassisHistory", dms.CallProg("WIN.VEHICLE.CHASSIS.CHANGED", dms.get_record("rebuidChassisHistory")))

                If dms.get_data("rebuidChassisHistory", 1, 0, 0) = "1" Then
                    ' On success the record is saved first, then the service history object gets
                    ' the customer and registration before the report is reloaded.
                    SaveVehicleRecord()
                    _serviceHistory.CustomerId = _customerId
                    _serviceHistory.RegNo = dms.get_data("Vehicle", 2, 0, 0)


                    PopulateHistory()
                    clsDmsData.DmsMsgbox("Service history rebuilt successfully.")
                Else
                    clsDmsData.DmsMsgbox("Service history rebuild failed!")
                    ' After a failed rebuild or a declined prompt, the chassis number is restored
                    ' from the backup so the record matches the history again.
                    dms.set_data("Vehicle", 7, 1, 0, dms.get_data("VehicleBak", 7, 1, 0))
                End If
            Else
                dms.set_data("Vehicle", 7, 1, 0, dms.get_data("VehicleBak", 7, 1, 0))
            End If
        End If
    End Sub

    Private Sub VehicleHistoryReport_Load(sender As Object, e As EventArgs) Handles VehicleHistoryReport.Load

    End Sub

    Private Sub VehicleHistoryReport_RowSelected2(rowNo As Integer) Handles VehicleHistoryReport.RowSelected2
        Dim objFunctions As New DmsObjects.Functions

        ' Build a filepath for the image
        If VehicleHistoryReport.Item(rowNo, 8) <> "" Then
            Try
                If VehicleHistoryReport.Item(rowNo, 8).StartsWith("http") Then
                    dms.DisplayWebBrowser(VehicleHistoryReport.Item(rowNo, 8))
                Else
                    ' Server images are copied under LocalApplicationData\DmsNavigator\images
                    ' before display. Any exception here is logged and shown to the
                    ' user.
                    Dim fileBytes() As Byte = dms.ReadFile(IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerImagesDirectory, VehicleHistoryReport.Item(rowNo, 8)))
                    Dim localPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\images\" & VehicleHistoryReport.Item(rowNo, 8)
                    ' CreateDirectory takes the full directory of the local path, so subfolders
                    ' inside the column 8 value are created too.
                    IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(localPath))
                    IO.File.WriteAllBytes(localPath, fileBytes)
                    dms.DisplayWebBrowser(localPath)
                End If

            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerVehicle.VehicleHistoryReport_RowSelected2 - Error: " & ex.Message)
                clsDmsData.DmsMsgbox("Unable to display image: " & ex.Message)
            End Try
        Else
            Dim vi_invoice_number As String = VehicleHistoryReport.Item(rowNo, 0)
            objFunctions.GetDocument("INVOICE", vi_invoice_number, True, dmsuser.BranchNo)
        End If

    End Sub

    ''' <summary>
    ''' An empty attribute 96 disables the category lookup, sets LookupAmc to "2" and labels the
    ''' button "Enable". Any value enables the lookup with "1" and labels it "Clear".
    ''' </summary>
    Private Sub setVehicleCategory()
        If dms.get_data("Vehicle", 96) = "" Then
            DmsLookup7.Enabled = False
            DmsLookup7.LookupAmc = "2"
            clearVehicleCategoryBtn.Text = "Enable"
        Else
            DmsLookup7.Enabled = True
            DmsLookup7.LookupAmc = "1"
            clearVehicleCategoryBtn.Text = "Clear"
        End If
    End Sub
    Private Sub clearVehicleCategoryBtn_Click(sender As Object, e As EventArgs) Handles clearVehicleCategoryBtn.Click
        ' The button toggles attribute 96 between "1" and empty, then reapplies the lookup state
        ' from the new value.
        If DmsLookup7.Enabled = False Then
            dms.set_data("vehicle", 96, 0, 0, "1")
        Else
            dms.set_data("vehicle", 96, 0, 0, "")
        End If
        setVehicleCategory()
    End Sub
    Private Sub DmsLookup7_Load(sender As Object, e As EventArgs) Handles DmsLookup7.Load
        setVehicleCategory()
    End Sub

    Private Sub frmCustomerVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lblScrapped_Click(sender As Object, e As EventArgs) Handles lblScrapped.Click
        ' The Scrapped, Stolen and Keeper Changed labels each clear one value of attribute 20 (27,
        ' 26 and 25) after confirmation and then hide themselves.
        If clsDmsData.DmsMsgbox("Remove Scrapped flag from Vehicle ?", MsgBoxStyle.YesNo, "Data Cleanse Flag") = MsgBoxResult.Yes Then
            dms.set_data("Vehicle", 20, 27, 0, "")
            lblScrapped.Visible = False
        End If
    End Sub

    Private Sub lblStolen_Click(sender As Object, e As EventArgs) Handles lblStolen.Click
        If clsDmsData.DmsMsgbox("Remove Stolen flag from Vehicle ?", MsgBoxStyle.YesNo, "Data Cleanse Flag") = MsgBoxResult.Yes Then
            dms.set_data("Vehicle", 20, 26, 0, "")
            lblStolen.Visible = False
        End If
    End Sub

    Private Sub lblKeeperChange_Click(sender As Object, e As EventArgs) Handles lblKeeperChange.Click
        If clsDmsData.DmsMsgbox("Remove Keeper Changed flag from Vehicle ?", MsgBoxStyle.YesNo, "Data Cleanse Flag") = MsgBoxResult.Yes Then
            dms.set_data("Vehicle", 20, 25, 0, "")
            lblKeeperChange.Visible = False
        End If
    End Sub

    Private Sub BtnSaveStandalone_Click(sender As Object, e As EventArgs) Handles BtnSaveStandalone.Click
        ' _cancel stays false, so the closing handlers perform the save.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnCancelStandalone_Click(sender As Object, e As EventArgs) Handles BtnCancelStandalone.Click
        Me.DialogResult = DialogResult.Cancel
        ' _cancel is set before Close so that both closing handlers return without saving.
        _cancel = True
        Me.Close()
    End Sub
    Private Sub frmCustomerVehicle_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Saves whenever the record differs from its backup copy, unless the form was cancelled.
        If _cancel Then Return
        If dms.get_record("Vehicle").StringVal <> dms.get_record("VehicleBak").StringVal Then
            SaveVehicleRecord()
        End If
    End Sub


    ''' <summary>
    ''' An Async Sub returns to its caller at the first Await, so callers such as the chassis
    ''' handler continue, for example showing their success message, before the report has loaded.
    ''' _historyPopulated is set even if the call then fails.
    ''' </summary>
    Private Async Sub PopulateHistory()
        Try
            _historyPopulated = True
            dms.CreateRecordOnly("tmpServHist")
            ' The request carries the customer id, the registration (attribute 2) and the chassis
            ' number (attribute 7, value 1).
            dms.set_data("tmpServHist", 1, 0, 0, _customerId)
            dms.set_data("tmpServHist", 2, 0, 0, dms.get_data("Vehicle", 2, 0, 0))
            dms.set_data("tmpServHist", 3, 0, 0, dms.get_data("Vehicle", 7, 1, 0))

            Await VehicleHistoryReport.PopulateCallAsync("WIN.GET.SERVICE.HISTORY", dms.get_record("tmpServHist"))

        Catch ex As Exception
            WriteDiagnostics($"JalriTo.frmCustomerVehicle.PopulateHistory - Error: {ex.Message}")
        End Try
    End Sub

    Private Async Sub btnUpdateMot_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateMot.Click
        ' Without a registration the lookup is skipped before the wait indicator appears.
        If dms.get_data("Vehicle", 2, 0, 0) = "" Then
            Exit Sub
        End If
        dms.PleaseWait("Checking MOT Database")
        Try
            Dim result As String
            result = Await _motCheckService.MotSearchAsync(dms.get_data("Vehicle", 2, 0, 0))
            ' An empty result leaves the existing value in attribute 20, value 6, unchanged.
            If result <> "" Then
                dms.set_data("Vehicle", 20, 6, 0, result)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerVehicle.btnUpdateMot_Click - Error: " & ex.Message)
        Finally
            ' The wait indicator is cleared in Finally, so it is removed even when the lookup
            ' throws.
            dms.PleaseWaitClear()
        End Try
    End Sub

End Class
