' Two enquiry-screen actions that hand the open enquiry record to other parts of the system.
' Quotation saves the enquiry and may check that a customer information sheet is filled in. It
' then loads a sales order object by name and copies the new vehicle, salesman, stock number and
' part-exchange vehicles onto it: slot 1 comes from the enquiry record and later slots from
' _multiPXs. It then creates the order and rereads the enquiry. ChooseSalesmanAsync lets the user
' pick a salesman or a sales group, builds an updateStaff record holding the change type, the old
' and new owner and the whole enquiry, and sends it to a back-end program. Both read and change
' dms.record("Enquiry"), which must already hold the current enquiry.
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Friend Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' QuickSave must succeed first so the order is built from a saved enquiry; if it returns False
    ''' the quotation stops without any message from this method.
    ''' </summary>
    Private Async Function Quotation() As Task
        If Not QuickSave() Then Exit Function
        If dms.hasLicence("CIS") Then
            ' The back-end program's reply replaces the checkCIS record, and a value of 1 in its
            ' first field means the sheet is not complete, but the user may still go on.
            dms.record("checkCIS") = dms.CallProg("WIN.ENQUIRY.CHECK.CIS.FILLED", dms.record("checkCIS"))
            If dms.data("checkCIS", 1) = 1 Then
                If clsDmsData.DmsMsgbox("The customer information sheet has not been completed." & vbNewLine & "Continue anyway?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Function
            End If
        End If
        Try
            Dim objFuncs As New DmsObjects.Functions
            ' The class is loaded by name at run time and held as Object, so every property set
            ' below is late bound; a missing member throws and is reported by the outer Catch.
            Dim objCreateSO As Object = objFuncs.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder")
            objCreateSO.customerid = _customerId
            ' The model code is passed only when present, so otherwise the sales order keeps its
            ' own value.
            If dms.data("Enquiry", 11).Length > 0 Then
                objCreateSO.NewVehicleModelCode = dms.data("Enquiry", 11)
            End If

            objCreateSO.salesmanno = dms.data("Enquiry", 5)
            '    NBV Stock in multi-pricing and Quoting
            If Not dms.data("Enquiry", 13).IsNullOrEmpty Then
                ' The stock number is passed on only if the user answers Yes.
                If clsDmsData.DmsMsgbox("Quote Stock No " & dms.data("Enquiry", 13) & "?", vbYesNo, "Quote Stock No from Vehicle Required") = vbYes Then
                    objCreateSO.StockNo = dms.data("Enquiry", 13)
                End If
            End If

            If Not dms.data("Enquiry", 57).IsNullOrEmpty Then
                If IsNumeric(dms.data("Enquiry", 57)) Then
                End If
            End If
            objCreateSO.enquiryno = _enquiryNo
            ' The first part exchange is filled when the enquiry holds either a value in field 59
            ' or a model code in field 51.
            If Not dms.data("Enquiry", 59).IsNullOrEmpty OrElse Not dms.data("Enquiry", 51).IsNullOrEmpty Then

                objCreateSO.PxVehicleType(1) = dms.data("Enquiry", 50)
                ' The model code is stored with VM between its parts, and these are turned into
                ' dots for the sales order.
                objCreateSO.PxModelCode(1) = dms.data("Enquiry", 51).Replace(VM, ".")

                objCreateSO.PxRegDate(1) = dms.data("Enquiry", 52)
                objCreateSO.PxMileage(1) = dms.data("Enquiry", 53)
                objCreateSO.PxMotExpiry(1) = dms.data("Enquiry", 54)
                objCreateSO.PxColour(1) = dms.data("Enquiry", 55)

                objCreateSO.PxVatStatus(1) = dms.data("Enquiry", 56)
                objCreateSO.boatname(1) = dms.data("Enquiry", 100)

                ' A numeric reconditioning figure is divided by 100, so a stored 250 becomes 2.5,
                ' while an empty or non-numeric one becomes 0.
                If Not dms.data("Enquiry", 57).IsNullOrEmpty Then
                    If IsNumeric(dms.data("Enquiry", 57)) Then
                        objCreateSO.PxReconditioning(1) = dms.data("Enquiry", 57) / 100
                    Else
                        objCreateSO.PxReconditioning(1) = 0
                    End If
                Else
                    objCreateSO.PxReconditioning(1) = 0
                End If

                objCreateSO.PxSiv(1) = dms.datamr2("Enquiry", 58)
                objCreateSO.PxVal(1) = dms.datamr2("Enquiry", 59)
                objCreateSO.PxSettlement(1) = dms.datamr2("Enquiry", 61)

                objCreateSO.PxReg(1) = dms.data("Enquiry", 63)
                objCreateSO.PxChassis(1) = dms.data("Enquiry", 67)
                objCreateSO.PxEngineNo(1) = dms.data("Enquiry", 68)
                objCreateSO.PxUnderWrittenNotes(1) = dms.data("Enquiry", 64)

                ' Called after every slot-1 field is set, so it works from the complete
                ' part-exchange details.
                objCreateSO.populatePxCustomerRecord(1)

            End If
            'Should run based on whether there are multipxs so that we can accomodate dealers creating quotes via the wizard
            If Not IsNothing(_multiPXs) Then
                ' One scratch record is reused for each extra vehicle; its string has SVM replaced
                ' by AM, so each sub-value becomes a field that data() can read by number.
                dms.CreateRecordOnly("additionalPX")
                For pxCount As Integer = 1 To _multiPXs.vehicleCount
                    Try
                        ' Extra vehicles go into slots 2 onward, so the first vehicle in _multiPXs
                        ' lands in slot 2 after the enquiry's own part exchange.
                        Dim currentPX As JalriToEnqAdditionalPX = _multiPXs.PxVehicle(pxCount)
                        dms.record("additionalPX").StringVal = currentPX.pxRecordString.Replace(SVM, AM)

                        objCreateSO.PxVehicleType(pxCount + 1) = dms.data("additionalPX", 1)
                        objCreateSO.PxModelCode(pxCount + 1) = dms.data("additionalPX", 2)
                        objCreateSO.PxRegDate(pxCount + 1) = dms.data("additionalPX", 3)
                        objCreateSO.PxMileage(pxCount + 1) = dms.data("additionalPX", 4)
                        objCreateSO.PxMotExpiry(pxCount + 1) = dms.data("additionalPX", 5)
                        objCreateSO.PxColour(pxCount + 1) = dms.data("additionalPX", 6)
                        objCreateSO.PxVatStatus(pxCount + 1) = dms.data("additionalPX", 7)
                        objCreateSO.PxReconditioning(pxCount + 1) = dms.data("additionalPX", 8)
                        objCreateSO.PxSiv(pxCount + 1) = dms.datamr2("additionalPX", 9)
                        objCreateSO.PxVal(pxCount + 1) = dms.datamr2("additionalPX", 10)
                        objCreateSO.PxSettlement(pxCount + 1) = dms.datamr2("additionalPX", 12)
                        objCreateSO.PxReg(pxCount + 1) = dms.data("additionalPX", 14)
                        objCreateSO.PxUnderWrittenNotes(pxCount + 1) = dms.data("additionalPX", 15)
                        objCreateSO.PxChassis(pxCount + 1) = dms.data("additionalPX", 17)
                        objCreateSO.PxEngineNo(pxCount + 1) = dms.data("additionalPX", 18)
                        objCreateSO.populatePxCustomerRecord(pxCount + 1)
                    Catch ex As Exception
                        ' A failure on one extra vehicle is only logged and the loop moves on, so
                        ' the order is still created with the other vehicles.
                        WriteDiagnostics("Error on multi px to Quote: " & ex.Message)
                    End Try
                Next
            End If

            'built for the CIS and Recommendations project
            objCreateSO.CisID = dms.data("Enquiry", 123)
            objCreateSO.RecommendationID = dms.data("Enquiry", 124)
            ' The order is created only after every property above is set.
            objCreateSO.CreateOrder()

            ' The enquiry and its history are read again so the form shows what creating the order
            ' changed, then the part-exchange and vehicle details are reloaded from the sales
            ' order object.
            Await ReadEnquiryRecordAsync()
            Await PopulateHistoryAsync()
            ReloadPx(objCreateSO)
            ReloadVehicle(objCreateSO)

        Catch ex As Exception
            ' Any failure is logged and reported to the user.
            WriteDiagnostics("Catastrophic Error in Quotation: " & ex.Message)
            clsDmsData.DmsMsgbox("The quotation could not be created." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try


    End Function

    Private Async Function ChooseSalesmanAsync() As Task

        ' The enquiry string is kept so the Catch can undo the changes made below to fields 5, 34
        ' and 114.
        Dim originalEnquiry As String = dms.record("Enquiry").StringVal
        Try
            Using frmSelectSalesGroup As New frmChooseSalesGroup
                frmSelectSalesGroup.ShowDialog()
                ' OK means a salesman was chosen: change type 1 moves the enquiry from its current
                ' salesman in field 5, and type 3 moves it from the sales group in field 114,
                ' which is then cleared.
                If frmSelectSalesGroup.DialogResult = DialogResult.OK Then
                    dms.CreateRecordOnly("updateStaff")
                    dms.data("updateStaff", 1) = _enquiryNo    ' Statement1
                    ' Statement1 left in updateStaff to not break currently running programs
                    If Not dms.data("Enquiry", 5).IsNullOrEmpty Then ' If not empty then the user wants to change from salesman
                        dms.data("updateStaff", 2) = "1"
                        dms.data("updateStaff", 3) = dms.data("Enquiry", 5)
                    Else
                        dms.data("updateStaff", 2) = "3"
                        dms.data("updateStaff", 3) = dms.data("Enquiry", 114) 'Ehind_Sales_Group
                        dms.data("Enquiry", 114) = ""
                    End If
                    dms.data("Enquiry", 5) = frmSelectSalesGroup.selectedStaff

                    dms.data("Enquiry", 34) = DorleVo.clsDmsData.Date  ' uses system date as day may have changed since enquiry was opened
                    ' Field 4 carries the new owner, which here is the salesman just written into
                    ' field 5.
                    dms.data("updateStaff", 4) = dms.data("Enquiry", 5)   ' Statement4
                    dms.data("updateStaff", 5) = "0"   ' Statement5
                    ' The whole enquiry is appended after an AM, so the back-end program gets the
                    ' updateStaff fields followed by the updated enquiry fields in one record.
                    dms.record("updateStaff").StringVal &= AM & dms.record("Enquiry").StringVal
                    Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))
                ElseIf frmSelectSalesGroup.DialogResult = DialogResult.Yes Then
                    dms.CreateRecordOnly("updateStaff")
                    dms.data("updateStaff", 1) = _enquiryNo    ' Statement1
                    dms.data("updateStaff", 3) = dms.data("Enquiry", 5) 'Ethis_salesman
                    ' Statement1 left in updateStaff to not break currently running programs
                    If Not dms.data("Enquiry", 5).IsNullOrEmpty Then ' If not empty then the user wants to change from salesman
                        dms.data("updateStaff", 2) = "2"
                        dms.data("updateStaff", 3) = dms.data("Enquiry", 5)
                        dms.data("Enquiry", 5) = ""
                    Else
                        dms.data("updateStaff", 3) = dms.data("Enquiry", 5)
                        dms.data("updateStaff", 2) = "4"
                    End If
                    'Need to place new group code into NEW.GROUP.CODE
                    dms.data("Enquiry", 114) = frmSelectSalesGroup.selectedGroup

                    ' Statement2
                    dms.data("Enquiry", 34) = DorleVo.clsDmsData.Date  ' uses system date as day may have changed since enquiry was opened
                    ' Field 4 carries the new group code that was just written into field 114.
                    dms.data("updateStaff", 4) = dms.data("Enquiry", 114)   ' Statement4
                    dms.data("updateStaff", 5) = "0"   ' Statement5
                    dms.record("updateStaff").StringVal &= AM & dms.record("Enquiry").StringVal
                    Await dms.CallProgAsync("WIN.SALES.ENQUIRY.CHANGE.STAFF", dms.record("updateStaff"))
                End If
            End Using
        Catch ex As Exception
            ' Putting back the saved string undoes the owner and date changes made to the enquiry
            ' in memory, so the form does not keep a half-applied change.
            dms.record("Enquiry").StringVal = originalEnquiry
            WriteDiagnostics("Error changing staff: " & ex.Message)
            clsDmsData.DmsMsgbox("The enquiry owner could not be changed." & vbNewLine & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Function
End Class
