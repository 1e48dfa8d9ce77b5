Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryNew))
        Dim LinearScaleRange17 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange18 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange19 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange20 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange21 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Me.btnViewVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnViewVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewVehicle.Name = "btnViewVehicle"
        '
        'BtnCIS
        '
        Me.BtnCIS.Caption = "Information Sheet"
        Me.BtnCIS.CausesValidation = True
        Me.BtnCIS.Id = 10
        Me.BtnCIS.ImageOptions.Image = CType(resources.GetObject("BtnCIS.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCIS.ImageOptions.LargeImage = CType(resources.GetObject("BtnCIS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCIS.Name = "BtnCIS"
        Me.BtnCIS.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BtnSubmitProposal
        '
        Me.BtnSubmitProposal.Caption = "Finance Proposal"
        Me.BtnSubmitProposal.CausesValidation = True
        Me.BtnSubmitProposal.Id = 11
        Me.BtnSubmitProposal.ImageOptions.Image = CType(resources.GetObject("BtnSubmitProposal.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSubmitProposal.ImageOptions.LargeImage = CType(resources.GetObject("BtnSubmitProposal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSubmitProposal.Name = "BtnSubmitProposal"
        Me.BtnSubmitProposal.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnRecommandation
        '
        Me.btnRecommandation.Caption = "Recommendation"
        Me.btnRecommandation.CausesValidation = True
        Me.btnRecommandation.Id = 12
        Me.btnRecommandation.ImageOptions.Image = CType(resources.GetObject("btnRecommandation.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecommandation.ImageOptions.LargeImage = CType(resources.GetObject("btnRecommandation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecommandation.Name = "btnRecommandation"
        Me.btnRecommandation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnribbonSendSMS
        '
        Me.btnribbonSendSMS.Caption = "Send SMS"
        Me.btnribbonSendSMS.Id = 13
        Me.btnribbonSendSMS.ImageOptions.Image = CType(resources.GetObject("btnribbonSendSMS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnribbonSendSMS.ImageOptions.LargeImage = CType(resources.GetObject("btnribbonSendSMS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnribbonSendSMS.Name = "btnribbonSendSMS"
        '
        'btnSearchVehicle
        '
        Me.btnSearchVehicle.Caption = "Search"
        Me.btnSearchVehicle.Id = 14
        Me.btnSearchVehicle.ImageOptions.Image = CType(resources.GetObject("btnSearchVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearchVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnSearchVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSearchVehicle.Name = "btnSearchVehicle"
        '
        'btnRibbonAppraisal
        '
        Me.btnRibbonAppraisal.Caption = "Appraisal"
        Me.btnRibbonAppraisal.Id = 15
        Me.btnRibbonAppraisal.ImageOptions.Image = CType(resources.GetObject("btnRibbonAppraisal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRibbonAppraisal.ImageOptions.LargeImage = CType(resources.GetObject("btnRibbonAppraisal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRibbonAppraisal.Name = "btnRibbonAppraisal"
        '
        'btnAddPx
        '
        Me.btnAddPx.Caption = "Additional Px"
        Me.btnAddPx.Id = 16
        Me.btnAddPx.ImageOptions.DisabledLargeImage = CType(resources.GetObject("btnAddPx.ImageOptions.DisabledLargeImage"), System.Drawing.Image)
        Me.btnAddPx.ImageOptions.SvgImage = CType(resources.GetObject("btnAddPx.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddPx.Name = "btnAddPx"
        '
        'btnCreateAppointment
        '
        Me.btnCreateAppointment.Caption = "Appointment"
        Me.btnCreateAppointment.Id = 17
        Me.btnCreateAppointment.ImageOptions.Image = CType(resources.GetObject("btnCreateAppointment.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateAppointment.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateAppointment.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateAppointment.Name = "btnCreateAppointment"
        '
        'btnBookTestDrive
        '
        Me.btnBookTestDrive.Caption = "Book Test Drive"
        Me.btnBookTestDrive.Id = 18
        Me.btnBookTestDrive.ImageOptions.Image = CType(resources.GetObject("btnBookTestDrive.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBookTestDrive.ImageOptions.LargeImage = CType(resources.GetObject("btnBookTestDrive.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnBookTestDrive.Name = "btnBookTestDrive"
        '
        'btnCreateFollowup
        '
        Me.btnCreateFollowup.Caption = "Follow Up"
        Me.btnCreateFollowup.Id = 19
        Me.btnCreateFollowup.ImageOptions.Image = CType(resources.GetObject("btnCreateFollowup.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateFollowup.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateFollowup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateFollowup.Name = "btnCreateFollowup"
        '
        'btnCreateProvenanceCheck
        '
        Me.btnCreateProvenanceCheck.Caption = "Update Provenance Check"
        Me.btnCreateProvenanceCheck.Id = 20
        Me.btnCreateProvenanceCheck.ImageOptions.Image = CType(resources.GetObject("btnCreateProvenanceCheck.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateProvenanceCheck.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateProvenanceCheck.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateProvenanceCheck.Name = "btnCreateProvenanceCheck"
        '
        'btnViewProvenance
        '
        Me.btnViewProvenance.Caption = "View Provenance"
        Me.btnViewProvenance.Id = 21
        Me.btnViewProvenance.ImageOptions.Image = CType(resources.GetObject("btnViewProvenance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewProvenance.ImageOptions.LargeImage = CType(resources.GetObject("btnViewProvenance.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewProvenance.Name = "btnViewProvenance"
        '
        'btnChangeSalesExec
        '
        Me.btnChangeSalesExec.Caption = "Re-assign"
        Me.btnChangeSalesExec.Hint = "Assign to another Sales Exec or Group"
        Me.btnChangeSalesExec.Id = 22
        Me.btnChangeSalesExec.ImageOptions.LargeImageIndex = 4
        Me.btnChangeSalesExec.Name = "btnChangeSalesExec"
        '
        'btnPaymentRequest
        '
        Me.btnPaymentRequest.Caption = "Payment Request"
        Me.btnPaymentRequest.Id = 23
        Me.btnPaymentRequest.ImageOptions.SvgImage = CType(resources.GetObject("btnPaymentRequest.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnPaymentRequest.Name = "btnPaymentRequest"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 24
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'financeApplyBtn
        '
        Me.financeApplyBtn.Caption = "Finance Apply"
        Me.financeApplyBtn.Id = 26
        Me.financeApplyBtn.ImageOptions.Image = CType(resources.GetObject("financeApplyBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.financeApplyBtn.ImageOptions.LargeImage = CType(resources.GetObject("financeApplyBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.financeApplyBtn.Name = "financeApplyBtn"
        '
        'emailFinanceBtn
        '
        Me.emailFinanceBtn.Caption = "E-Mail Finance"
        Me.emailFinanceBtn.Id = 27
        Me.emailFinanceBtn.ImageOptions.Image = CType(resources.GetObject("emailFinanceBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.emailFinanceBtn.ImageOptions.LargeImage = CType(resources.GetObject("emailFinanceBtn.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.emailFinanceBtn.Name = "emailFinanceBtn"
        '
        'VehicleLogistics
        '
        Me.VehicleLogistics.Caption = "Book Vehicle Movement"
        Me.VehicleLogistics.Enabled = False
        Me.VehicleLogistics.Id = 28
        Me.VehicleLogistics.ImageOptions.SvgImage = CType(resources.GetObject("VehicleLogistics.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.VehicleLogistics.Name = "VehicleLogistics"
        '
        'btnReserve
        '
        Me.btnReserve.Caption = "Reserve"
        Me.btnReserve.Id = 29
        Me.btnReserve.ImageOptions.SvgImage = CType(resources.GetObject("btnReserve.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnReserve.Name = "btnReserve"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "View MOT Data"
        Me.BarButtonItem2.Id = 30
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "AutoTrader Retail Check"
        Me.BarButtonItem3.Enabled = False
        Me.BarButtonItem3.Id = 31
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Features"
        Me.BarButtonItem4.Enabled = False
        Me.BarButtonItem4.Id = 32
        Me.BarButtonItem4.ImageOptions.Image = CType(resources.GetObject("BarButtonItem4.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem4.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BtnViewAiChat
        '
        Me.BtnViewAiChat.Caption = "View AI Chat"
        Me.BtnViewAiChat.Id = 33
        Me.BtnViewAiChat.ImageOptions.LargeImage = CType(resources.GetObject("BtnViewAiChat.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnViewAiChat.Name = "BtnViewAiChat"
        '
        'btnGuideValuation
        '
        Me.btnGuideValuation.Caption = "Guide Valuation"
        Me.btnGuideValuation.Description = "Update Guide Valuation"
        Me.btnGuideValuation.Id = 34
        Me.btnGuideValuation.ImageOptions.Image = CType(resources.GetObject("btnGuideValuation.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGuideValuation.ImageOptions.LargeImage = CType(resources.GetObject("btnGuideValuation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnGuideValuation.Name = "btnGuideValuation"
        '
        'ribbonCustomer
        '
        Me.ribbonCustomer.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup13, Me.RibbonPageGroup15, Me.RibbonPageGroup4})
        Me.ribbonCustomer.ImageOptions.SvgImage = CType(resources.GetObject("ribbonCustomer.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonCustomer.Name = "ribbonCustomer"
        Me.ribbonCustomer.Text = "Customer"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCustomer2)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "View"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnRecordContact2)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnRecordTestDrive)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnSendEmail)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.btnribbonSendSMS)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BtnQuote)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Process"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Actions"
        '
        'ribbonActivity
        '
        Me.ribbonActivity.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup16, Me.RibbonPageGroup8})
        Me.ribbonActivity.ImageOptions.SvgImage = CType(resources.GetObject("ribbonActivity.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonActivity.Name = "ribbonActivity"
        Me.ribbonActivity.Text = "Activity"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRecordContact2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCreateFollowup)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCreateAppointment)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnBookTestDrive)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRecordTestDrive)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSendEmail)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnribbonSendSMS)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnViewAiChat)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BtnQuote)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.btnChangeSalesExec)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Process"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Actions"
        '
        'ribbonVehicleRequired
        '
        Me.ribbonVehicleRequired.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ribbonPageVehicle, Me.RibbonPageGroup9})
        Me.ribbonVehicleRequired.ImageOptions.SvgImage = CType(resources.GetObject("ribbonVehicleRequired.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonVehicleRequired.Name = "ribbonVehicleRequired"
        Me.ribbonVehicleRequired.Text = "Vehicle Required"
        '
        'ribbonPageVehicle
        '
        Me.ribbonPageVehicle.ItemLinks.Add(Me.btnViewVehicle)
        Me.ribbonPageVehicle.ItemLinks.Add(Me.btnSearchVehicle)
        Me.ribbonPageVehicle.ItemLinks.Add(Me.btnReserve)
        Me.ribbonPageVehicle.Name = "ribbonPageVehicle"
        Me.ribbonPageVehicle.Text = "Vehicle"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Actions"
        '
        'ribbonPx
        '
        Me.ribbonPx.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup10})
        Me.ribbonPx.ImageOptions.SvgImage = CType(resources.GetObject("ribbonPx.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonPx.Name = "ribbonPx"
        Me.ribbonPx.Text = "Part Exchange"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnRibbonAppraisal)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnAddPx)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnCreateProvenanceCheck)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnViewProvenance)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.btnGuideValuation)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Process"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Actions"
        '
        'ribbonFinance
        '
        Me.ribbonFinance.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup11})
        Me.ribbonFinance.ImageOptions.SvgImage = CType(resources.GetObject("ribbonFinance.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonFinance.Name = "ribbonFinance"
        Me.ribbonFinance.Text = "Finance"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnDemandsNeeds2)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnCIS)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRecommandation)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnSubmitProposal)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnQuote)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.financeApplyBtn)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.emailFinanceBtn)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Actions"
        '
        'ribbonCallHistory
        '
        Me.ribbonCallHistory.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.ribbonCallHistory.ImageOptions.SvgImage = CType(resources.GetObject("ribbonCallHistory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonCallHistory.Name = "ribbonCallHistory"
        Me.ribbonCallHistory.Text = "Call History"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Actions"
        '
        'ribbonNotes
        '
        Me.ribbonNotes.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.ribbonNotes.ImageOptions.SvgImage = CType(resources.GetObject("ribbonNotes.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonNotes.Name = "ribbonNotes"
        Me.ribbonNotes.Text = "Notes"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Actions"
        '
        'ribbonSalesProcessing
        '
        Me.ribbonSalesProcessing.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup17})
        Me.ribbonSalesProcessing.ImageOptions.SvgImage = CType(resources.GetObject("ribbonSalesProcessing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribbonSalesProcessing.Name = "ribbonSalesProcessing"
        Me.ribbonSalesProcessing.Text = "Sales Processing"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.btnPaymentRequest)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.VehicleLogistics)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        '
        'pnlPxQuick
        '
        Me.pnlPxQuick.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlPxQuick.AutoSize = True
        Me.pnlPxQuick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlPxQuick.Location = New System.Drawing.Point(1, 296)
        Me.pnlPxQuick.Name = "pnlPxQuick"
        Me.pnlPxQuick.Size = New System.Drawing.Size(4, 4)
        Me.pnlPxQuick.TabIndex = 125
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(88, 80)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(188, 27)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.StandardText
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(43, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Name"
        Me.Label5.TextAlign = "MiddleRight"
        '
        'txtSalesman
        '
        Me.txtSalesman.AIPrompt = ""
        Me.txtSalesman.Amc = 1
        Me.txtSalesman.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesman.Appearance.Options.UseFont = True
        Me.txtSalesman.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSalesman.DmsDataControl = Nothing
        Me.txtSalesman.Enabled = False
        Me.txtSalesman.HintText = ""
        Me.txtSalesman.IsModified = False
        Me.txtSalesman.IsSage = False
        Me.txtSalesman.Location = New System.Drawing.Point(86, 149)
        Me.txtSalesman.MultiLine = False
        Me.txtSalesman.MultiLineSeperator = "ü"
        Me.txtSalesman.Name = "txtSalesman"
        Me.txtSalesman.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSalesman.Password = False
        Me.txtSalesman.ReadOnly = False
        Me.txtSalesman.RecordName = "Salesman"
        Me.txtSalesman.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSalesman.SelectionStart = 0
        Me.txtSalesman.Size = New System.Drawing.Size(190, 24)
        Me.txtSalesman.Svmc = 0
        Me.txtSalesman.TabIndex = 5
        Me.txtSalesman.TabStop = False
        Me.txtSalesman.Type = DorleVo.DmsTextBox.DataType.StandardText
        Me.txtSalesman.Vmc = 0
        Me.txtSalesman.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Sales Executive"
        Me.Label6.TextAlign = "MiddleRight"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(86, 119)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Enquiry"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(94, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DateDMY
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(25, 238)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Sub Source"
        Me.Label23.TextAlign = "MiddleRight"
        '
        'LkpEnquirySource
        '
        Me.LkpEnquirySource.AllowCreate = False
        Me.LkpEnquirySource.Amc = 4
        Me.LkpEnquirySource.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpEnquirySource.Appearance.Options.UseFont = True
        Me.LkpEnquirySource.CacheResults = True
        Me.LkpEnquirySource.DefaultValue = ""
        Me.LkpEnquirySource.Description = Nothing
        Me.LkpEnquirySource.DmsDataControl = Nothing
        Me.LkpEnquirySource.DmsRecordName = "Enquiry"
        Me.LkpEnquirySource.IsCompany = False
        Me.LkpEnquirySource.Location = New System.Drawing.Point(86, 206)
        Me.LkpEnquirySource.LookupAmc = "1"
        Me.LkpEnquirySource.LookupData = ""
        Me.LkpEnquirySource.LookupFileName = "PROFILE.TABLES"
        Me.LkpEnquirySource.LookupItemName = "ENQUIRY.SOURCE"
        Me.LkpEnquirySource.Name = "LkpEnquirySource"
        Me.LkpEnquirySource.Size = New System.Drawing.Size(144, 27)
        Me.LkpEnquirySource.Svmc = 0
        Me.LkpEnquirySource.TabIndex = 8
        Me.LkpEnquirySource.Value = Nothing
        Me.LkpEnquirySource.Vmc = 1
        '
        'LkpEnquirySubSource
        '
        Me.LkpEnquirySubSource.AllowCreate = False
        Me.LkpEnquirySubSource.Amc = 4
        Me.LkpEnquirySubSource.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpEnquirySubSource.Appearance.Options.UseFont = True
        Me.LkpEnquirySubSource.CacheResults = True
        Me.LkpEnquirySubSource.DefaultValue = ""
        Me.LkpEnquirySubSource.Description = Nothing
        Me.LkpEnquirySubSource.DmsDataControl = Nothing
        Me.LkpEnquirySubSource.DmsRecordName = "Enquiry"
        Me.LkpEnquirySubSource.Enabled = False
        Me.LkpEnquirySubSource.IsCompany = False
        Me.LkpEnquirySubSource.Location = New System.Drawing.Point(86, 238)
        Me.LkpEnquirySubSource.LookupAmc = "1"
        Me.LkpEnquirySubSource.LookupData = ""
        Me.LkpEnquirySubSource.LookupFileName = ""
        Me.LkpEnquirySubSource.LookupItemName = ""
        Me.LkpEnquirySubSource.Name = "LkpEnquirySubSource"
        Me.LkpEnquirySubSource.Size = New System.Drawing.Size(144, 25)
        Me.LkpEnquirySubSource.Svmc = 0
        Me.LkpEnquirySubSource.TabIndex = 9
        Me.LkpEnquirySubSource.Value = Nothing
        Me.LkpEnquirySubSource.Vmc = 2
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(16, 179)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 13)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "Enquiry Type"
        Me.Label24.TextAlign = "MiddleRight"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Date Created"
        Me.Label3.TextAlign = "MiddleRight"
        '
        'LkpEnquiryType
        '
        Me.LkpEnquiryType.AllowCreate = False
        Me.LkpEnquiryType.Amc = 4
        Me.LkpEnquiryType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpEnquiryType.Appearance.Options.UseFont = True
        Me.LkpEnquiryType.CacheResults = True
        Me.LkpEnquiryType.DefaultValue = ""
        Me.LkpEnquiryType.Description = Nothing
        Me.LkpEnquiryType.DmsDataControl = Nothing
        Me.LkpEnquiryType.DmsRecordName = "Enquiry"
        Me.LkpEnquiryType.IsCompany = False
        Me.LkpEnquiryType.Location = New System.Drawing.Point(86, 179)
        Me.LkpEnquiryType.LookupAmc = "1"
        Me.LkpEnquiryType.LookupData = ""
        Me.LkpEnquiryType.LookupFileName = "PROFILE.TABLES"
        Me.LkpEnquiryType.LookupItemName = "ENQUIRY.TYPES"
        Me.LkpEnquiryType.Name = "LkpEnquiryType"
        Me.LkpEnquiryType.Size = New System.Drawing.Size(144, 24)
        Me.LkpEnquiryType.Svmc = 0
        Me.LkpEnquiryType.TabIndex = 4
        Me.LkpEnquiryType.Value = Nothing
        Me.LkpEnquiryType.Vmc = 3
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(7, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Enquiry Source"
        Me.Label4.TextAlign = "MiddleRight"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enquiry No"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'txtEnquiryNo
        '
        Me.txtEnquiryNo.AIPrompt = ""
        Me.txtEnquiryNo.Amc = 1
        Me.txtEnquiryNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnquiryNo.Appearance.Options.UseFont = True
        Me.txtEnquiryNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEnquiryNo.DmsDataControl = Nothing
        Me.txtEnquiryNo.Enabled = False
        Me.txtEnquiryNo.HintText = ""
        Me.txtEnquiryNo.IsModified = False
        Me.txtEnquiryNo.IsSage = False
        Me.txtEnquiryNo.Location = New System.Drawing.Point(85, 46)
        Me.txtEnquiryNo.MultiLine = False
        Me.txtEnquiryNo.MultiLineSeperator = "ü"
        Me.txtEnquiryNo.Name = "txtEnquiryNo"
        Me.txtEnquiryNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtEnquiryNo.Password = False
        Me.txtEnquiryNo.ReadOnly = False
        Me.txtEnquiryNo.RecordName = "EnquiryRef"
        Me.txtEnquiryNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEnquiryNo.SelectionStart = 0
        Me.txtEnquiryNo.Size = New System.Drawing.Size(95, 24)
        Me.txtEnquiryNo.Svmc = 0
        Me.txtEnquiryNo.TabIndex = 1
        Me.txtEnquiryNo.Type = DorleVo.DmsTextBox.DataType.StandardText
        Me.txtEnquiryNo.Vmc = 0
        Me.txtEnquiryNo.WordWrap = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GroupControl2.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl2.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl2.Controls.Add(Me.grpBuyerIntentScore)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(302, 671)
        Me.GroupControl2.TabIndex = 28
        Me.GroupControl2.Text = "General Details"
        '
        'grpBuyerIntentScore
        '
        Me.grpBuyerIntentScore.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpBuyerIntentScore.Appearance.Options.UseBackColor = True
        Me.grpBuyerIntentScore.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grpBuyerIntentScore.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.grpBuyerIntentScore.AppearanceCaption.Options.UseFont = True
        Me.grpBuyerIntentScore.AppearanceCaption.Options.UseForeColor = True
        Me.grpBuyerIntentScore.Controls.Add(Me.gaugeIntent)
        Me.grpBuyerIntentScore.Location = New System.Drawing.Point(19, 550)
        Me.grpBuyerIntentScore.Name = "grpBuyerIntentScore"
        Me.grpBuyerIntentScore.Padding = New System.Windows.Forms.Padding(2)
        Me.grpBuyerIntentScore.Size = New System.Drawing.Size(273, 121)
        Me.grpBuyerIntentScore.TabIndex = 26
        Me.grpBuyerIntentScore.Text = "Buyer Intent Score"
        Me.grpBuyerIntentScore.Visible = False
        '
        'gaugeIntent
        '
        Me.gaugeIntent.AutoLayout = False
        Me.gaugeIntent.Controls.Add(Me.Label45)
        Me.gaugeIntent.Controls.Add(Me.Label37)
        Me.gaugeIntent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gaugeIntent.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.linearGauge11})
        Me.gaugeIntent.Location = New System.Drawing.Point(4, 23)
        Me.gaugeIntent.Name = "gaugeIntent"
        Me.gaugeIntent.Size = New System.Drawing.Size(265, 94)
        Me.gaugeIntent.TabIndex = 0
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(229, 72)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 135
        Me.Label45.Text = "High"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 13)
        Me.Label37.TabIndex = 134
        Me.Label37.Text = "Low"
        '
        'linearGauge11
        '
        Me.linearGauge11.AutoSize = DevExpress.Utils.DefaultBoolean.[True]
        Me.linearGauge11.Bounds = New System.Drawing.Rectangle(6, 6, 252, 94)
        Me.linearGauge11.Markers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleMarkerComponent() {Me.LinearScaleMarkerComponent2})
        Me.linearGauge11.Name = "linearGauge11"
        Me.linearGauge11.Orientation = DevExpress.XtraGauges.Core.Model.ScaleOrientation.Horizontal
        Me.linearGauge11.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent() {Me.LinearScaleComponent1})
        '
        'LinearScaleMarkerComponent2
        '
        Me.LinearScaleMarkerComponent2.LinearScale = Me.LinearScaleComponent1
        Me.LinearScaleMarkerComponent2.Name = "linearGauge11_Marker1"
        Me.LinearScaleMarkerComponent2.Shader = New DevExpress.XtraGauges.Core.Drawing.ComplexShader("Opacity[1] Colors[Style1:;Style2:]")
        Me.LinearScaleMarkerComponent2.ShapeOffset = 20.0!
        Me.LinearScaleMarkerComponent2.ShapeScale = New DevExpress.XtraGauges.Core.Base.FactorF2D(1.5!, 1.0!)
        Me.LinearScaleMarkerComponent2.ShapeType = CType(1, DevExpress.XtraGauges.Core.Model.MarkerPointerShapeType)
        Me.LinearScaleMarkerComponent2.ZOrder = -150
        '
        'LinearScaleComponent1
        '
        Me.LinearScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.LinearScaleComponent1.AppearanceScale.Brush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#4D4D4D")
        Me.LinearScaleComponent1.AppearanceScale.Width = 4.0!
        Me.LinearScaleComponent1.AppearanceTickmarkText.DXFont = New DevExpress.Drawing.DXFont("Tahoma", 8.25!)
        Me.LinearScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#4D4D4D")
        Me.LinearScaleComponent1.EndPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(60.0!, 250.0!)
        Me.LinearScaleComponent1.MajorTickCount = 6
        Me.LinearScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.LinearScaleComponent1.MajorTickmark.ShapeOffset = -7.0!
        Me.LinearScaleComponent1.MajorTickmark.ShapeScale = New DevExpress.XtraGauges.Core.Base.FactorF2D(1.1!, 1.0!)
        Me.LinearScaleComponent1.MajorTickmark.ShapeType = CType(90, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.LinearScaleComponent1.MajorTickmark.ShowText = False
        Me.LinearScaleComponent1.MajorTickmark.TextOffset = -20.0!
        Me.LinearScaleComponent1.MajorTickmark.TextOrientation = CType(4, DevExpress.XtraGauges.Core.Model.LabelOrientation)
        Me.LinearScaleComponent1.MaxValue = 10.0!
        Me.LinearScaleComponent1.MinorTickCount = 4
        Me.LinearScaleComponent1.MinorTickmark.ShapeOffset = -14.0!
        Me.LinearScaleComponent1.MinorTickmark.ShapeType = CType(90, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        Me.LinearScaleComponent1.MinorTickmark.ShowTick = False
        Me.LinearScaleComponent1.Name = "scale2"
        LinearScaleRange17.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#D32F2F")
        LinearScaleRange17.EndThickness = 11.0!
        LinearScaleRange17.EndValue = 2.0!
        LinearScaleRange17.Name = "Range0"
        LinearScaleRange17.ShapeOffset = 0.0!
        LinearScaleRange17.StartThickness = 11.0!
        LinearScaleRange18.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F57C00")
        LinearScaleRange18.EndThickness = 11.0!
        LinearScaleRange18.EndValue = 4.0!
        LinearScaleRange18.Name = "Range1"
        LinearScaleRange18.ShapeOffset = 0.0!
        LinearScaleRange18.StartThickness = 11.0!
        LinearScaleRange18.StartValue = 2.0!
        LinearScaleRange19.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#FBC02D")
        LinearScaleRange19.EndThickness = 11.0!
        LinearScaleRange19.EndValue = 6.0!
        LinearScaleRange19.Name = "Range2"
        LinearScaleRange19.ShapeOffset = 0.0!
        LinearScaleRange19.StartValue = 4.0!
        LinearScaleRange20.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#7CB342")
        LinearScaleRange20.EndThickness = 11.0!
        LinearScaleRange20.EndValue = 8.0!
        LinearScaleRange20.Name = "Range3"
        LinearScaleRange20.ShapeOffset = 0.0!
        LinearScaleRange20.StartValue = 6.0!
        LinearScaleRange21.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#388E3C")
        LinearScaleRange21.EndThickness = 11.0!
        LinearScaleRange21.EndValue = 10.0!
        LinearScaleRange21.Name = "Range4"
        LinearScaleRange21.ShapeOffset = 0.0!
        LinearScaleRange21.StartValue = 8.0!
        Me.LinearScaleComponent1.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {LinearScaleRange17, LinearScaleRange18, LinearScaleRange19, LinearScaleRange20, LinearScaleRange21})
        Me.LinearScaleComponent1.StartPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(60.0!, 0.0!)
        Me.LinearScaleComponent1.Value = 10.0!
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl5.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl5.Controls.Add(Me.DmsModel4)
        Me.GroupControl5.Controls.Add(Me.DmsModel3)
        Me.GroupControl5.Controls.Add(Me.DmsLabel21)
        Me.GroupControl5.Controls.Add(Me.DmsLabel20)
        Me.GroupControl5.Location = New System.Drawing.Point(19, 404)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl5.Size = New System.Drawing.Size(278, 140)
        Me.GroupControl5.TabIndex = 25
        Me.GroupControl5.Text = "Vehicle "
        '
        'DmsModel4
        '
        Me.DmsModel4.Amc = 51
        Me.DmsModel4.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel4.Boat = False
        Me.DmsModel4.Caravan = False
        Me.DmsModel4.DmsDataControl = Nothing
        Me.DmsModel4.Location = New System.Drawing.Point(56, 87)
        Me.DmsModel4.MultiValued = True
        Me.DmsModel4.Name = "DmsModel4"
        Me.DmsModel4.PriceListOnly = False
        Me.DmsModel4.ReadOnly = True
        Me.DmsModel4.RecordName = "Enquiry"
        Me.DmsModel4.Size = New System.Drawing.Size(205, 24)
        Me.DmsModel4.Svmc = 0
        Me.DmsModel4.TabIndex = 133
        Me.DmsModel4.VehicleType = Nothing
        Me.DmsModel4.ViewOnly = True
        Me.DmsModel4.Vmc = 0
        '
        'DmsModel3
        '
        Me.DmsModel3.Amc = 11
        Me.DmsModel3.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel3.Boat = False
        Me.DmsModel3.Caravan = False
        Me.DmsModel3.DmsDataControl = Nothing
        Me.DmsModel3.Location = New System.Drawing.Point(60, 45)
        Me.DmsModel3.MultiValued = True
        Me.DmsModel3.Name = "DmsModel3"
        Me.DmsModel3.PriceListOnly = False
        Me.DmsModel3.ReadOnly = True
        Me.DmsModel3.RecordName = "Enquiry"
        Me.DmsModel3.Size = New System.Drawing.Size(201, 24)
        Me.DmsModel3.Svmc = 0
        Me.DmsModel3.TabIndex = 23
        Me.DmsModel3.VehicleType = Nothing
        Me.DmsModel3.ViewOnly = True
        Me.DmsModel3.Vmc = 0
        '
        'DmsLabel21
        '
        Me.DmsLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel21.ImageAlign = Nothing
        Me.DmsLabel21.Location = New System.Drawing.Point(38, 87)
        Me.DmsLabel21.Name = "DmsLabel21"
        Me.DmsLabel21.Size = New System.Drawing.Size(12, 13)
        Me.DmsLabel21.TabIndex = 132
        Me.DmsLabel21.Text = "PX"
        Me.DmsLabel21.TextAlign = "MiddleRight"
        '
        'DmsLabel20
        '
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(18, 45)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(32, 13)
        Me.DmsLabel20.TabIndex = 19
        Me.DmsLabel20.Text = "Buying"
        Me.DmsLabel20.TextAlign = "MiddleRight"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    End Sub

End Class
