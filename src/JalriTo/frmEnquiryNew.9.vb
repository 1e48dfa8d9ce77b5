' Holds two actions of the enquiry form: recording a customer contact and turning the enquiry into
' a quotation through a sales order object loaded at run time. Both actions save the enquiry
' first. They then hand control to other dialogs or to the sales order object. Afterwards they
' reload the enquiry record and its history, so whatever those steps changed shows on the form.
' Quotation copies enquiry fields into the order. Part-exchange slot 1 comes from the enquiry
' itself, and slots 2 onward come from _multiPXs.
Imports DorleVo
Imports DmsObjects

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    ''' <summary>
    ''' Saves with True before opening any dialog, so the contact dialog works against the stored
    ''' enquiry rather than unsaved screen values.
    ''' </summary>
    Private Async Function RecordContact() As Task
        Me.Save(True)
        Dim Permission As Boolean
        ' Permission is True only when field 30 of the Enquiry record holds text; an empty value
        ' gives False.
        If String.IsNullOrEmpty(dms.data("Enquiry", 30, 0, 0)) Then
            Permission = False
        Else
            Permission = True
        End If

        ' The GDPR dialog opens modally only when ShouldIShow allows it, and always before the
        ' contact dialog; each Using block disposes its dialog once it closes.
        Using GDPR As New frmGdpr(_customerId, False)
            If GDPR.ShouldIShow Then GDPR.ShowDialog()
        End Using
        Using Contact As New frmEnquiryCustomerContact(_customerId, Permission, _enquiryNo, dms.data("Enquiry", 5, 0, 0))
            Contact.ShowDialog()
        End Using
        ' Reloading after both dialogs close lets changes made inside them appear in the record
        ' and the history.
        Await ReadEnquiryRecordAsync()
        Await PopulateHistoryAsync()
    End Function

    Private Async Function Quotation() As Task
        ' Stops with no message when QuickSave reports failure, so no order is built from unsaved
        ' data.
        If QuickSave() = False Then Exit Function

        If CBool(dms.hasLicence("CIS")) Then
            ' The result of the server call overwrites the checkCIS record; a value of 1 in its
            ' field 1 triggers the prompt, and answering No abandons the quotation.
            dms.record("checkCIS") = dms.CallProg("WIN.ENQUIRY.CHECK.CIS.FILLED", dms.record("checkCIS"))
            If CDbl(dms.data("checkCIS", 1, 0, 0)) = 1 AndAlso clsDmsData.DmsMsgbox("The customer information sheet has not been completed." & vbCrLf & "Continue anyway?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Function
        End If

        Try
            Dim objFuncs As New Functions
            ' The sales order object is created by name, so its members are bound at run time; a
            ' failing member call lands in the outer Catch.
            Dim objCreateSO = Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)

            objCreateSO.customerid = _customerId

            If dms.data("Enquiry", 11, 0, 0).Length > 0 Then objCreateSO.NewVehicleModelCode = dms.data("Enquiry", 11, 0, 0)
            objCreateSO.salesmanno = dms.data("Enquiry", 5, 0, 0)

            ' Without an instant quote, the user confirms the stock number; with one, it is
            ' assigned without asking.
            If String.IsNullOrEmpty(dms.data("Enquiry", 13, 0, 0)) = False And _CreateInstantQuote = False Then
                If clsDmsData.DmsMsgbox("Quote Stock No " & dms.data("Enquiry", 13, 0, 0) & "?", MsgBoxStyle.YesNo, "Quote Stock No from Vehicle Required") = MsgBoxResult.Yes Then
                    objCreateSO.StockNo = dms.data("Enquiry", 13, 0, 0)
                End If
            End If
            If _CreateInstantQuote Then objCreateSO.StockNo = dms.data("Enquiry", 13, 0, 0)

            objCreateSO.enquiryno = _enquiryNo

            ' Slot 1 is filled when either field 59 or field 51 has a value.
            If String.IsNullOrEmpty(dms.data("Enquiry", 59, 0, 0)) = False OrElse String.IsNullOrEmpty(dms.data("Enquiry", 51, 0, 0)) = False Then
                objCreateSO.PxVehicleType(1) = dms.data("Enquiry", 50, 0, 0)
                objCreateSO.PxModelCode(1) = dms.data("Enquiry", 51, 0, 0).Replace(clsDmsData.VM, ".")
                objCreateSO.PxRegDate(1) = dms.data("Enquiry", 52, 0, 0)
                objCreateSO.PxMileage(1) = dms.data("Enquiry", 53, 0, 0)
                objCreateSO.PxMotExpiry(1) = dms.data("Enquiry", 54, 0, 0)
                objCreateSO.PxColour(1) = dms.data("Enquiry", 55, 0, 0)
                objCreateSO.PxVatStatus(1) = dms.data("Enquiry", 56, 0, 0)
                objCreateSO.boatname(1) = dms.data("Enquiry", 100, 0, 0)
                If String.IsNullOrEmpty(dms.data("Enquiry", 57, 0, 0)) = False Then
                    ' Field 57 is divided by 100, so "1250" becomes 12.5; empty or non-numeric
                    ' text gives 0.
                    If IsNumeric(dms.data("Enquiry", 57, 0, 0)) Then objCreateSO.PxReconditioning(1) = CDbl(dms.data("Enquiry", 57, 0, 0)) / 100 Else objCreateSO.PxReconditioning(1) = 0
                Else
                    objCreateSO.PxReconditioning(1) = 0
                End If
                objCreateSO.PxSiv(1) = dms.datamr2("Enquiry", 58, 0, 0)
                objCreateSO.PxVal(1) = dms.datamr2("Enquiry", 59, 0, 0)
                objCreateSO.PxSettlement(1) = dms.datamr2("Enquiry", 61, 0, 0)
                objCreateSO.PxReg(1) = dms.data("Enquiry", 63, 0, 0)
                objCreateSO.PxChassis(1) = dms.data("Enquiry", 67, 0, 0)
                objCreateSO.PxEngineNo(1) = dms.data("Enquiry", 68, 0, 0)
                objCreateSO.PxUnderWrittenNotes(1) = dms.data("Enquiry", 64, 0, 0)
                objCreateSO.populatePxCustomerRecord(1)
            End If

            If IsNothing(_multiPXs) = False Then
                ' One scratch record is reused for each vehicle, and its StringVal is overwritten
                ' on every pass; replacing SVM with AM lets each part be read as a top-level
                ' field.
                dms.CreateRecordOnly("additionalPX")
                ' Vehicle n goes to slot n + 1, so slot 1 stays for the enquiry's own part
                ' exchange even when it was left empty.
                For multiPxs = 1 To _multiPXs.vehicleCount
                    ' A failure on one vehicle is logged and the loop moves on, which can leave
                    ' that slot partly filled.
                    Try
                        Dim myPX = _multiPXs.PxVehicle(multiPxs)

                        dms.record("additionalPX").StringVal = myPX.pxRecordString.Replace(clsDmsData.SVM, clsDmsData.AM)
                        objCreateSO.PxVehicleType(multiPxs + 1) = dms.data("additionalPX", 1, 0, 0)
                        objCreateSO.PxModelCode(multiPxs + 1) = dms.data("additionalPX", 2, 0, 0)
                        objCreateSO.PxRegDate(multiPxs + 1) = dms.data("additionalPX", 3, 0, 0)
                        objCreateSO.PxMileage(multiPxs + 1) = dms.data("additionalPX", 4, 0, 0)
                        objCreateSO.PxMotExpiry(multiPxs + 1) = dms.data("additionalPX", 5, 0, 0)
                        objCreateSO.PxColour(multiPxs + 1) = dms.data("additionalPX", 6, 0, 0)
                        objCreateSO.PxVatStatus(multiPxs + 1) = dms.data("additionalPX", 7, 0, 0)
                        ' This value is assigned as read, with no division by 100.
                        objCreateSO.PxReconditioning(multiPxs + 1) = dms.data("additionalPX", 8, 0, 0)
                        objCreateSO.PxSiv(multiPxs + 1) = dms.datamr2("additionalPX", 9, 0, 0)
                        objCreateSO.PxVal(multiPxs + 1) = dms.datamr2("additionalPX", 10, 0, 0)
                        objCreateSO.PxSettlement(multiPxs + 1) = dms.datamr2("additionalPX", 12, 0, 0)
                        objCreateSO.PxReg(multiPxs + 1) = dms.data("additionalPX", 14, 0, 0)
                        objCreateSO.PxUnderWrittenNotes(multiPxs + 1) = dms.data("additionalPX", 15, 0, 0)
                        objCreateSO.PxChassis(multiPxs + 1) = dms.data("additionalPX", 17, 0, 0)
                        objCreateSO.PxEngineNo(multiPxs + 1) = dms.data("additionalPX", 18, 0, 0)
                        objCreateSO.populatePxCustomerRecord(multiPxs + 1)
                    Catch ex As Exception
                        WriteDiagnostics("Error on multi px to Quote: " & ex.Message, Nothing)
                    End Try
                Next
            End If

            objCreateSO.CisID = dms.data("Enquiry", 123, 0, 0)
            objCreateSO.RecommendationID = dms.data("Enquiry", 124, 0, 0)

            ' The record and history reload only after the order is created; the reloads of part
            ' exchange and vehicle then read from the same order object.
            objCreateSO.CreateOrder()
            Await ReadEnquiryRecordAsync()
            Await PopulateHistoryAsync()
            ReloadPx(objCreateSO)
            ReloadVehicle(objCreateSO)
        Catch ex As Exception
            ' Any error in building or creating the order is logged and shown to the user, and it
            ' is not raised further.
            WriteDiagnostics("Catastrophic Error in Quotation: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The quotation could not be created." & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Quotation")
        End Try
    End Function

End Class
