Imports DorleVo
Imports DmsObjects

Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    Private Async Function RecordContact() As Task
        Me.Save(True)
        Dim Permission As Boolean
        ' Permission is true only when field 30 has a value.
        If String.IsNullOrEmpty(dms.data("Enquiry", 30, 0, 0)) Then
            Permission = False
        Else
            Permission = True
        End If

        Using GDPR As New frmGdpr(_customerId, False)
            ' The consent form appears only when it reports that it is needed, and always before
            ' the contact form.
            If GDPR.ShouldIShow Then GDPR.ShowDialog()
        End Using
        Using Contact As New frmEnquiryCustomerContact(_customerId, Permission, _enquiryNo, dms.data("Enquiry", 5, 0, 0))
            Contact.ShowDialog()
        End Using
        Await ReadEnquiryRecordAsync()
        Await PopulateHistoryAsync()
    End Function

    Private Async Function Quotation() As Task
        ' Nothing is created unless the enquiry saves.
        If QuickSave() = False Then Exit Function

        If CBool(dms.hasLicence("CIS")) Then
            dms.record("checkCIS") = dms.CallProg("WIN.ENQUIRY.CHECK.CIS.FILLED", dms.record("checkCIS"))
            ' When the returned field 1 equals 1, answering No stops the quotation before any
            ' order is created.
            If CDbl(dms.data("checkCIS", 1, 0, 0)) = 1 AndAlso clsDmsData.DmsMsgbox("The customer information sheet has not been completed." & vbCrLf & "Continue anyway?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Function
        End If

        Try
            Dim HelveticaIntegration As New Functions
            Dim htmlEditor = Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder.SalesOrder", Nothing)

            htmlEditor.customerid = _customerId

            ' An empty model code is not passed on.
            If dms.data("Enquiry", 11, 0, 0).Length > 0 Then htmlEditor.NewVehicleModelCode = dms.data("Enquiry", 11, 0, 0)
            htmlEditor.salesmanno = dms.data("Enquiry", 5, 0, 0)

            ' Without an instant quote, the stock number is copied only when it is present and the
            ' user confirms it.
            If String.IsNullOrEmpty(dms.data("Enquiry", 13, 0, 0)) = False And _CreateInstantQuote = False Then
                If clsDmsData.DmsMsgbox("Quote Stock No " & dms.data("Enquiry", 13, 0, 0) & "?", MsgBoxStyle.YesNo, "Quote Stock No from Vehicle Required") = MsgBoxResult.Yes Then
                    htmlEditor.StockNo = dms.data("Enquiry", 13, 0, 0)
                End If
            End If
            ' An instant quote always takes field 13 without asking, even when it is empty.
            If _CreateInstantQuote Then htmlEditor.StockNo = dms.data("Enquiry", 13, 0, 0)

            htmlEditor.enquiryno = _enquiryNo

            ' Slot 1 is filled only when field 59 or field 51 has a value.
            If String.IsNullOrEmpty(dms.data("Enquiry", 59, 0, 0)) = False OrElse String.IsNullOrEmpty(dms.data("Enquiry", 51, 0, 0)) = False Then
                htmlEditor.PxVehicleType(1) = dms.data("Enquiry", 50, 0, 0)
                htmlEditor.PxModelCode(1) = dms.data("Enquiry", 51, 0, 0).Replace(clsDmsData.VM, ".")
                htmlEditor.PxRegDate(1) = dms.data("Enquiry", 52, 0, 0)
                htmlEditor.PxMileage(1) = dms.data("Enquiry", 53, 0, 0)
                htmlEditor.PxMotExpiry(1) = dms.data("Enquiry", 54, 0, 0)
                htmlEditor.PxColour(1) = dms.data("Enquiry", 55, 0, 0)
                htmlEditor.PxVatStatus(1) = dms.data("Enquiry", 56, 0, 0)
                htmlEditor.boatname(1) = dms.data("Enquiry", 100, 0, 0)
                If String.IsNullOrEmpty(dms.data("Enquiry", 57, 0, 0)) = False Then
                    ' Field 57 holds reconditioning in hundredths, so 12550 becomes 125.5; a blank
                    ' or non-numeric value becomes 0.
                    If IsNumeric(dms.data("Enquiry", 57, 0, 0)) Then htmlEditor.PxReconditioning(1) = CDbl(dms.data("Enquiry", 57, 0, 0)) / 100 Else htmlEditor.PxReconditioning(1) = 0
                Else
                    htmlEditor.PxReconditioning(1) = 0
                End If
                htmlEditor.PxSiv(1) = dms.datamr2("Enquiry", 58, 0, 0)
                htmlEditor.PxVal(1) = dms.datamr2("Enquiry", 59, 0, 0)
                htmlEditor.PxSettlement(1) = dms.datamr2("Enquiry", 61, 0, 0)
                htmlEditor.PxReg(1) = dms.data("Enquiry", 63, 0, 0)
                htmlEditor.PxChassis(1) = dms.data("Enquiry", 67, 0, 0)
                htmlEditor.PxEngineNo(1) = dms.data("Enquiry", 68, 0, 0)
                htmlEditor.PxUnderWrittenNotes(1) = dms.data("Enquiry", 64, 0, 0)
                htmlEditor.populatePxCustomerRecord(1)
            End If

            If IsNothing(_multiPXs) = False Then
                dms.CreateRecordOnly("additionalPX")
                ' Extra trade-ins fill slots 2 onward, so the first extra vehicle goes to slot 2
                ' because slot 1 is kept for the enquiry's own trade-in.
                For multiPxs = 1 To _multiPXs.vehicleCount
                    Try
                        Dim myPX = _multiPXs.PxVehicle(multiPxs)

                        ' The same scratch record is overwritten for every vehicle, and its
                        ' separators are swapped so the fields below can be read by position.
                        dms.record("additionalPX").StringVal = myPX.pxRecordString.Replace(clsDmsData.SVM, clsDmsData.AM)
                        htmlEditor.PxVehicleType(multiPxs + 1) = dms.data("additionalPX", 1, 0, 0)
                        htmlEditor.PxModelCode(multiPxs + 1) = dms.data("additionalPX", 2, 0, 0)
                        htmlEditor.PxRegDate(multiPxs + 1) = dms.data("additionalPX", 3, 0, 0)
                        htmlEditor.PxMileage(multiPxs + 1) = dms.data("additionalPX", 4, 0, 0)
                        htmlEditor.PxMotExpiry(multiPxs + 1) = dms.data("additionalPX", 5, 0, 0)
                        htmlEditor.PxColour(multiPxs + 1) = dms.data("additionalPX", 6, 0, 0)
                        htmlEditor.PxVatStatus(multiPxs + 1) = dms.data("additionalPX", 7, 0, 0)
                        htmlEditor.PxReconditioning(multiPxs + 1) = dms.data("additionalPX", 8, 0, 0)
                        htmlEditor.PxSiv(multiPxs + 1) = dms.datamr2("additionalPX", 9, 0, 0)
                        htmlEditor.PxVal(multiPxs + 1) = dms.datamr2("additionalPX", 10, 0, 0)
                        htmlEditor.PxSettlement(multiPxs + 1) = dms.datamr2("additionalPX", 12, 0, 0)
                        htmlEditor.PxReg(multiPxs + 1) = dms.data("additionalPX", 14, 0, 0)
                        htmlEditor.PxUnderWrittenNotes(multiPxs + 1) = dms.data("additionalPX", 15, 0, 0)
                        htmlEditor.PxChassis(multiPxs + 1) = dms.data("additionalPX", 17, 0, 0)
                        htmlEditor.PxEngineNo(multiPxs + 1) = dms.data("additionalPX", 18, 0, 0)
                        htmlEditor.populatePxCustomerRecord(multiPxs + 1)
                    Catch ex As Exception
                        WriteDiagnostics("Error on multi px to Quote: " & ex.Message, Nothing)
                    End Try
                Next
            End If

            htmlEditor.CisID = dms.data("Enquiry", 123, 0, 0)
            htmlEditor.RecommendationID = dms.data("Enquiry", 124, 0, 0)

            htmlEditor.CreateOrder()
            ' The enquiry and its history are reloaded only after the order is created.
            Await ReadEnquiryRecordAsync()
            Await PopulateHistoryAsync()
            ReloadPx(htmlEditor)
            ReloadVehicle(htmlEditor)
        Catch ex As Exception
            WriteDiagnostics("Catastrophic Error in Quotation: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The quotation could not be created." & vbCrLf & ex.Message, MsgBoxStyle.OkOnly, "Quotation")
        End Try
    End Function

End Class
