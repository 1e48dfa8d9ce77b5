' Builds the filter criteria of a mailshot campaign by placing one small entry form at a time
' inside panelSelection and writing what the user submits into the "Mailshot" data through
' dms.set_Data. Each criterion has two steps. A setup method creates a child form, sets its
' labels, input types or lookup, embeds it docked in the panel and subscribes to its Add event.
' When Add fires, the matching _Event handler copies the entered values into dms with fixed
' numeric arguments, disposes the form and, in most handlers, clears the panel. Exceptions in
' either step are caught and sent to WriteDiagnostics with the method name.
Imports DorleVo
Imports TalvoTia

Partial Public Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

#Region " Customer"
    ''' <summary>
    ''' Offers a single text field for the start of a surname; the value is forwarded on submit by
    ''' Customer_Surname_Event.
    ''' </summary>
    Private Sub Customer_Surname()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Surname Begins with"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBString
            ' A Form must stop being top-level before it can be added to another control's
            ' Controls collection, otherwise WinForms throws; this must come before the Add call
            ' below.
            frm.TopLevel = False
            ' Removes whatever selection form was showing, so only one criterion form sits in the
            ' panel at a time; an unsubmitted form is simply dropped from view.
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            ' Subscribing before Show guarantees the submission reaches the handler, which
            ' receives the same form instance so it can read the entered values and dispose it.
            AddHandler frm.Add, AddressOf Customer_Surname_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Surname - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the surname text under argument 16 and the Surname field even when the box is empty,
    ''' unlike the range handlers further down, which skip blank values.
    ''' </summary>
    Private Sub Customer_Surname_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            dms.set_Data("Mailshot", 16, CORRESPONDENCE_DETAILS.Surname, 0, frm.Item(1))
            ' Item(1) has already been read above; the form is disposed only after its value has
            ' been passed to dms.
            frm.Dispose()
            frm = Nothing
            ' Empties the panel so the next criterion starts from a blank area.
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Surname_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same single-field pattern as Customer_Surname, here for a post code.
    ''' </summary>
    Private Sub Customer_Address()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Post Code"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBString
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Customer_Address_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Address - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Customer_Address_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' The post code is stored together with an "=" value in PostcodeType under argument
            ' 45; the enquiry source handler uses the same pairing of value and "=".
            dms.set_Data("Mailshot", 15, CORRESPONDENCE_DETAILS.Postcode, 0, frm.Item(1))
            dms.set_Data("Mailshot", 45, CORRESPONDENCE_DETAILS.PostcodeType, 0, "=")
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Address_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the numeric input type, so the STD dial code box accepts digits only as enforced by
    ''' DmsTextBox.
    ''' </summary>
    Private Sub Customer_Telephone()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "STD Dial Code"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBNumeric
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Customer_Telephone_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Telephone - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Customer_Telephone_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Written unconditionally under argument 17 and the TelNo field.
            dms.set_Data("Mailshot", 17, CORRESPONDENCE_DETAILS.TelNo, 0, frm.Item(1))
            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_Telephone_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the lookup form instead of free text; LookupItemName tells it which list,
    ''' "FIRST.CONTACT", to offer.
    ''' </summary>
    Private Sub Customer_EnquirySource()
        Try
            Dim frm As New frmNewMarketingBuildLookupForm()
            frm.Label_1 = "Enquiry Source"
            frm.LookupItemName = "FIRST.CONTACT"
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Customer_EnquirySource_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_EnquirySource - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Customer_EnquirySource_Event(ByVal frm As frmNewMarketingBuildLookupForm)
        Try
            ' An empty selection writes nothing, so any enquiry source already stored in dms stays
            ' as it was.
            If frm.Item(1) <> "" Then
                dms.set_Data("Mailshot", 5, CORRESPONDENCE_DETAILS.EnquirySourceCode, 0, frm.Item(1))
                dms.set_Data("MailShot", 35, CORRESPONDENCE_DETAILS.EnquirySourceCodeType, 0, "=")
            End If

            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_EnquirySource_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Branch picker form; it exposes a single Label property instead of the numbered Label_1 used
    ''' by the input forms.
    ''' </summary>
    Private Sub Customer_BranchNo()
        Try
            Dim frm As New frmNewMarketingBuildBranchForm()
            frm.Label = "Customer Branch"
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Customer_BranchNo_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_BranchNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Customer_BranchNo_Event(ByVal frm As frmNewMarketingBuildBranchForm)
        Try
            ' BranchList is a single string from the branch form; only a non-empty list is
            ' written, using the allBranches argument and the BranchNo field.
            If (frm.BranchList <> "") Then
                dms.set_Data("Mailshot", SEARCH_SET_INSPECTION_DETAILS.allBranches, BRANCHES.BranchNo, 0, frm.BranchList)
            End If


            frm.Dispose()
            frm = Nothing
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Customer_BranchNo_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Vehicle"

#Region "Make"
    ''' <summary>
    ''' The make form needs no label or data type settings; it shows its own fixed layout.
    ''' </summary>
    Private Sub Vehicle_Make()
        Try
            Dim frm As New frmNewMarketingBuildMakeCodeForm()
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_Make_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Make - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Vehicle_Make_Event(ByVal frm As frmNewMarketingBuildMakeCodeForm)
        Try
            ' Writes to the same arguments as Vehicle_Model_Event (13 with ModelCode, 43 with
            ' ModelType), so a make choice and a model choice feed the same ModelCode and
            ' ModelType entries.
            dms.set_Data("Mailshot", 13, VEHICLE.ModelCode, 0, frm.ModelCode)
            dms.set_Data("MailShot", 43, VEHICLE.ModelType, 0, frm.SelectionType)
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Make_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Model"
    ''' <summary>
    ''' Model selection form, wired exactly like Vehicle_Make but with a different form type.
    ''' </summary>
    Private Sub Vehicle_Model()
        Try
            Dim frm As New frmNewMarketingModelCodeForm()
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_Model_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Model - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Vehicle_Model_Event(ByVal frm As frmNewMarketingModelCodeForm)
        Try
            ' Passes both the chosen code and the form's SelectionType, so the stored code carries
            ' the kind of match the user picked.
            dms.set_Data("Mailshot", 13, VEHICLE.ModelCode, 0, frm.ModelCode)
            dms.set_Data("MailShot", 43, VEHICLE.ModelType, 0, frm.SelectionType)
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Model_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Veh Id Nos "

    ''' <summary>
    ''' Id No 1->ChassisNo, 2->VIN, 3->EngineNo, 4->GearBoxNo
    ''' </summary>
    Private Sub Vehicle_Id(ByVal IdNo As Integer)
        ' IdNo selects the caption, e.g. IdNo 3 shows "Engine No"; a value outside 1 to 4 leaves
        ' the designer's caption in place but still continues.
        Try
            Dim frm As New frmNewMarketingBuildModelIdForm()
            frm.TopLevel = False
            Select Case IdNo
                Case "1"
                    frm.Label1.Text = "Chassis No"
                Case "2"
                    frm.Label1.Text = "VIN No"
                Case "3"
                    frm.Label1.Text = "Engine No"
                Case "4"
                    frm.Label1.Text = "GearBox No"
            End Select
            ' Amc carries IdNo to Vehicle_Id_Event, where it becomes the field argument, so the
            ' same handler serves all four identifier kinds.
            frm.Amc = IdNo
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_Id_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Id - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Vehicle_Id_Event(ByVal frm As frmNewMarketingBuildModelIdForm)
        Try
            ' For IdNo 2 this writes the text as set_Data("Mailshot", 14, 2, 0, txt), then the
            ' match type as set_Data("MailShot", 44, 2, 0, SelectionType).
            dms.set_Data("Mailshot", 14, frm.Amc, 0, frm.txt)
            dms.set_Data("MailShot", 44, frm.Amc, 0, frm.SelectionType)
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Id_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Reg No and year "
    ''' <summary>
    ''' Two text fields: the first takes a registration prefix or year, the second a suffix.
    ''' </summary>
    Private Sub Vehicle_RegNo()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Reg Prefix or Year"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBString
            frm.Label_2 = "Reg Suffix"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBString
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_RegNo_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegNo - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Vehicle_RegNo_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Each part is stored only if filled in, both under argument 17 but with different
            ' fields, so the user may give just a year or just a suffix.
            If frm.Item(1) <> "" Then
                dms.set_Data("Mailshot", 17, VEHICLE.RegistrationYear, 0, frm.Item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_Data("Mailshot", 17, VEHICLE.RegistrationNo, 0, frm.Item(2))
            End If

            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegNo_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Reg Date"
    ''' <summary>
    ''' Two date fields make a from/to range for the registration date.
    ''' </summary>
    Private Sub Vehicle_RegDate()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Reg Date From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBDate
            frm.Label_2 = "Reg Date To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBDate
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_RegDate_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegDate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Vehicle_RegDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Only the bounds that were entered are written, so a range can be open at either end:
            ' with just "Reg Date From" filled, only the call with field 3 runs.
            If frm.Item(1) <> "" Then
                dms.set_Data("Mailshot", 17, 3, 0, frm.Item(1))
            End If
            If frm.Item(2) <> "" Then
                ' The upper bound goes to field 4, next to the lower bound's field 3 under the
                ' same argument 17.
                dms.set_Data("Mailshot", 17, 4, 0, frm.Item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_RegDate_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Delivery Date"
    ''' <summary>
    ''' Same two-date range pattern as Vehicle_RegDate, for the delivery date.
    ''' </summary>
    Private Sub Vehicle_DeliveryDate()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Delivery Date From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBDate
            frm.Label_2 = "Delivery Date To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBDate
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_DeliveryDate_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_DeliveryDate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Vehicle_DeliveryDate_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            If frm.Item(1) <> "" Then
                ' Delivery range bounds use fields 5 and 6 under argument 17, each written only
                ' when entered.
                dms.set_Data("Mailshot", 17, 5, 0, frm.Item(1))
            End If
            If frm.Item(2) <> "" Then
                dms.set_Data("Mailshot", 17, 6, 0, frm.Item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_DeliveryDate_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Finance Company"
    ''' <summary>
    ''' Reuses the customer picker form for choosing a finance company; only its caption is changed.
    ''' </summary>
    Private Sub Vehicle_Finance_FinanceCo()
        Try
            Dim frm As New frmNewMarketingBuildSelectCustomerForm()
            With frm
                .Label1.Text = "Finance Company"
                .TopLevel = False
            End With
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_Finance_FinanceCo_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceCo - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Vehicle_Finance_FinanceCo_Event(ByVal frm As frmNewMarketingBuildSelectCustomerForm)
        Try
            ' The selected company's CustomerId is written without an empty check, under the
            ' vehicleFinanceCoRequired argument and the FinanceCoId field.
            dms.set_Data("Mailshot", SEARCH_SET_FINANCE_DETAILS.vehicleFinanceCoRequired, FINANCE_DETAILS.FinanceCoId, 0, frm.CustomerId)
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceCo_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "Finance Expiry"
    ''' <summary>
    ''' Two-date range for the finance expiry date.
    ''' </summary>
    Private Sub Vehicle_Finance_FinanceExpiry()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Finance Expiry Date From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBDate
            frm.Label_2 = "Finance Exiry Date To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBDate
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_Finance_FinanceExpiry_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceExpiry - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Vehicle_Finance_FinanceExpiry_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Expiry bounds go under argument 27 with fields 1 and 2, each skipped when its box is
            ' blank.
            If frm.Item(1) <> "" Then
                dms.set_Data("Mailshot", 27, 1, 0, frm.Item(1))

            End If
            If frm.Item(2) <> "" Then
                dms.set_Data("Mailshot", 27, 2, 0, frm.Item(2))

            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_Finance_FinanceExpiry_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Currency-typed fields, so both bounds are entered as monetary amounts.
    ''' </summary>
    Private Sub Vehicle_SalePrice()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Sale Price From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBCurrency
            frm.Label_2 = "Sale Price To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBCurrency
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_SalePrice_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_SalePrice - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Vehicle_SalePrice_Event(ByVal frm As frmNewMarketingBuildInputDataForm)
        Try
            ' Lower and upper price bounds use fields 7 and 8 under argument 17; either may be
            ' left empty to leave that end open.
            If frm.Item(1) <> "" Then
                dms.set_Data("Mailshot", 17, 7, 0, frm.Item(1))

            End If
            If frm.Item(2) <> "" Then
                dms.set_Data("Mailshot", 17, 8, 0, frm.Item(2))
            End If
            frm.Dispose()
            panelSelection.Controls.Clear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_SalePrice_Event - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Two-date range for the extended warranty expiry, set up the same way as the other range
    ''' criteria and handed to Vehicle_WarrantyExpiry_Event on submit.
    ''' </summary>
    Private Sub Vehicle_WarrantyExpiry()
        Try
            Dim frm As New frmNewMarketingBuildInputDataForm()
            frm.Label_1 = "Extended Warranty Expiry Date From"
            frm.DataType_1 = DorleVo.DmsTextBox.DataType.VBDate
            frm.Label_2 = "Extended Warranty Date To"
            frm.DataType_2 = DorleVo.DmsTextBox.DataType.VBDate
            frm.TopLevel = False
            panelSelection.Controls.Clear()
            panelSelection.Controls.Add(frm)
            frm.Dock = DockStyle.Fill
            AddHandler frm.Add, AddressOf Vehicle_WarrantyExpiry_Event
            frm.Show()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingBuildCampaign.Vehicle_WarrantyExpiry - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

End Class
