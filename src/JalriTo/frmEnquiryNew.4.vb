' Holds the save and view logic of the enquiry form, all driven through the shared dms record
' store and the form's _enquiryNo and _customerId. Save checks that an enquiry source and method
' are present, sends the Enquiry record to the backend write program, then runs each licensed
' integration in turn. CloseLog depends on Save succeeding before it offers the close dialog. The
' other members copy part-exchange and vehicle data from a sales order into the Enquiry record,
' change the enquiry's owner to a staff member or a group, hand the record to child forms for
' extra part exchanges and CIS, and lock the controls in read-only mode.
Imports System.Timers
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Utils.DXDPI
Imports DevExpress.XtraPrinting.Drawing
Imports TalvoTia
Imports TalvoTia.CustomerNameStuff

Imports DorleVo
Imports JalriTo.clsCustomerSearchLabourCode
Imports JalriTo.DmsMessages
Imports DmsManufacturerInterfaces
Imports PrideRel
Imports Navigator.Plugins.Finance
Imports NodaTime
Imports NodaTime.Extensions

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

#Region "Save & View"

    ''' <summary>
    ''' Returns True without writing anything in read-only mode. It returns False when validation
    ''' fails or when the main write or the garsatroDemo step throws; the Reef and FGAUK steps catch
    ''' their own errors, so those errors never turn the result into False.
    ''' </summary>
    Private Function Save(Optional force As Boolean = False) As Boolean
        If _readOnly Then Return True

        ' Both value 1 and value 3 of attribute 4 must be filled in. Passing force = True skips
        ' this check and saves anyway.
        If dms.get_data("Enquiry", 4, 1, 0).IsNullOrEmpty OrElse dms.get_data("Enquiry", 4, 3, 0).IsNullOrEmpty Then
            If Not force Then ' a check here in case we wish to force change console
                ' The form is shown before the message box so the user can see which enquiry the
                ' warning is about, even if Save was called while the form was hidden.
                Me.Show()
                clsDmsData.DmsMsgbox("Must enter Enquiry Source & Method!", MsgBoxStyle.Exclamation, "Enquiry Source/Type Missing")
                Return False
            End If

        End If

        ' Any exception from here on is logged and Save returns False, so callers such as
        ' CloseLog do not carry on as if the enquiry was written.
        Try

            ' The enqupd and fgauk records are only created when missing, so repeated saves reuse
            ' the same records.
            If Not dms.RecordExists("enqupd") Then
                dms.CreateRecordOnly("enqupd")
            End If

            If Not dms.RecordExists("fgauk") Then
                dms.CreateRecordOnly("fgauk")
            End If
            ' enqupd is reset before the header fields are written, so nothing left from an
            ' earlier save travels to the backend.
            dms.resetrecord("enqupd")

            dms.set_data("enqupd", 1, 1, 0, dmsuser.BranchNo)
            dms.set_data("enqupd", 1, 2, 0, _enquiryNo)
            dms.set_data("enqupd", 1, 3, 0, System.Environment.MachineName.ToString)

            'this is a quick fix to pass call back reason when saving
            dms.set_data("Enquiry", 116, 0, 0, "")

            ' The whole Enquiry record is appended after an AM separator, so enqupd carries
            ' branch, enquiry number and machine name in its first segment. The Enquiry record's
            ' first segment becomes enqupd's second, and so on.
            dms.get_record("enqupd").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal

            ' The write program's reply is kept in fgauk. Later steps read it: the FGAUK step
            ' checks its first field, and the NRCA step appends the whole record.
            dms.set_record("fgauk", dms.CallProg("WIN.CUSTOMER.WRITE.ENQUIRY", dms.get_record("enqupd")))

            ' Looks up the enquiry's previous status from the backend. It then sends NRCA one
            ' AM-delimited record made of that status, enqupd field 5, the customer id, the
            ' enquiry number and the fgauk reply, in that order.
            If dms.hasLicence("NRCA") Then
                dms.CreateRecordOnly("nrca")

                dms.set_data("pars", 1, 0, 0, _customerId) ' Navigator customer ID
                dms.set_data("pars", 2, 0, 0, EnquiryNo) ' Enquiry 

                dms.CreateRecordOnly("eStatus")
                ' The status is fetched after the write, but the backend program is passed only
                ' the customer and enquiry numbers placed in pars just above.
                dms.set_record("eStatus", dms.CallProg("WIN.GET.ENQ.STATUS", dms.get_record("pars"))) ' get previous status

                Dim estatus As String
                'erpNo, eventId enquiryNumber, comment, navCustomerNumber, Status,
                'eventId enquiryNumber, comment, navCustomerNumber
                estatus = dms.get_data("eStatus", 1, 0, 0)
                dms.get_record("nrca").StringVal = estatus & clsDmsData.AM &
                                                   dms.get_data("enqupd", 5, 0, 0).ToString() & clsDmsData.AM &
                                                   _customerId & clsDmsData.AM & EnquiryNo & clsDmsData.AM &
                                                   dms.get_record("fgauk").StringVal

                Dim NrcaInterface As New NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)

                NrcaInterface.addEnquiry(dms.get_record("nrca"))
            End If

            If dms.hasLicence("REEF") Then

                ' Reef has its own Try, so a failure there is logged and the FGAUK and garsatroDemo
                ' steps still run.
                Dim reefClient As Reef = Nothing
                ' Reef runs inside its own Try, so a failure there is only written to diagnostics
                ' and never stops the later steps.
                Try

                    reefClient = New Reef(dmsuser.BranchNo)

                    If reefClient.IsLicenced Then

                        reefClient.SendData(_enquiryNo)
                        HandleReef(reefClient)
                        ' After a normal send the client is disposed and set to Nothing here, so
                        ' the Finally block disposes it only when an exception skipped this line.
                        reefClient.Dispose()
                        reefClient = Nothing

                    End If

                Catch ex As Exception
                    WriteDiagnostics($"Error sending data to Reef system: {ex.Message}")
                Finally
                    If reefClient IsNot Nothing Then reefClient.Dispose()
                End Try

            End If

            If dms.hasLicence("FGAUK") Then
                Try
                    ' The disposition is sent only when the write program returned "1" in the
                    ' first field of fgauk; any other value, including empty, sends nothing.
                    If (CStr(dms.get_data("fgauk", 1, 0, 0)) = "1") Then
                        WriteDiagnostics($"FGAUK active, sending information to Shift Digital...")
                        SendFgaDisposition(New NavigatorFga(dmsuser.BranchNo, "", ""))
                    End If
                Catch fgaEx As Exception
                    WriteDiagnostics($"Error sending FGAUK disposition message in Enquiry Save: {fgaEx.Message}")
                End Try

            End If

            ' Unlike Reef and FGAUK, this step has no inner Try, so a failure here reaches the
            ' outer Catch and makes Save return False even though the enquiry itself was already
            ' written.
            If dms.hasLicence("garsatroDemo") Then
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, _enquiryNo)
                dms.set_data("tmp", 2, 0, 0, dmsuser.BranchNo)

                dms.CallProg("WIN.GARSATRO.UPDATE.ENQUIRY", dms.get_record("tmp"))
            End If

        Catch ex As Exception
            ' The error is both logged and shown, and the False result stops callers such as
            ' CloseLog from going on.
            WriteDiagnostics("Error saving enquiry: " & ex.Message)
            Me.Show()
            clsDmsData.DmsMsgbox("The enquiry could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Enquiry Not Saved")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Asks the backend to update the contact log for the current enquiry. Errors are only logged,
    ''' so the user is never told if this fails.
    ''' </summary>
    Private Sub PopulateContactLog()

        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _enquiryNo)
            dms.CallProg("WIN.CUSTOMER.ENQUIRY.UPDATE", dms.get_record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("Error populating contact log: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Lets other forms push a part-exchange registration in through iEnquiry. The registration is
    ''' stored in attribute 63 before PXHpiLookUp is called.
    ''' </summary>
    Public Sub PopulatePxDetails(pxRegNo As String) Implements iEnquiry.PopulatePxDetails

        dms.set_data("Enquiry", 63, 0, 0, pxRegNo) ' px 1 vrm

        PXHpiLookUp()

    End Sub

    ''' <summary>
    ''' The close dialog only opens when Save succeeds. The form only closes when that dialog
    ''' returns OK, and a cancelled dialog leaves the enquiry open but already saved.
    ''' </summary>
    Private Sub CloseLog()
        If Save() Then
            ' Customer type is Private when Enquiry attribute 2 is "1" and Business for any other
            ' value, including empty. Attribute 13 holds the stock number that ReloadVehicle
            ' writes.
            Using frm2 As New frmCloseEnquiry(_enquiryNo, _customerId, IIf(dms.get_data("Enquiry", 2, 0, 0) = "1", CustomerType.Private, CustomerType.Business), dms.get_data("Enquiry", 13, 0, 0))
                If frm2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If dms.hasLicence("FGAUK") Then
                        FgaLeadClosed()
                    End If

                    ' The flag is set before Me.Close, so it already reads True while the close is
                    ' running.
                    _closeFromSave = True
                    Me.Close()
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Copies the first part exchange (index 1) from a late-bound sales order into Enquiry
    ''' attributes 50–64. There is no rollback, so if a property throws partway, the fields already
    ''' written stay changed and the error is only logged.
    ''' </summary>
    Private Sub ReloadPx(salesOrder As Object)

        Try
            dms.set_data("Enquiry", 50, 0, 0, salesOrder.PxVehicleType(1))
            ' Dots in the model code are replaced with value marks, so a code such as "A.B" is
            ' stored as two values of attribute 51.
            dms.set_data("Enquiry", 51, 0, 0, salesOrder.PxModelCode(1).replace(".", clsDmsData.VM))
            dms.set_data("Enquiry", 52, 0, 0, salesOrder.PxRegDate(1))
            dms.set_data("Enquiry", 53, 0, 0, salesOrder.PxMileage(1))
            dms.set_data("Enquiry", 54, 0, 0, salesOrder.PxMotExpiry(1))
            dms.set_data("Enquiry", 55, 0, 0, salesOrder.PxColour(1))
            dms.set_data("Enquiry", 56, 0, 0, salesOrder.PxVatStatus(1))
            dms.set_data("Enquiry", 57, 0, 0, salesOrder.PxReconditioning(1))
            dms.set_data("Enquiry", 64, 0, 0, salesOrder.PXUnderWrittenNotes(1))

            ' The PX model control's vehicle type is refreshed from attribute 50 right after it is
            ' written, so the control matches the reloaded vehicle type.
            DmsModel2.VehicleType = dms.get_data("Enquiry", 50, 0, 0)

            dms.set_datamr2("Enquiry", 58, 0, 0, salesOrder.PxVal(1))
            dms.set_datamr2("Enquiry", 61, 0, 0, salesOrder.PxSettlement(1))

            dms.set_data("Enquiry", 63, 0, 0, salesOrder.PxReg(1)) ' px 1 vrm

        Catch ex As Exception
            WriteDiagnostics("Error loading Main PX from SO: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the sales order's vehicle into the Enquiry record. Nothing here catches errors, so a
    ''' failure goes straight to the caller.
    ''' </summary>
    Private Sub ReloadVehicle(salesOrder As Object)

        Dim vehicle As Object = salesOrder.RetrieveVehicleRecord()

        dms.set_data("Enquiry", 11, 0, 0, vehicle.ModelCode())
        Dim temp As Object = vehicle.dmsobject.datanumeric("Enquiry", 8)

        ' A numeric value of "0" or empty in the vehicle's attribute 8 sets attribute 12 to "1";
        ' any other value, for example "15000", sets it to "2".
        If temp = "0" Then
            dms.set_data("Enquiry", 12, 0, 0, "1")
        ElseIf temp = String.Empty Then
            dms.set_data("Enquiry", 12, 0, 0, "1")
        Else
            dms.set_data("Enquiry", 12, 0, 0, "2")
        End If

        dms.set_data("Enquiry", 10, 0, 0, vehicle.dmsobject.data("Enquiry", 10))
        dms.set_data("Enquiry", 13, 0, 0, vehicle.StockNo())

    End Sub

    ''' <summary>
    ''' Reassigns the enquiry's owner. OK means a staff member was chosen, Yes means a group was
    ''' chosen, and any other result changes nothing. Fields of updateStaff: 1 enquiry number, 2
    ''' change code, 3 previous owner, 4 new owner, 5 "0", then the full Enquiry record after an AM.
    ''' </summary>
    Private Sub ChooseSalesman()
        Dim originalEnquiry As String = dms.get_record("Enquiry").StringVal
        Try
            Using vsubform2 As New frmChooseSalesGroup()
                vsubform2.ShowDialog()
                If vsubform2.DialogResult = System.Windows.Forms.DialogResult.OK Then

                    dms.CreateRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    ' When a staff member already owns the enquiry, the code is "1" and that staff
                    ' member is the previous owner. Otherwise the code is "3", the previous group
                    ' in attribute 114 becomes the previous owner, and the group is cleared,
                    ' because a staff member now owns the enquiry.
                    If Not dms.get_data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "1")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    Else
                        dms.set_data("updateStaff", 2, 0, 0, "3")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 114, 0, 0))
                        dms.set_data("Enquiry", 114, 0, 0, "")
                    End If

                    dms.set_data("Enquiry", 5, 0, 0, vsubform2.selectedStaff)
                    'New Stuff for the New Enquiry On Attivio
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date)

                    dms.set_data("updateStaff", 4, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0")
                    dms.get_record("updateStaff").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal

                    dms.CallProg("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.get_record("updateStaff"))

                ElseIf vsubform2.DialogResult = System.Windows.Forms.DialogResult.Yes Then

                    ' Group assignment. The code is "2" when a staff member owned the enquiry, and
                    ' that staff member is then removed. It is "4" when a group owned it. For
                    ' example, staff owner "JS" moved to a group gives code 2 with JS as the
                    ' previous owner.
                    dms.CreateRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)

                    dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    If Not dms.get_data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "2")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                        dms.set_data("Enquiry", 5, 0, 0, "")
                    Else
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 114, 0, 0))
                        dms.set_data("updateStaff", 2, 0, 0, "4")
                    End If

                    ' clear...
                    dms.set_data("Enquiry", 114, 0, 0, vsubform2.selectedGroup)
                    'New Stuff for the New Enquiry On Attivio
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date)

                    dms.set_data("updateStaff", 4, 0, 0, dms.get_data("Enquiry", 114, 0, 0))  ' new staffgroup
                    dms.set_data("updateStaff", 5, 0, 0, "0")
                    dms.get_record("updateStaff").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal

                    dms.CallProg("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.get_record("updateStaff"))
                End If

            End Using


        Catch ex As Exception
            ' Restores the in-memory Enquiry record from the snapshot taken on entry, so a failed
            ' change leaves no half-edited owner on screen.
            dms.get_record("Enquiry").StringVal = originalEnquiry
            WriteDiagnostics("Error changing staff: " & ex.Message)
            clsDmsData.DmsMsgbox("The enquiry owner could not be changed." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

    ''' <summary>
    ''' Does the same owner change as ChooseSalesman, then closes the form.
    ''' </summary>
    Private Sub ChooseSalesmanAndClose()
        Dim originalEnquiry As String = dms.get_record("Enquiry").StringVal
        Try
            Using vsubform2 As New frmChooseSalesGroup()

                vsubform2.ShowDialog()
                If vsubform2.DialogResult = System.Windows.Forms.DialogResult.OK Then

                    dms.CreateRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    If Not dms.get_data("Enquiry", 5, 0, 0).isNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "1")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    Else
                        dms.set_data("updateStaff", 2, 0, 0, "3")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 114, 0, 0))
                        dms.set_data("Enquiry", 114, 0, 0, "")
                    End If

                    dms.set_data("Enquiry", 5, 0, 0, vsubform2.selectedStaff)
                    'New Stuff for the New Enquiry On Attivio
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date)

                    dms.set_data("updateStaff", 4, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0")
                    dms.get_record("updateStaff").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal

                    dms.CallProg("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.get_record("updateStaff"))

                ElseIf vsubform2.DialogResult = System.Windows.Forms.DialogResult.Yes Then

                    dms.CreateRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)

                    dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                    If Not dms.get_data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "2")
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 5, 0, 0))
                        dms.set_data("Enquiry", 5, 0, 0, "")
                    Else
                        dms.set_data("updateStaff", 3, 0, 0, dms.get_data("Enquiry", 114, 0, 0))
                        dms.set_data("updateStaff", 2, 0, 0, "4")
                    End If

                    ' clear...
                    dms.set_data("Enquiry", 114, 0, 0, vsubform2.selectedGroup)
                    'New Stuff for the New Enquiry On Attivio
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date)

                    dms.set_data("updateStaff", 4, 0, 0, dms.get_data("Enquiry", 114, 0, 0))  ' new staffgroup
                    dms.set_data("updateStaff", 5, 0, 0, "0")
                    dms.get_record("updateStaff").StringVal &= clsDmsData.AM & dms.get_record("Enquiry").StringVal

                    dms.CallProg("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.get_record("updateStaff"))
                End If

            End Using
            ' Runs after the Using block whatever the dialog returned, including cancel, so the
            ' form closes even when no owner was changed; only an exception keeps it open.
            Me.Close()

        Catch ex As Exception
            dms.get_record("Enquiry").StringVal = originalEnquiry
            WriteDiagnostics("Error changing staff: " & ex.Message)
            clsDmsData.DmsMsgbox("The enquiry owner could not be changed." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

    ''' <summary>
    ''' Hands the main PX details and the raw data of extra part exchanges (attribute 66) to
    ''' frmEnquiryMultiPX. Attribute 66 is then replaced with whatever string the dialog returns,
    ''' and the PX tab and view button are rebuilt from it.
    ''' </summary>
    Private Sub ManageAdditionalPX()

        Dim frm As New frmEnquiryMultiPX

        Try

            If Not IsNothing(frm) Then

                ' Errors while filling the child form's properties are swallowed, so the dialog
                ' still opens with whatever was set.
                Try
                    ' simply pass the whole DMS array to the child form as a single string property....
                    frm.MainAppraisalID = dms.get_data("Enquiry", 65, 0, 0)
                    frm.RawData = dms.get_data("Enquiry", 66, 0, 0)
                    frm.EnquiryNumber = _enquiryNo
                    frm.SalesManData = dms.get_record("Salesman")
                    frm.CustomerData = dms.get_record("Customer")
                    frm.EnquiryData = dms.get_record("Enquiry")
                    frm.MainPxReg = dms.get_data("Enquiry", 63, 0, 0)
                    frm.MgrFlag = Manager
                    frm.EnquiryNumber = EnquiryNo

                Catch
                End Try
                frm.ShowDialog()

                ' ... then simply pick it up again when the form closes....
                dms.set_data("Enquiry", 66, 0, 0, frm.EnquiryUpdateString)
                ' and update the collection...

                If dms.get_data("Enquiry", 66, 0, 0).Length > 0 Then
                    ' The tab count adds one for the main part exchange. For example, two
                    ' additional vehicles show "Part Exchange(3 vehicles)".
                    _multiPXs = New JalriToAdditionalPxCollection(frm.EnquiryUpdateString)
                    tabPx.Text = $"Part Exchange({_multiPXs.vehicleCount + 1} vehicles)"
                    dmsBtnMultiPxView.Enabled = True

                Else
                    tabPx.Text = "Part Exchange"
                    dmsBtnMultiPxView.Enabled = False
                End If

            End If

        Catch ex As Exception
            WriteDiagnostics($"Error: ManageAdditionalPX() - {ex.Message}")
        Finally
            ' The child form is disposed in Finally, so it is released whether the dialog
            ' succeeded or threw.
            Try
                frm.Dispose()
                frm = Nothing
            Catch
            End Try
        End Try

    End Sub

    ''' <summary>
    ''' The model control's type is only changed when attribute 10 value 1 is filled in; an empty
    ''' value keeps the previous type.
    ''' </summary>
    Private Sub SetVehicleType()

        If Not dms.get_data("Enquiry", 10, 1, 0).IsNullOrEmpty Then
            DmsModel1.VehicleType = dms.get_data("Enquiry", 10, 1, 0)
        End If
    End Sub

    ''' <summary>
    ''' The Add PX button is enabled only while a part-exchange registration is present in attribute
    ''' 63.
    ''' </summary>
    Private Sub SetPxVehicleType()

        If Not dms.get_data("Enquiry", 50, 0, 0).IsNullOrEmpty Then
            DmsModel2.VehicleType = dms.get_data("Enquiry", 50, 0, 0)
        End If

        ' Disable when not vehicle selected
        btnAddPx.Enabled = dms.get_data("Enquiry", 63, 0, 0).Length > 0

    End Sub

    ''' <summary>
    ''' Any exception is swallowed, and the function then returns its default False without touching
    ''' the button.
    ''' </summary>
    Private Function ToggleFullAppraisal() As Boolean

        Try

            If CInt(dms.get_data("Enquiry", 65, 0, 0).IsNullOrEmpty) <= 0 OrElse CInt(dms.get_data("Enquiry", 65, 0, 0).IsNullOrEmpty) <= 0 Then

                ToggleFullAppraisal = True
                btnAddPx.Enabled = True

            End If
        Catch
        End Try

    End Function

    ''' <summary>
    ''' Opens an existing CIS by id. The appraisal number from attribute 65 is passed only when one
    ''' is present.
    ''' </summary>
    Private Sub LoadCIS(cisId As String)

        Using vsubform As New frmEnquiryCIS(_enquiryNo, _customerId, cisId)

            If Not dms.get_data("Enquiry", 65, 0, 0).IsNullOrEmpty Then

                vsubform.AppraisalNo = dms.get_data("Enquiry", 65, 0, 0)

            End If

            vsubform.ShowDialog()

        End Using

    End Sub

    ''' <summary>
    ''' Opens the CIS form with "New" as the id, passing any existing appraisal number in the same
    ''' way as LoadCIS.
    ''' </summary>
    Private Sub CreateCIS(Optional forceNewCreation As Boolean = False)

        Using vsubform As New frmEnquiryCIS(_enquiryNo, _customerId, "New")

            If Not dms.get_data("Enquiry", 65, 0, 0).IsNullOrEmpty Then

                vsubform.AppraisalNo = dms.get_data("Enquiry", 65, 0, 0)

            End If

            ' This is set before ShowDialog, so the CIS form can act on it when it opens.
            vsubform.ForceNewCisCreation = forceNewCreation

            vsubform.ShowDialog()

        End Using

    End Sub

    ''' <summary>
    ''' Disables the vehicle, part-exchange and action controls but does not change any data.
    ''' Nothing here enables controls again.
    ''' </summary>
    Private Sub SetReadOnlyScreen()
        'vehicle group

        btnGuideValuation.Enabled = False
        DmsTextBox2.Enabled = False 'registration number
        LkpEnquiryType.Enabled = False
        LkpEnquirySource.Enabled = False
        DmsTextBox27.Enabled = False 'vehicle year
        LkpVehicleType1.Enabled = False
        DmsLookup3.Enabled = False
        DmsTextBox14.Enabled = False
        DmsModel1.Enabled = False
        DmsTextBox10.Enabled = False
        DmsTextBox26.Enabled = False
        btnSearchVehicle.Enabled = False
        dmsBtnVehicleRequiredImages.Enabled = False
        DmsTextBox25.Enabled = False
        DmsTextBox24.Enabled = False
        btnPriceList.Enabled = False
        DmsTextBox9.Enabled = False
        DmsTextBox11.Enabled = False
        DmsTextBox12.Enabled = False
        DmsTextBox13.Enabled = False
        DmsTextBox19.Enabled = False
        cbMotability.enabled = False
        DmsTextBox18.Enabled = False
        DmsTextBox5.Enabled = False
        btnHpiLookup.Enabled = False
        DmsButton3.Enabled = False
        'px grp
        DmsModel2.Enabled = False
        LkpVehicleType2.Enabled = False
        dmsTxtBoatName.Enabled = False
        txtVatStatus2.Enabled = False
        DmsCheckBox1.enabled = False
        btnAddPx.Enabled = False
        btnRibbonAppraisal.Enabled = False
        dmsBtnMultiPxView.Enabled = False
        DmsTextBox15.Enabled = False
        DmsTextBox16.Enabled = False
        txtSiv.Enabled = False
        DmsTextBox17.Enabled = False
        DmsTextBox20.Enabled = False
        DmsTextBox21.Enabled = False
        DmsTextBox22.Enabled = False
        txtCustomerPrice.Enabled = False
        txtRefurbCost.Enabled = False
        txtSettlement.Enabled = False
        txtUnderWritten.Enabled = False
        btnRecordContact2.Enabled = False
        btnRecordTestDrive.Enabled = False
        btnSendEmail.Enabled = False
        BtnQuote.Enabled = False
        btnDemandsNeeds2.Enabled = False
        btnCloseLog2.Enabled = False
        DmsLookup2.Enabled = False
        LkpEnquirySubSource.Enabled = False
        BtnCIS.Enabled = False
        btnRecommandation.Enabled = False
        BtnSubmitProposal.Enabled = False
    End Sub

#End Region

End Class
