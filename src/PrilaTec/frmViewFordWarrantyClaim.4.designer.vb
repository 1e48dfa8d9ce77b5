Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.RegLabel = New DorleVo.DmsLabel()
        Me.ChassisLabel = New DorleVo.DmsLabel()
        Me.VehicleLabel = New DorleVo.DmsLabel()
        Me.TotalLabourLabel = New DorleVo.DmsLabel()
        Me.TotalPartsLabel = New DorleVo.DmsLabel()
        Me.TotalClaimLabel = New DorleVo.DmsLabel()
        Me.Comments = New DorleVo.NavTabControl()
        Me.tabVehicle = New DevExpress.XtraTab.XtraTabPage()
        Me.CampaignOpCodeLabel = New DorleVo.DmsLabel()
        Me.CampaignOpCodeTextBox = New DorleVo.DmsTextBox()
        Me.PreDefRepCodeTextBox = New DorleVo.DmsTextBox()
        Me.PreDefRepCodeLabel = New DorleVo.DmsLabel()
        Me.OpHoursCloseTextBox = New DorleVo.DmsTextBox()
        Me.OpHoursCloseLabel = New DorleVo.DmsLabel()
        Me.OpHoursLabel = New DorleVo.DmsLabel()
        Me.OpHoursTextBox = New DorleVo.DmsTextBox()
        Me.SpecialUseTextBox = New DorleVo.DmsTextBox()
        Me.SpecialUseLabel = New DorleVo.DmsLabel()
        Me.OrigAccruedLabel = New DorleVo.DmsLabel()
        Me.OrigInstallLabel = New DorleVo.DmsLabel()
        Me.OrigInvLabel = New DorleVo.DmsLabel()
        Me.OrigAccruedTextBox = New DorleVo.DmsTextBox()
        Me.OrigInstallTextBox = New DorleVo.DmsTextBox()
        Me.OrigInvTextBox = New DorleVo.DmsTextBox()
        Me.PreValidationCheckBox = New DorleVo.DmsCheckBox()
        Me.ManualSubCodeLabel = New DorleVo.DmsLabel()
        Me.CCCLookup = New DorleVo.DmsLookup()
        Me.ApprovalCodeTextBox4 = New DorleVo.DmsTextBox()
        Me.ApprovalCodeTextBox3 = New DorleVo.DmsTextBox()
        Me.ApprovalCodeTextBox2 = New DorleVo.DmsTextBox()
        Me.OutMileageTextBox = New DorleVo.DmsTextBox()
        Me.OutMileageLabel = New DorleVo.DmsLabel()
        Me.RepairDateClosedTextBox = New DorleVo.DmsTextBox()
        Me.RepairDateClosedLabel = New DorleVo.DmsLabel()
        Me.ManualSubCodeTextBox = New DorleVo.DmsTextBox()
        Me.RepairDateOpenTextBox = New DorleVo.DmsTextBox()
        Me.RepairDateOpenLabel = New DorleVo.DmsLabel()
        Me.RepairNoLookup = New DorleVo.DmsLookup()
        Me.AddNewRepairButton = New DorleVo.DmsButton()
        Me.CDCheckBox = New DorleVo.DmsCheckBox()
        Me.MRCheckBox = New DorleVo.DmsCheckBox()
        Me.CCCLabel = New DorleVo.DmsLabel()
        Me.ApprovalCodeTextBox1 = New DorleVo.DmsTextBox()
        Me.ApprovalCodeLabel = New DorleVo.DmsLabel()
        Me.RepairNoLabel = New DorleVo.DmsLabel()
        Me.SaveFordClaimBtn = New DorleVo.DmsButton()
        Me.StatusTextBox = New DorleVo.DmsTextBox()
        Me.StatusLabel = New DorleVo.DmsLabel()
        Me.ServiceAdvisorLabel = New DorleVo.DmsLabel()
        Me.ServiceAdvisorLookup = New DorleVo.DmsLookup()
        Me.UnitsLookup = New DorleVo.DmsLookup()
        Me.UnitsLabel = New DorleVo.DmsLabel()
        Me.InMileageTextBox = New DorleVo.DmsTextBox()
        Me.InMileageLabel = New DorleVo.DmsLabel()
        Me.DealerLabel = New DorleVo.DmsLabel()
        Me.DealerLookup = New DorleVo.DmsLookup()
        Me.RepairTypeLookup = New DorleVo.DmsLookup()
        Me.RepairTypeLabel = New DorleVo.DmsLabel()
        Me.VehicleTextBox = New DorleVo.DmsTextBox()
        Me.ChassisTextBox = New DorleVo.DmsTextBox()
        Me.RegNoTextBox = New DorleVo.DmsTextBox()
        Me.tabOther = New DevExpress.XtraTab.XtraTabPage()
        Me.ServicePartDistanceTextBox = New DorleVo.DmsTextBox()
        Me.ServicePartDistanceLabel = New DorleVo.DmsLabel()
        Me.ServicePartDateTextBox = New DorleVo.DmsTextBox()
        Me.ServicePartDateLabel = New DorleVo.DmsLabel()
        Me.RefInvoiceNoTextBox = New DorleVo.DmsTextBox()
        Me.RefInvoiceNoLabel = New DorleVo.DmsLabel()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.DmsLabel27 = New DorleVo.DmsLabel()
        Me.FleetCompanyTextBox = New DorleVo.DmsTextBox()
        Me.FleetCompanyLabel = New DorleVo.DmsLabel()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.DmsLabel34 = New DorleVo.DmsLabel()
        Me.DmsLabel33 = New DorleVo.DmsLabel()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.DmsLabel32 = New DorleVo.DmsLabel()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.DmsLabel31 = New DorleVo.DmsLabel()
        Me.DmsLabel30 = New DorleVo.DmsLabel()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.DmsLabel29 = New DorleVo.DmsLabel()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.DmsLabel28 = New DorleVo.DmsLabel()
        Me.TabLabour = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel24 = New DorleVo.DmsLabel()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.LabourInvoiceNoTextBox = New DorleVo.DmsTextBox()
        Me.LabourInvoiceNoLabel = New DorleVo.DmsLabel()
        Me.OutsideLabourLabel = New DorleVo.DmsLabel()
        Me.OutsideLabourCheckBox = New DorleVo.DmsCheckBox()
        Me.LabourDAWALabel = New DorleVo.DmsLabel()
        Me.LabourDAWATextBox = New DorleVo.DmsTextBox()
        Me.LabourRequestedLabel = New DorleVo.DmsLabel()
        Me.LabourRequestedTextBox = New DorleVo.DmsTextBox()
        Me.TotalLabourCostTextBox = New DorleVo.DmsTextBox()
        Me.TotalLabourCostLabel = New DorleVo.DmsLabel()
        Me.LabourAppealActionLookup = New DorleVo.DmsLookup()
        Me.LabourAppealActionLabel = New DorleVo.DmsLabel()
        Me.LabourTechLabel = New DorleVo.DmsLabel()
        Me.LabourTechLookup = New DorleVo.DmsLookup()
        Me.LabourRateLabel = New DorleVo.DmsLabel()
        Me.LabourRateTextBox = New DorleVo.DmsTextBox()
        Me.LabourHoursLabel = New DorleVo.DmsLabel()
        Me.LabourHoursTextBox = New DorleVo.DmsTextBox()
        Me.LabourCodeTextBox = New DorleVo.DmsTextBox()
        Me.LabourCodeLabel = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.SaveLabourLineBtn = New DorleVo.DmsButton()
        Me.AddLabourLineBtn = New DorleVo.DmsButton()
        Me.btnLabourCodeDelete = New DorleVo.DmsButton()
        Me.tblLabourCodes = New DorleVo.DmsTable()
        Me.TabParts = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel25 = New DorleVo.DmsLabel()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.PartsCondCodeLookup = New DorleVo.DmsLookup()
        Me.PartInvoiceNoLabel = New DorleVo.DmsLabel()
        Me.PartInvoiceNoTextBox = New DorleVo.DmsTextBox()
        Me.CausalPartCheckBox = New DorleVo.DmsCheckBox()
        Me.CausalPartLabel = New DorleVo.DmsLabel()
        Me.PartRequestedLabel = New DorleVo.DmsLabel()
        Me.PartsRequestedTextBox = New DorleVo.DmsTextBox()
        Me.PartsDAWATextBox = New DorleVo.DmsTextBox()
        Me.PartsDAWALabel = New DorleVo.DmsLabel()
        Me.TotalPartsCostTextBox = New DorleVo.DmsTextBox()
        Me.TotalPartsCostLabel = New DorleVo.DmsLabel()
        Me.PartsCondDescTextBox = New DorleVo.DmsTextBox()
        Me.PartsCondDescLabel = New DorleVo.DmsLabel()
        Me.PartsMarkupApplied = New DorleVo.DmsCheckBox()
        Me.Label36 = New DorleVo.DmsLabel()
        Me.PartsCondCodeLabel = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.PartAppealActionLookup = New DorleVo.DmsLookup()
        Me.PartAppealActionLabel = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.SavePartLineButton = New DorleVo.DmsButton()
        Me.DeletePartLineButton = New DorleVo.DmsButton()
        Me.AddPartLineButton = New DorleVo.DmsButton()
        Me.tblParts = New DorleVo.DmsTable()
        Me.TabMisc = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel26 = New DorleVo.DmsLabel()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.MiscAppealActionLookup = New DorleVo.DmsLookup()
        Me.MiscAppealActionLabel = New DorleVo.DmsLabel()
        Me.ExpenseDaysTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseDaysLabel = New DorleVo.DmsLabel()
        Me.MiscDAWATextBox = New DorleVo.DmsTextBox()
        Me.MiscDAWALabel = New DorleVo.DmsLabel()
        Me.MiscRequestedLabel = New DorleVo.DmsLabel()
        Me.MiscRequestedTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseTotalCostTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseHeaderLabel = New DorleVo.DmsLabel()
        Me.ExpenseTotalCostLabel = New DorleVo.DmsLabel()
        Me.ExpenseCostTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseCostLabel = New DorleVo.DmsLabel()
        Me.ExpenseInvoiceLabel = New DorleVo.DmsLabel()
        Me.ExpenseHoursLabel = New DorleVo.DmsLabel()
        Me.ExpenseCodeLabel = New DorleVo.DmsLabel()
        Me.ExpenseInvoiceTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseHoursTextBox = New DorleVo.DmsTextBox()
        Me.ExpenseCodeLookup = New DorleVo.DmsLookup()
        Me.SaveMiscLineButton = New DorleVo.DmsButton()
        Me.DeleteMiscLineButton = New DorleVo.DmsButton()
        Me.AddMiscLineButton = New DorleVo.DmsButton()
        Me.tblMisc = New DorleVo.DmsTable()
        Me.tabComments = New DevExpress.XtraTab.XtraTabPage()
        Me.CommentsLabel = New DorleVo.DmsLabel()
        Me.RCDCommentLabel = New DorleVo.DmsLabel()
        Me.DealerCommentLabel = New DorleVo.DmsLabel()
        Me.CustomerCommentLabel = New DorleVo.DmsLabel()
        Me.RCDCommentTextBox = New DorleVo.DmsTextBox()
        Me.DealerCommentTextBox = New DorleVo.DmsTextBox()
        Me.CustomerCommentTextBox = New DorleVo.DmsTextBox()
        Me.tabDiagnostics = New DevExpress.XtraTab.XtraTabPage()
        Me.ReplacementDOTTextBox7 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox6 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox5 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox4 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox3 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox2 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox7 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox6 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox5 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox4 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox3 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox2 = New DorleVo.DmsTextBox()
        Me.ReplacementDOTTextBox1 = New DorleVo.DmsTextBox()
        Me.ReplacedDOTTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel23 = New DorleVo.DmsLabel()
        Me.DmsLabel22 = New DorleVo.DmsLabel()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox10 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox9 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox8 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox7 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox10 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox9 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox8 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox7 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox10 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox9 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox8 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox7 = New DorleVo.DmsTextBox()
        Me.KOERTextBox10 = New DorleVo.DmsTextBox()
        Me.KOERTextBox9 = New DorleVo.DmsTextBox()
        Me.KOERTextBox8 = New DorleVo.DmsTextBox()
        Me.KOERTextBox7 = New DorleVo.DmsTextBox()
        Me.KOECTextBox10 = New DorleVo.DmsTextBox()
        Me.KOECTextBox9 = New DorleVo.DmsTextBox()
        Me.KOECTextBox8 = New DorleVo.DmsTextBox()
        Me.KOECTextBox7 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox10 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox9 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox8 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.BatteryTestTextBox2 = New DorleVo.DmsTextBox()
        Me.RVCTextBox2 = New DorleVo.DmsTextBox()
        Me.RVCTextBox3 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox6 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox5 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox4 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox2 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox3 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox4 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox6 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox5 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox6 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox5 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox2 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox2 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox3 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox4 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox3 = New DorleVo.DmsTextBox()
        Me.KOECTextBox4 = New DorleVo.DmsTextBox()
        Me.KOECTextBox5 = New DorleVo.DmsTextBox()
        Me.KOECTextBox6 = New DorleVo.DmsTextBox()
        Me.KOERTextBox2 = New DorleVo.DmsTextBox()
        Me.KOERTextBox3 = New DorleVo.DmsTextBox()
        Me.KOERTextBox4 = New DorleVo.DmsTextBox()
        Me.KOERTextBox5 = New DorleVo.DmsTextBox()
        Me.KOERTextBox6 = New DorleVo.DmsTextBox()
        Me.KOECTextBox3 = New DorleVo.DmsTextBox()
        Me.KOECTextBox2 = New DorleVo.DmsTextBox()
        Me.BatteryTestTextBox1 = New DorleVo.DmsTextBox()
        Me.RVCTextBox1 = New DorleVo.DmsTextBox()
        Me.UndefDTCTextBox1 = New DorleVo.DmsTextBox()
        Me.ChassisDTCTextBox1 = New DorleVo.DmsTextBox()
        Me.BodyDTCTextBox1 = New DorleVo.DmsTextBox()
        Me.KOERTextBox1 = New DorleVo.DmsTextBox()
        Me.KOECTextBox1 = New DorleVo.DmsTextBox()
        Me.BatteryTestLabel = New DorleVo.DmsLabel()
        Me.RVCLabel = New DorleVo.DmsLabel()
        Me.UndefDTCLabel = New DorleVo.DmsLabel()
        Me.ChassisDTCLabel = New DorleVo.DmsLabel()
        Me.BodyDTCLabel = New DorleVo.DmsLabel()
        Me.KOERLabel = New DorleVo.DmsLabel()
        Me.KOECLabel = New DorleVo.DmsLabel()
        Me.KOEDLabel = New DorleVo.DmsLabel()
        Me.KOEDTextBox6 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox4 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox5 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox3 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox2 = New DorleVo.DmsTextBox()
        Me.KOEDTextBox1 = New DorleVo.DmsTextBox()
        Me.MalfunctionLightOnCheckBox = New DorleVo.DmsCheckBox()
        Me.DiagnosticCodeLabel = New DorleVo.DmsLabel()
        Me.tabFreightLoanerAppeal = New DevExpress.XtraTab.XtraTabPage()
        Me.AppealCheckBox = New DorleVo.DmsCheckBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.AppealReasonTextBox = New DorleVo.DmsTextBox()
        Me.AppealReasonLabel = New DorleVo.DmsLabel()
        Me.AppealCommentsTextBox = New DorleVo.DmsTextBox()
        Me.AppealCommentsLabel = New DorleVo.DmsLabel()
        Me.tabClaim = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.TotalMiscTextBox = New DorleVo.DmsTextBox()
        Me.TotalMiscLabel = New DorleVo.DmsLabel()
        Me.TotalClaimTextBox = New DorleVo.DmsTextBox()
        Me.TotalPartsTextBox = New DorleVo.DmsTextBox()
        Me.TotalLabourTextBox = New DorleVo.DmsTextBox()
        Me.tabSubmission = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsLabel21 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.tabPayments = New DevExpress.XtraTab.XtraTabPage()
        Me.rptPayments = New DorleVo.DmsReport()
        Me.SubmitClaimButton = New DorleVo.DmsButton()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.CoreAmountLabel = New DorleVo.DmsLabel()
        Me.CoreAmountTextBox = New DorleVo.DmsTextBox()
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Comments.SuspendLayout()
        Me.tabVehicle.SuspendLayout()
        CType(Me.PreValidationCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MRCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOther.SuspendLayout()
        Me.TabLabour.SuspendLayout()
        CType(Me.OutsideLabourCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabParts.SuspendLayout()
        CType(Me.CausalPartCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartsMarkupApplied.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMisc.SuspendLayout()
        Me.tabComments.SuspendLayout()
        Me.tabDiagnostics.SuspendLayout()
        CType(Me.MalfunctionLightOnCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFreightLoanerAppeal.SuspendLayout()
        CType(Me.AppealCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClaim.SuspendLayout()
        Me.tabSubmission.SuspendLayout()
        Me.tabPayments.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 609)
        Me.StatusBar1.Size = New System.Drawing.Size(744, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Claim No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Job No"
        Me.Label2.TextAlign = Nothing
        '
        'RegLabel
        '
        Me.RegLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegLabel.ImageAlign = Nothing
        Me.RegLabel.Location = New System.Drawing.Point(535, 73)
        Me.RegLabel.Name = "RegLabel"
        Me.RegLabel.Size = New System.Drawing.Size(35, 13)
        Me.RegLabel.TabIndex = 22
        Me.RegLabel.Text = "Reg No"
        Me.RegLabel.TextAlign = Nothing
        '
        'ChassisLabel
        '
        Me.ChassisLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChassisLabel.ImageAlign = Nothing
        Me.ChassisLabel.Location = New System.Drawing.Point(8, 103)
        Me.ChassisLabel.Name = "ChassisLabel"
        Me.ChassisLabel.Size = New System.Drawing.Size(52, 13)
        Me.ChassisLabel.TabIndex = 23
        Me.ChassisLabel.Text = "Chassis No"
        Me.ChassisLabel.TextAlign = Nothing
        '
        'VehicleLabel
        '
        Me.VehicleLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VehicleLabel.ImageAlign = Nothing
        Me.VehicleLabel.Location = New System.Drawing.Point(8, 73)
        Me.VehicleLabel.Name = "VehicleLabel"
        Me.VehicleLabel.Size = New System.Drawing.Size(33, 13)
        Me.VehicleLabel.TabIndex = 24
        Me.VehicleLabel.Text = "Vehicle"
        Me.VehicleLabel.TextAlign = Nothing
        '
        'TotalLabourLabel
        '
        Me.TotalLabourLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalLabourLabel.ImageAlign = Nothing
        Me.TotalLabourLabel.Location = New System.Drawing.Point(8, 40)
        Me.TotalLabourLabel.Name = "TotalLabourLabel"
        Me.TotalLabourLabel.Size = New System.Drawing.Size(60, 13)
        Me.TotalLabourLabel.TabIndex = 6
        Me.TotalLabourLabel.Text = "Total Labour"
        Me.TotalLabourLabel.TextAlign = Nothing
        '
        'TotalPartsLabel
        '
        Me.TotalPartsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalPartsLabel.ImageAlign = Nothing
        Me.TotalPartsLabel.Location = New System.Drawing.Point(8, 70)
        Me.TotalPartsLabel.Name = "TotalPartsLabel"
        Me.TotalPartsLabel.Size = New System.Drawing.Size(52, 13)
        Me.TotalPartsLabel.TabIndex = 7
        Me.TotalPartsLabel.Text = "Total Parts"
        Me.TotalPartsLabel.TextAlign = Nothing
        '
        'TotalClaimLabel
        '
        Me.TotalClaimLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalClaimLabel.ImageAlign = Nothing
        Me.TotalClaimLabel.Location = New System.Drawing.Point(8, 130)
        Me.TotalClaimLabel.Name = "TotalClaimLabel"
        Me.TotalClaimLabel.Size = New System.Drawing.Size(52, 13)
        Me.TotalClaimLabel.TabIndex = 8
        Me.TotalClaimLabel.Text = "Total Claim"
        Me.TotalClaimLabel.TextAlign = Nothing
        '
        'Comments
        '
        Me.Comments.Location = New System.Drawing.Point(11, 110)
        Me.Comments.Name = "Comments"
        Me.Comments.SelectedTabPage = Me.tabVehicle
        Me.Comments.Size = New System.Drawing.Size(760, 473)
        Me.Comments.TabIndex = 11
        Me.Comments.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabVehicle, Me.tabOther, Me.TabLabour, Me.TabParts, Me.TabMisc, Me.tabComments, Me.tabDiagnostics, Me.tabFreightLoanerAppeal, Me.tabClaim, Me.tabSubmission, Me.tabPayments})
        '
        'tabVehicle
        '
        Me.tabVehicle.Controls.Add(Me.CampaignOpCodeLabel)
        Me.tabVehicle.Controls.Add(Me.CampaignOpCodeTextBox)
        Me.tabVehicle.Controls.Add(Me.PreDefRepCodeTextBox)
        Me.tabVehicle.Controls.Add(Me.PreDefRepCodeLabel)
        Me.tabVehicle.Controls.Add(Me.OpHoursCloseTextBox)
        Me.tabVehicle.Controls.Add(Me.OpHoursCloseLabel)
        Me.tabVehicle.Controls.Add(Me.OpHoursLabel)
        Me.tabVehicle.Controls.Add(Me.OpHoursTextBox)
        Me.tabVehicle.Controls.Add(Me.SpecialUseTextBox)
        Me.tabVehicle.Controls.Add(Me.SpecialUseLabel)
        Me.tabVehicle.Controls.Add(Me.OrigAccruedLabel)
        Me.tabVehicle.Controls.Add(Me.OrigInstallLabel)
        Me.tabVehicle.Controls.Add(Me.OrigInvLabel)
        Me.tabVehicle.Controls.Add(Me.OrigAccruedTextBox)
        Me.tabVehicle.Controls.Add(Me.OrigInstallTextBox)
        Me.tabVehicle.Controls.Add(Me.OrigInvTextBox)
        Me.tabVehicle.Controls.Add(Me.PreValidationCheckBox)
        Me.tabVehicle.Controls.Add(Me.ManualSubCodeLabel)
        Me.tabVehicle.Controls.Add(Me.CCCLookup)
        Me.tabVehicle.Controls.Add(Me.ApprovalCodeTextBox4)
        Me.tabVehicle.Controls.Add(Me.ApprovalCodeTextBox3)
        Me.tabVehicle.Controls.Add(Me.ApprovalCodeTextBox2)
        Me.tabVehicle.Controls.Add(Me.OutMileageTextBox)
        Me.tabVehicle.Controls.Add(Me.OutMileageLabel)
        Me.tabVehicle.Controls.Add(Me.RepairDateClosedTextBox)
        Me.tabVehicle.Controls.Add(Me.RepairDateClosedLabel)
        Me.tabVehicle.Controls.Add(Me.ManualSubCodeTextBox)
        Me.tabVehicle.Controls.Add(Me.RepairDateOpenTextBox)
        Me.tabVehicle.Controls.Add(Me.RepairDateOpenLabel)
        Me.tabVehicle.Controls.Add(Me.RepairNoLookup)
        Me.tabVehicle.Controls.Add(Me.AddNewRepairButton)
        Me.tabVehicle.Controls.Add(Me.CDCheckBox)
        Me.tabVehicle.Controls.Add(Me.MRCheckBox)
        Me.tabVehicle.Controls.Add(Me.CCCLabel)
        Me.tabVehicle.Controls.Add(Me.ApprovalCodeTextBox1)
        Me.tabVehicle.Controls.Add(Me.ApprovalCodeLabel)
        Me.tabVehicle.Controls.Add(Me.RepairNoLabel)
        Me.tabVehicle.Controls.Add(Me.SaveFordClaimBtn)
        Me.tabVehicle.Controls.Add(Me.StatusTextBox)
        Me.tabVehicle.Controls.Add(Me.StatusLabel)
        Me.tabVehicle.Controls.Add(Me.ServiceAdvisorLabel)
        Me.tabVehicle.Controls.Add(Me.ServiceAdvisorLookup)
        Me.tabVehicle.Controls.Add(Me.UnitsLookup)
        Me.tabVehicle.Controls.Add(Me.UnitsLabel)
        Me.tabVehicle.Controls.Add(Me.InMileageTextBox)
        Me.tabVehicle.Controls.Add(Me.InMileageLabel)
        Me.tabVehicle.Controls.Add(Me.DealerLabel)
        Me.tabVehicle.Controls.Add(Me.DealerLookup)
        Me.tabVehicle.Controls.Add(Me.RepairTypeLookup)
        Me.tabVehicle.Controls.Add(Me.RepairTypeLabel)
        Me.tabVehicle.Controls.Add(Me.VehicleTextBox)
        Me.tabVehicle.Controls.Add(Me.ChassisTextBox)
        Me.tabVehicle.Controls.Add(Me.RegNoTextBox)
        Me.tabVehicle.Controls.Add(Me.VehicleLabel)
        Me.tabVehicle.Controls.Add(Me.RegLabel)
        Me.tabVehicle.Controls.Add(Me.ChassisLabel)
        Me.tabVehicle.Name = "tabVehicle"
        Me.tabVehicle.Size = New System.Drawing.Size(754, 445)
        Me.tabVehicle.Text = "Main Details"
        '
        'CampaignOpCodeLabel
        '
        Me.CampaignOpCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CampaignOpCodeLabel.ImageAlign = Nothing
        Me.CampaignOpCodeLabel.Location = New System.Drawing.Point(433, 409)
        Me.CampaignOpCodeLabel.Name = "CampaignOpCodeLabel"
        Me.CampaignOpCodeLabel.Size = New System.Drawing.Size(110, 13)
        Me.CampaignOpCodeLabel.TabIndex = 88
        Me.CampaignOpCodeLabel.Text = "Campaign Option Code"
        Me.CampaignOpCodeLabel.TextAlign = Nothing
        '
        'CampaignOpCodeTextBox
        '
        Me.CampaignOpCodeTextBox.Amc = 29
        Me.CampaignOpCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CampaignOpCodeTextBox.Appearance.Options.UseFont = True
        Me.CampaignOpCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CampaignOpCodeTextBox.DmsDataControl = Nothing
        Me.CampaignOpCodeTextBox.IsModified = False
        Me.CampaignOpCodeTextBox.IsSage = False
        Me.CampaignOpCodeTextBox.Location = New System.Drawing.Point(553, 409)
        Me.CampaignOpCodeTextBox.MultiLine = False
        Me.CampaignOpCodeTextBox.MultiLineSeperator = "ü"
        Me.CampaignOpCodeTextBox.Name = "CampaignOpCodeTextBox"
        Me.CampaignOpCodeTextBox.Password = False
        Me.CampaignOpCodeTextBox.RecordName = "FordWarrData"
        Me.CampaignOpCodeTextBox.SelectionStart = 0
        Me.CampaignOpCodeTextBox.Size = New System.Drawing.Size(119, 24)
        Me.CampaignOpCodeTextBox.Svmc = 0
        Me.CampaignOpCodeTextBox.TabIndex = 34
        Me.CampaignOpCodeTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.CampaignOpCodeTextBox.Vmc = 4
        '
        'PreDefRepCodeTextBox
        '
        Me.PreDefRepCodeTextBox.Amc = 22
        Me.PreDefRepCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreDefRepCodeTextBox.Appearance.Options.UseFont = True
        Me.PreDefRepCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PreDefRepCodeTextBox.DmsDataControl = Nothing
        Me.PreDefRepCodeTextBox.IsModified = False
        Me.PreDefRepCodeTextBox.IsSage = False
        Me.PreDefRepCodeTextBox.Location = New System.Drawing.Point(168, 409)
        Me.PreDefRepCodeTextBox.MultiLine = False
        Me.PreDefRepCodeTextBox.MultiLineSeperator = "ü"
        Me.PreDefRepCodeTextBox.Name = "PreDefRepCodeTextBox"
        Me.PreDefRepCodeTextBox.Password = False
        Me.PreDefRepCodeTextBox.RecordName = "FordWarrData"
        Me.PreDefRepCodeTextBox.SelectionStart = 0
        Me.PreDefRepCodeTextBox.Size = New System.Drawing.Size(252, 24)
        Me.PreDefRepCodeTextBox.Svmc = 0
        Me.PreDefRepCodeTextBox.TabIndex = 33
        Me.PreDefRepCodeTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.PreDefRepCodeTextBox.Vmc = 9
        '
        'PreDefRepCodeLabel
        '
        Me.PreDefRepCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreDefRepCodeLabel.ImageAlign = Nothing
        Me.PreDefRepCodeLabel.Location = New System.Drawing.Point(8, 409)
        Me.PreDefRepCodeLabel.Name = "PreDefRepCodeLabel"
        Me.PreDefRepCodeLabel.Size = New System.Drawing.Size(118, 13)
        Me.PreDefRepCodeLabel.TabIndex = 85
        Me.PreDefRepCodeLabel.Text = "Pre-defined Repair Code"
        Me.PreDefRepCodeLabel.TextAlign = Nothing
        '
        'OpHoursCloseTextBox
        '
        Me.OpHoursCloseTextBox.Amc = 22
        Me.OpHoursCloseTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpHoursCloseTextBox.Appearance.Options.UseFont = True
        Me.OpHoursCloseTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OpHoursCloseTextBox.DmsDataControl = Nothing
        Me.OpHoursCloseTextBox.IsModified = False
        Me.OpHoursCloseTextBox.IsSage = False
        Me.OpHoursCloseTextBox.Location = New System.Drawing.Point(379, 379)
        Me.OpHoursCloseTextBox.MultiLine = False
        Me.OpHoursCloseTextBox.MultiLineSeperator = "ü"
        Me.OpHoursCloseTextBox.Name = "OpHoursCloseTextBox"
        Me.OpHoursCloseTextBox.Password = False
        Me.OpHoursCloseTextBox.RecordName = "FordWarrData"
        Me.OpHoursCloseTextBox.SelectionStart = 0
        Me.OpHoursCloseTextBox.Size = New System.Drawing.Size(45, 24)
        Me.OpHoursCloseTextBox.Svmc = 0
        Me.OpHoursCloseTextBox.TabIndex = 31
        Me.OpHoursCloseTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.OpHoursCloseTextBox.Vmc = 8
        '
        'OpHoursCloseLabel
        '
        Me.OpHoursCloseLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpHoursCloseLabel.ImageAlign = Nothing
        Me.OpHoursCloseLabel.Location = New System.Drawing.Point(219, 379)
        Me.OpHoursCloseLabel.Name = "OpHoursCloseLabel"
        Me.OpHoursCloseLabel.Size = New System.Drawing.Size(154, 13)
        Me.OpHoursCloseLabel.TabIndex = 83
        Me.OpHoursCloseLabel.Text = "Operating hours at Repair Close"
        Me.OpHoursCloseLabel.TextAlign = Nothing
        '
        'OpHoursLabel
        '
        Me.OpHoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpHoursLabel.ImageAlign = Nothing
        Me.OpHoursLabel.Location = New System.Drawing.Point(7, 379)
        Me.OpHoursLabel.Name = "OpHoursLabel"
        Me.OpHoursLabel.Size = New System.Drawing.Size(154, 13)
        Me.OpHoursLabel.TabIndex = 82
        Me.OpHoursLabel.Text = "Operating hours at Repair Open"
        Me.OpHoursLabel.TextAlign = Nothing
        '
        'OpHoursTextBox
        '
        Me.OpHoursTextBox.Amc = 22
        Me.OpHoursTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpHoursTextBox.Appearance.Options.UseFont = True
        Me.OpHoursTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OpHoursTextBox.DmsDataControl = Nothing
        Me.OpHoursTextBox.IsModified = False
        Me.OpHoursTextBox.IsSage = False
        Me.OpHoursTextBox.Location = New System.Drawing.Point(168, 379)
        Me.OpHoursTextBox.MultiLine = False
        Me.OpHoursTextBox.MultiLineSeperator = "ü"
        Me.OpHoursTextBox.Name = "OpHoursTextBox"
        Me.OpHoursTextBox.Password = False
        Me.OpHoursTextBox.RecordName = "FordWarrData"
        Me.OpHoursTextBox.SelectionStart = 0
        Me.OpHoursTextBox.Size = New System.Drawing.Size(39, 24)
        Me.OpHoursTextBox.Svmc = 0
        Me.OpHoursTextBox.TabIndex = 30
        Me.OpHoursTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.OpHoursTextBox.Vmc = 7
        '
        'SpecialUseTextBox
        '
        Me.SpecialUseTextBox.Amc = 22
        Me.SpecialUseTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialUseTextBox.Appearance.Options.UseFont = True
        Me.SpecialUseTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SpecialUseTextBox.DmsDataControl = Nothing
        Me.SpecialUseTextBox.IsModified = False
        Me.SpecialUseTextBox.IsSage = False
        Me.SpecialUseTextBox.Location = New System.Drawing.Point(553, 379)
        Me.SpecialUseTextBox.MultiLine = False
        Me.SpecialUseTextBox.MultiLineSeperator = "ü"
        Me.SpecialUseTextBox.Name = "SpecialUseTextBox"
        Me.SpecialUseTextBox.Password = False
        Me.SpecialUseTextBox.RecordName = "FordWarrData"
        Me.SpecialUseTextBox.SelectionStart = 0
        Me.SpecialUseTextBox.Size = New System.Drawing.Size(119, 24)
        Me.SpecialUseTextBox.Svmc = 0
        Me.SpecialUseTextBox.TabIndex = 32
        Me.SpecialUseTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SpecialUseTextBox.Vmc = 6
        '
        'SpecialUseLabel
        '
        Me.SpecialUseLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpecialUseLabel.ImageAlign = Nothing
        Me.SpecialUseLabel.Location = New System.Drawing.Point(433, 379)
        Me.SpecialUseLabel.Name = "SpecialUseLabel"
        Me.SpecialUseLabel.Size = New System.Drawing.Size(110, 13)
        Me.SpecialUseLabel.TabIndex = 79
        Me.SpecialUseLabel.Text = "Special Use Description"
        Me.SpecialUseLabel.TextAlign = Nothing
        '
        'OrigAccruedLabel
        '
        Me.OrigAccruedLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrigAccruedLabel.ImageAlign = Nothing
        Me.OrigAccruedLabel.Location = New System.Drawing.Point(416, 342)
        Me.OrigAccruedLabel.Name = "OrigAccruedLabel"
        Me.OrigAccruedLabel.Size = New System.Drawing.Size(138, 13)
        Me.OrigAccruedLabel.TabIndex = 78
        Me.OrigAccruedLabel.Text = "Orig  Repair Accrued Mileage"
        Me.OrigAccruedLabel.TextAlign = Nothing
        '
        'OrigInstallLabel
        '
        Me.OrigInstallLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrigInstallLabel.ImageAlign = Nothing
        Me.OrigInstallLabel.Location = New System.Drawing.Point(213, 342)
        Me.OrigInstallLabel.Name = "OrigInstallLabel"
        Me.OrigInstallLabel.Size = New System.Drawing.Size(94, 13)
        Me.OrigInstallLabel.TabIndex = 77
        Me.OrigInstallLabel.Text = "Original Install Date"
        Me.OrigInstallLabel.TextAlign = Nothing
        '
        'OrigInvLabel
        '
        Me.OrigInvLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OrigInvLabel.ImageAlign = Nothing
        Me.OrigInvLabel.Location = New System.Drawing.Point(7, 342)
        Me.OrigInvLabel.Name = "OrigInvLabel"
        Me.OrigInvLabel.Size = New System.Drawing.Size(109, 13)
        Me.OrigInvLabel.TabIndex = 76
        Me.OrigInvLabel.Text = "Original Repair Inv No."
        Me.OrigInvLabel.TextAlign = Nothing
        '
        'OrigAccruedTextBox
        '
        Me.OrigAccruedTextBox.Amc = 22
        Me.OrigAccruedTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrigAccruedTextBox.Appearance.Options.UseFont = True
        Me.OrigAccruedTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OrigAccruedTextBox.DmsDataControl = Nothing
        Me.OrigAccruedTextBox.IsModified = False
        Me.OrigAccruedTextBox.IsSage = False
        Me.OrigAccruedTextBox.Location = New System.Drawing.Point(569, 342)
        Me.OrigAccruedTextBox.MultiLine = False
        Me.OrigAccruedTextBox.MultiLineSeperator = "ü"
        Me.OrigAccruedTextBox.Name = "OrigAccruedTextBox"
        Me.OrigAccruedTextBox.Password = False
        Me.OrigAccruedTextBox.RecordName = "FordWarrData"
        Me.OrigAccruedTextBox.SelectionStart = 0
        Me.OrigAccruedTextBox.Size = New System.Drawing.Size(43, 24)
        Me.OrigAccruedTextBox.Svmc = 0
        Me.OrigAccruedTextBox.TabIndex = 29
        Me.OrigAccruedTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.OrigAccruedTextBox.Vmc = 3
        '
        'OrigInstallTextBox
        '
        Me.OrigInstallTextBox.Amc = 22
        Me.OrigInstallTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrigInstallTextBox.Appearance.Options.UseFont = True
        Me.OrigInstallTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OrigInstallTextBox.DmsDataControl = Nothing
        Me.OrigInstallTextBox.IsModified = False
        Me.OrigInstallTextBox.IsSage = False
        Me.OrigInstallTextBox.Location = New System.Drawing.Point(323, 342)
        Me.OrigInstallTextBox.MultiLine = False
        Me.OrigInstallTextBox.MultiLineSeperator = "ü"
        Me.OrigInstallTextBox.Name = "OrigInstallTextBox"
        Me.OrigInstallTextBox.Password = False
        Me.OrigInstallTextBox.RecordName = "FordWarrData"
        Me.OrigInstallTextBox.SelectionStart = 0
        Me.OrigInstallTextBox.Size = New System.Drawing.Size(87, 24)
        Me.OrigInstallTextBox.Svmc = 0
        Me.OrigInstallTextBox.TabIndex = 28
        Me.OrigInstallTextBox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.OrigInstallTextBox.Vmc = 2
        '
        'OrigInvTextBox
        '
        Me.OrigInvTextBox.Amc = 22
        Me.OrigInvTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrigInvTextBox.Appearance.Options.UseFont = True
        Me.OrigInvTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OrigInvTextBox.DmsDataControl = Nothing
        Me.OrigInvTextBox.IsModified = False
        Me.OrigInvTextBox.IsSage = False
        Me.OrigInvTextBox.Location = New System.Drawing.Point(127, 342)
        Me.OrigInvTextBox.MultiLine = False
        Me.OrigInvTextBox.MultiLineSeperator = "ü"
        Me.OrigInvTextBox.Name = "OrigInvTextBox"
        Me.OrigInvTextBox.Password = False
        Me.OrigInvTextBox.RecordName = "FordWarrData"
        Me.OrigInvTextBox.SelectionStart = 0
        Me.OrigInvTextBox.Size = New System.Drawing.Size(80, 24)
        Me.OrigInvTextBox.Svmc = 0
        Me.OrigInvTextBox.TabIndex = 27
        Me.OrigInvTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.OrigInvTextBox.Vmc = 1
        '
        'PreValidationCheckBox
        '
        Me.PreValidationCheckBox.Amc = 59
        Me.PreValidationCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.PreValidationCheckBox.DmsDataControl = Nothing
        Me.PreValidationCheckBox.enabled = True
        Me.PreValidationCheckBox.FlatStyle = "Flat"
        Me.PreValidationCheckBox.Location = New System.Drawing.Point(569, 211)
        Me.PreValidationCheckBox.Name = "PreValidationCheckBox"
        Me.PreValidationCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreValidationCheckBox.Properties.Appearance.Options.UseFont = True
        Me.PreValidationCheckBox.Properties.Caption = "Pre Validation"
        Me.PreValidationCheckBox.RecordName = "FordWarrData"
        Me.PreValidationCheckBox.Size = New System.Drawing.Size(103, 19)
        Me.PreValidationCheckBox.Svmc = 0
        Me.PreValidationCheckBox.TabIndex = 25
        Me.PreValidationCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.PreValidationCheckBox.TextImageRelation = Nothing
        Me.PreValidationCheckBox.UseVisualStyleBackColor = True
        Me.PreValidationCheckBox.Vmc = 1
        '
        'ManualSubCodeLabel
        '
        Me.ManualSubCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ManualSubCodeLabel.ImageAlign = Nothing
        Me.ManualSubCodeLabel.Location = New System.Drawing.Point(7, 198)
        Me.ManualSubCodeLabel.Name = "ManualSubCodeLabel"
        Me.ManualSubCodeLabel.Size = New System.Drawing.Size(113, 13)
        Me.ManualSubCodeLabel.TabIndex = 68
        Me.ManualSubCodeLabel.Text = "Manual Sub Code (FSA)"
        Me.ManualSubCodeLabel.TextAlign = Nothing
        '
        'CCCLookup
        '
        Me.CCCLookup.AllowCreate = False
        Me.CCCLookup.Amc = 29
        Me.CCCLookup.DefaultValue = ""
        Me.CCCLookup.Description = Nothing
        Me.CCCLookup.DmsDataControl = Nothing
        Me.CCCLookup.DmsRecordName = "FordWarrData"
        Me.CCCLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCCLookup.IsCompany = False
        Me.CCCLookup.Location = New System.Drawing.Point(495, 166)
        Me.CCCLookup.LookupAmc = "1"
        Me.CCCLookup.LookupFileName = "PARAMETERS"
        Me.CCCLookup.LookupItemName = "FORD.OWS.PARAMETERS.CCC"
        Me.CCCLookup.Name = "CCCLookup"
        Me.CCCLookup.Size = New System.Drawing.Size(177, 23)
        Me.CCCLookup.Svmc = 0
        Me.CCCLookup.TabIndex = 18
        Me.CCCLookup.Value = Nothing
        Me.CCCLookup.Vmc = 2
        '
        'ApprovalCodeTextBox4
        '
        Me.ApprovalCodeTextBox4.Amc = 6
        Me.ApprovalCodeTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovalCodeTextBox4.Appearance.Options.UseFont = True
        Me.ApprovalCodeTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ApprovalCodeTextBox4.DmsDataControl = Nothing
        Me.ApprovalCodeTextBox4.IsModified = False
        Me.ApprovalCodeTextBox4.IsSage = False
        Me.ApprovalCodeTextBox4.Location = New System.Drawing.Point(385, 231)
        Me.ApprovalCodeTextBox4.MultiLine = False
        Me.ApprovalCodeTextBox4.MultiLineSeperator = "ü"
        Me.ApprovalCodeTextBox4.Name = "ApprovalCodeTextBox4"
        Me.ApprovalCodeTextBox4.Password = False
        Me.ApprovalCodeTextBox4.RecordName = "FordWarrData"
        Me.ApprovalCodeTextBox4.SelectionStart = 0
        Me.ApprovalCodeTextBox4.Size = New System.Drawing.Size(80, 24)
        Me.ApprovalCodeTextBox4.Svmc = 0
        Me.ApprovalCodeTextBox4.TabIndex = 24
        Me.ApprovalCodeTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.ApprovalCodeTextBox4.Vmc = 6
        '
        'ApprovalCodeTextBox3
        '
        Me.ApprovalCodeTextBox3.Amc = 6
        Me.ApprovalCodeTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovalCodeTextBox3.Appearance.Options.UseFont = True
        Me.ApprovalCodeTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
