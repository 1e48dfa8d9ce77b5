' Saves and updates a sales enquiry held in the form's shared "Enquiry" record, and reloads
' part-exchange and vehicle details into it. Save checks the source and method, builds an "enqupd"
' header holding branch, enquiry number and machine name, appends the enquiry record after it and
' hands the whole string to a back-end program. It then runs licence-gated follow-ups; some
' failures there are only logged, while others make the save report failure. The staff-change
' methods build an "updateStaff" record the same way and restore the enquiry text if anything
' throws. The dialog helpers pass enquiry, customer and appraisal values to child forms and copy
' their results back into enquiry fields.
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Writes a minimal record with the enquiry number in the first field of "wrt" and the whole
    ''' enquiry record joined after it with AM. It returns False and writes nothing when either
    ''' source (field 4.1) or method (field 4.3) is empty.
    ''' </summary>
    Private Function QuickSave() As Boolean
        'all that will get saved is a dso record for a walk in from the sales show
        If dms.data("Enquiry", 4, 1, 0).IsNullOrEmpty OrElse dms.data("Enquiry", 4, 3, 0).IsNullOrEmpty Then
            DorleVo.clsDmsData.DmsMsgbox("Must enter Enquiry Source & Method!", MsgBoxStyle.Exclamation, "Enquiry Source/Type Missing")
            Return False
        End If
        dms.createRecordOnly("wrt")
        dms.set_data("wrt", 1, 0, 0, _enquiryNo)
        ' The enquiry text is appended after the header, so the back-end program receives the
        ' header fields followed by every enquiry field as one string.
        dms.record("wrt").stringval += AM + dms.record("Enquiry").stringval
        dms.callprog("WIN.WRITE.ENQUIRY.RECORD", dms.record("wrt"))
        Return True
    End Function
    ''' <summary>
    ''' With force True the source and method check is skipped, so an enquiry missing them is still
    ''' written. A read-only form returns True without writing anything.
    ''' </summary>
    Private Function Save(Optional force As Boolean = False) As Boolean

        If _readOnly Then Return True

        If dms.data("Enquiry", 4, 1, 0).IsNullOrEmpty OrElse dms.data("Enquiry", 4, 3, 0).IsNullOrEmpty Then
            If Not force Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter Enquiry Source & Method!", MsgBoxStyle.Exclamation, "Enquiry Source/Type Missing")
                Return False
            End If
        End If

        Try
            ' The records are created only when missing, and "enqupd" is then reset, so each save
            ' starts from an empty header rather than one left over from an earlier call.
            If Not dms.RecordExists("enqupd") Then dms.createRecordOnly("enqupd")
            If Not dms.RecordExists("fgauk") Then dms.createRecordOnly("fgauk")

            dms.resetrecord("enqupd")
            dms.set_data("enqupd", 1, 1, 0, dmsuser.BranchNo)
            dms.set_data("enqupd", 1, 2, 0, _enquiryNo)
            dms.set_data("enqupd", 1, 3, 0, System.Environment.MachineName.ToString)
            ' Field 116 of the enquiry is blanked before the enquiry text is copied into the write
            ' request, so that field is sent empty.
            dms.set_data("Enquiry", 116, 0, 0, "")
            dms.record("enqupd").stringval += AM + dms.record("Enquiry").stringval
            ' The write program's reply is kept in "fgauk". Its first field decides the FGAUK step
            ' below, and its full text is passed on at the end of the NRCA record.
            dms.set_record("fgauk", dms.callprog("WIN.CUSTOMER.WRITE.ENQUIRY", dms.record("enqupd")))
            If dms.hasLicence("NRCA") Then
                dms.createRecordOnly("nrca")
                ' "pars" is not created here, so it must already exist on the data object. It
                ' carries the customer id and enquiry number to the status lookup.
                dms.set_data("pars", 1, 0, 0, _customerId)
                dms.set_data("pars", 2, 0, 0, EnquiryNo)
                dms.createRecordOnly("eStatus")
                dms.set_record("eStatus", dms.callprog("WIN.GET.ENQ.STATUS", dms.record("pars")))
                Dim enqStatus = dms.data("eStatus", 1, 0, 0)
                ' The NRCA record is built in this order: enquiry status, field 5 of the combined
                ' "enqupd" record, customer id, enquiry number, then the write reply. Exceptions
                ' from this block are not caught locally, so they reach the outer handler and make
                ' Save return False.
                dms.record("nrca").stringval = enqStatus + AM +
                                               dms.data("enqupd", 5, 0, 0).ToString + AM +
                                               _customerId + AM + EnquiryNo + AM + dms.record("fgauk").stringval

                Dim nrca As New DmsManufacturerInterfaces.NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)
                nrca.addEnquiry(dms.record("nrca"))

            End If

            ' Reef errors are caught and logged here, so they never make Save return False. The
            ' Finally disposes the object whenever the licenced branch did not already set it to
            ' Nothing.
            If dms.hasLicence("REEF") Then
                Dim reef As DmsManufacturerInterfaces.Reef = Nothing
                Try

                    reef = New DmsManufacturerInterfaces.Reef(dmsuser.BranchNo)
                    If reef.IsLicenced Then
                        reef.SendData(_enquiryNo)
                        HandleReef(reef)
                        reef.Dispose()
                        reef = Nothing
                    End If
                Catch ex As Exception

                    WriteDiagnostics("Error sending data to Reef system: " & ex.Message, Nothing)

                Finally
                    If reef IsNot Nothing Then reef.Dispose()
                End Try
            End If


            ' The disposition message is sent only when the write reply's first field is "1".
            ' Errors are logged, and the save still counts as successful.
            If dms.hasLicence("FGAUK") Then
                Try
                    If dms.data("fgauk", 1, 0, 0) = "1" Then
                        WriteDiagnostics("FGAUK active, sending information to Shift Digital...", Nothing)
                        SendFgaDisposition(New DmsManufacturerInterfaces.NavigatorFga(dmsuser.BranchNo, "", ""))
                    End If
                Catch ex As System.Exception
                    WriteDiagnostics("Error sending FGAUK disposition message in Enquiry Save: " & ex.Message, Nothing)
                End Try
            End If

            With Me
                ' Under this licence a separate update program is called with the enquiry number
                ' in field 1 and the branch in field 2, after the main write.
                If dms.hasLicence("garsatroDemo") Then
                    dms.createRecordOnly("tmp")
                    dms.set_data("tmp", 1, 0, 0, _enquiryNo)
                    dms.set_data("tmp", 2, 0, 0, dmsuser.BranchNo)
                    dms.callprog("WIN.GARSATRO.UPDATE.ENQUIRY", dms.record("tmp"))
                End If
            End With

        Catch ex As System.Exception
            ' This handler catches failures from the header build, the write program, the NRCA
            ' block and the licence update. The user sees the message and Save returns False.
            WriteDiagnostics("Error saving enquiry: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The enquiry could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Enquiry Not Saved")
            Return False
        End Try

        ' Errors after validation are logged and give False, so callers such as CloseLog do not
        ' carry on as if the enquiry was written.
        Return True
    End Function

    ''' <summary>
    ''' Asks the back-end update program to refresh the enquiry, sending only the enquiry number.
    ''' Errors are logged and not shown to the user.
    ''' </summary>
    Private Sub PopulateContactLog()
        Try
            dms.createRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _enquiryNo)
            dms.callprog("WIN.CUSTOMER.ENQUIRY.UPDATE", dms.record("tmp"))
        Catch ex As System.Exception
            WriteDiagnostics("Error populating contact log: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The registration is stored in field 63 first, so the enquiry record already holds it when
    ''' PXHpiLookUp runs.
    ''' </summary>
    Public Sub PopulatePxDetails(pxRegNo As String) Implements iEnquiry.PopulatePxDetails
        dms.set_data("Enquiry", 63, 0, 0, pxRegNo)
        PXHpiLookUp()
    End Sub

    ''' <summary>
    ''' The close dialog opens only after a successful Save. Field 2 equal to "1" gives a Private
    ''' customer, and any other value gives Business. Field 13 is passed as the dialog's last
    ''' argument.
    ''' </summary>
    Private Sub CloseLog()
        If Save() Then
            Using frmClose As New frmCloseEnquiry(_enquiryNo, _customerId, IIf(dms.data("Enquiry", 2, 0, 0) = "1", CustomerType.[Private], CustomerType.Business), dms.data("Enquiry", 13, 0, 0))
                If frmClose.ShowDialog() = DialogResult.OK Then
                    If dms.hasLicence("FGAUK") Then
                        FgaLeadClosed()
                    End If
                    ' The flag is set before Me.Close, so it is already True while the form is
                    ' closing.
                    _closeFromSave = True
                    Me.Close()
                End If
            End Using

        End If
    End Sub
    ''' <summary>
    ''' Copies the first part exchange on the sales order into fields 50–57, 64, 58, 61 and 63. The
    ''' calls are late-bound, so a missing member throws and is logged, and any fields set before
    ''' the failure stay in place.
    ''' </summary>
    Private Sub ReloadPx(salesOrder As Object)
        Try
            dms.set_data("Enquiry", 50, 0, 0, salesOrder.PxVehicleType(1))
            ' Each "." in the model code is replaced by vm before it is stored.
            dms.set_data("Enquiry", 51, 0, 0, salesOrder.PxModelCode(1).replace(".", vm))
            dms.set_data("Enquiry", 52, 0, 0, salesOrder.PxRegDate(1))
            dms.set_data("Enquiry", 53, 0, 0, salesOrder.PxMileage(1))
            dms.set_data("Enquiry", 54, 0, 0, salesOrder.PxMotExpiry(1))
            dms.set_data("Enquiry", 55, 0, 0, salesOrder.PxColour(1))
            dms.set_data("Enquiry", 56, 0, 0, salesOrder.PxVatStatus(1))
            dms.set_data("Enquiry", 57, 0, 0, salesOrder.PxReconditioning(1))
            dms.set_data("Enquiry", 64, 0, 0, salesOrder.PXUnderWrittenNotes(1))
            ' The part-exchange model control takes its vehicle type from field 50, which was set
            ' just above.
            DmsModel2.VehicleType = dms.data("Enquiry", 50, 0, 0)
            ' Valuation and settlement go through set_datamr2 rather than the plain set_data used
            ' for the other fields.
            dms.set_datamr2("Enquiry", 58, 0, 0, salesOrder.PxVal(1))
            dms.set_datamr2("Enquiry", 61, 0, 0, salesOrder.PxSettlement(1))
            dms.set_data("Enquiry", 63, 0, 0, salesOrder.PxReg(1))
        Catch ex As Exception
            WriteDiagnostics("Error loading Main PX from SO: " & ex.Message, Nothing)
        End Try


    End Sub
    ''' <summary>
    ''' This method has no Try, so errors from the late-bound vehicle lookup reach the caller. Field
    ''' 12 becomes "1" when the numeric value of field 8 is "0" or empty, and "2" otherwise; for
    ''' example, "15000" gives "2".
    ''' </summary>
    Private Sub ReloadVehicle(salesOrder As Object)

        Dim vehicle As Object = salesOrder.RetrieveVehicleRecord

        dms.set_data("Enquiry", 11, 0, 0, vehicle.ModelCode)
        Select Case vehicle.dmsobject.datanumeric("Enquiry", 8)
            Case "0"
                dms.set_data("Enquiry", 12, 0, 0, "1")
            Case String.Empty
                dms.set_data("Enquiry", 12, 0, 0, "1")
            Case Else
                dms.set_data("Enquiry", 12, 0, 0, "2")
        End Select
        dms.set_data("Enquiry", 10, 0, 0, vehicle.dmsobject.data("Enquiry", 10))
        dms.set_data("Enquiry", 13, 0, 0, vehicle.StockNo)
    End Sub

    Private Sub ChooseSalesman()

        ' This snapshot is restored in the Catch, so a failed back-end call leaves the enquiry
        ' text as it was before the dialog opened.
        Dim originalEnquiry As String = dms.record("Enquiry").stringval
        Try
            Using SalesGrp As New frmChooseSalesGroup
                SalesGrp.ShowDialog()

                ' OK means a staff member was chosen. Code 1 is used when the old owner was a
                ' staff member (field 5), and code 3 when it was a group (field 114, which is then
                ' cleared). Field 3 carries the old owner and field 4 the new one. Any result
                ' other than OK or Yes sends nothing.
                If SalesGrp.DialogResult = DialogResult.OK Then
                    dms.createRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    If Not dms.data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        'A staff member related to this enquiry has been selected
                        dms.set_data("updateStaff", 2, 0, 0, "1")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    Else
                        dms.set_data("updateStaff", 2, 0, 0, "3")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 114, 0, 0))
                        dms.set_data("Enquiry", 114, 0, 0, "")
                    End If

                    dms.set_data("Enquiry", 5, 0, 0, SalesGrp.selectedStaff)
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date())
                    dms.set_data("updateStaff", 4, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0") ' Do not create a history item when changing staff in customer screen
                    dms.record("updateStaff").stringval += AM + dms.record("Enquiry").stringval


                    dms.callprog("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))

                ElseIf SalesGrp.DialogResult = DialogResult.Yes Then

                    ' Yes means a group was chosen. Code 2 replaces a staff owner and clears field
                    ' 5, while code 4 replaces an earlier group. The new group goes into field 114
                    ' and into field 4 of the request.
                    dms.createRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    If Not dms.data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "2")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                        dms.set_data("Enquiry", 5, 0, 0, "")
                    Else
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 114, 0, 0))
                        dms.set_data("updateStaff", 2, 0, 0, "4")
                    End If

                    dms.set_data("Enquiry", 114, 0, 0, SalesGrp.selectedGroup)
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date())
                    dms.set_data("updateStaff", 4, 0, 0, dms.data("Enquiry", 114, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0") ' Do not create a history item when changing staff in customer screen
                    dms.record("updateStaff").stringval += AM + dms.record("Enquiry").stringval
                    dms.callprog("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))

                End If

            End Using

        Catch ex As Exception
            dms.record("Enquiry").stringval = originalEnquiry
            WriteDiagnostics("Error changing staff: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The enquiry owner could not be changed." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

    ''' <summary>
    ''' This method does the same staff or group change as ChooseSalesman, then closes the form even
    ''' when the dialog was cancelled. On an exception the form stays open with the enquiry text
    ''' restored.
    ''' </summary>
    Private Sub ChooseSalesmanAndClose()

        Dim originalEnquiry As String = dms.record("Enquiry").stringval
        Try
            Using SalesGrp As New frmChooseSalesGroup
                SalesGrp.ShowDialog()

                If SalesGrp.DialogResult = DialogResult.OK Then
                    dms.createRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    If Not dms.data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        'A staff member related to this enquiry has been selected
                        dms.set_data("updateStaff", 2, 0, 0, "1")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    Else
                        dms.set_data("updateStaff", 2, 0, 0, "3")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 114, 0, 0))
                        dms.set_data("Enquiry", 114, 0, 0, "")
                    End If

                    dms.set_data("Enquiry", 5, 0, 0, SalesGrp.selectedStaff)
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date())
                    dms.set_data("updateStaff", 4, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0") ' Do not create a history item when changing staff in customer screen
                    dms.record("updateStaff").stringval += AM + dms.record("Enquiry").stringval


                    dms.callprog("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))

                ElseIf SalesGrp.DialogResult = DialogResult.Yes Then

                    dms.createRecordOnly("updateStaff")
                    dms.set_data("updateStaff", 1, 0, 0, _enquiryNo)
                    dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                    If Not dms.data("Enquiry", 5, 0, 0).IsNullOrEmpty Then
                        dms.set_data("updateStaff", 2, 0, 0, "2")
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 5, 0, 0))
                        dms.set_data("Enquiry", 5, 0, 0, "")
                    Else
                        dms.set_data("updateStaff", 3, 0, 0, dms.data("Enquiry", 114, 0, 0))
                        dms.set_data("updateStaff", 2, 0, 0, "4")
                    End If

                    dms.set_data("Enquiry", 114, 0, 0, SalesGrp.selectedGroup)
                    dms.set_data("Enquiry", 34, 0, 0, clsDmsData.Date())
                    dms.set_data("updateStaff", 4, 0, 0, dms.data("Enquiry", 114, 0, 0))
                    dms.set_data("updateStaff", 5, 0, 0, "0") ' Do not create a history item when changing staff in customer screen
                    dms.record("updateStaff").stringval += AM + dms.record("Enquiry").stringval
                    dms.callprog("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))

                End If

            End Using

            Me.Close()

        Catch ex As Exception
            dms.record("Enquiry").stringval = originalEnquiry
            WriteDiagnostics("Error changing staff: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The enquiry owner could not be changed." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the additional part-exchange dialog with the appraisal, raw additional data, enquiry,
    ''' customer and salesman records, then stores the dialog's update string back into field 66.
    ''' </summary>
    Private Sub ManageAdditionalPX()
        Dim tmp As New frmEnquiryMultiPX
        Try
            If Not IsNothing(tmp) Then

                Try ' If we dont populate these data points, they may pick up the EnquiryData 'DataPoints' - Weird but happened!
                    tmp.MainAppraisalID = dms.data("Enquiry", 65, 0, 0)
                    tmp.RawData = dms.data("Enquiry", 66, 0, 0)
                    tmp.EnquiryNumber = _enquiryNo
                    tmp.SalesManData = dms.record("Salesman")
                    tmp.CustomerData = dms.record("Customer")
                    tmp.EnquiryData = dms.record("Enquiry")
                    tmp.MainPxReg = dms.data("Enquiry", 63, 0, 0)
                    tmp.MgrFlag = Manager
                    tmp.EnquiryNumber = EnquiryNo
                Catch

                End Try

                ' Whatever the dialog returns, field 66 is overwritten with its update string
                ' afterwards, and an empty string clears the additional part exchanges.
                tmp.ShowDialog()

                dms.set_data("Enquiry", 66, 0, 0, tmp.EnquiryUpdateString)

                'keep copy for later save
                If dms.data("Enquiry", 66, 0, 0).Length > 0 Then

                    ' The tab shows one more than the collection's count; for example,
                    ' vehicleCount 2 gives "Part Exchange(3 vehicles)".
                    _multiPXs = New JalriToAdditionalPxCollection(tmp.EnquiryUpdateString)
                    tabPx.Text = "Part Exchange(" & (_multiPXs.vehicleCount + 1) & " vehicles)"
                    dmsBtnMultiPxView.Enabled = True
                Else
                    tabPx.Text = "Part Exchange"
                    dmsBtnMultiPxView.Enabled = False
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("Error: ManageAdditionalPX() - " & ex.Message, Nothing)
        Finally
            ' Disposal is wrapped in its own Try so that an error there cannot escape the Finally.
            Try
                tmp.Dispose()
                tmp = Nothing
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' The model's vehicle type changes only when field 10.1 has a value, so an empty field never
    ''' overwrites the current type.
    ''' </summary>
    Private Sub SetVehicleType()

        If Not dms.data("Enquiry", 10, 1, 0).IsNullOrEmpty Then
            DmsModel1.VehicleType = dms.data("Enquiry", 10, 1, 0)
        End If

    End Sub
    Private Sub SetPxVehicleType()
        If Not dms.data("Enquiry", 50, 0, 0).IsNullOrEmpty Then
            DmsModel2.VehicleType = dms.data("Enquiry", 50, 0, 0)
        End If
        ' The additional part-exchange button is enabled only while field 63 holds a main
        ' part-exchange registration.
        dmsBtnAddnlPxs.Enabled = dms.data("Enquiry", 63, 0, 0).Length > 0
    End Sub
    ''' <summary>
    ''' When the test passes, the function returns True and enables the additional part-exchange
    ''' button. Otherwise it returns the default False, and any exception is swallowed, which also
    ''' leaves False.
    ''' </summary>
    Private Function ToggleFullAppraisal() As Boolean
        Try

            If (CInt(dms.data("Enquiry", 65, 0, 0).IsNullOrEmpty) <= 0 OrElse CInt(dms.data("Enquiry", 65, 0, 0).IsNullOrEmpty) <= 0) Then
                ToggleFullAppraisal = True
                dmsBtnAddnlPxs.Enabled = True

            End If
        Catch ex As Exception
        End Try


    End Function

    ''' <summary>
    ''' Opens the CIS form for an existing id. The appraisal number from field 65 is passed only
    ''' when that field is set.
    ''' </summary>
    Private Sub LoadCIS(cisId As String)
        Using frmEnquiryCIS As New frmEnquiryCIS(_enquiryNo, _customerId, cisId)
            If Not dms.data("Enquiry", 65, 0, 0).IsNullOrEmpty Then
                frmEnquiryCIS.AppraisalNo = dms.data("Enquiry", 65, 0, 0)
            End If
            frmEnquiryCIS.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the CIS form with the id "New", passing the appraisal number when field 65 is set and
    ''' forwarding forceNewCreation to the form.
    ''' </summary>
    Private Sub CreateCIS(Optional forceNewCreation As Boolean = False)
        Using frmEnquiryCIS As New frmEnquiryCIS(_enquiryNo, _customerId, "New")
            If Not dms.data("Enquiry", 65, 0, 0).IsNullOrEmpty Then
                frmEnquiryCIS.AppraisalNo = dms.data("Enquiry", 65, 0, 0)
            End If
            frmEnquiryCIS.ForceNewCisCreation = forceNewCreation
            frmEnquiryCIS.ShowDialog()
        End Using
    End Sub

End Class
