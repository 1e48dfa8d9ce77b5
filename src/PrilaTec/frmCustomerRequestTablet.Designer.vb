<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCustomerRequestTablet
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.chkAsCustomerRequest = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDiagnosis = New DevExpress.XtraEditors.CheckEdit()
        Me.tblInstructions = New DorleVo.DmsTableTabletTablet()
        Me.txtTimeAllowed = New DorleVo.DmsTextBoxTablet()
        Me.txtDiagnosisTime = New DorleVo.DmsTextBoxTablet()
        Me.btnAddOperation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFranchiseSpecific = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiagnosticNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTimeAllowed = New DevExpress.XtraEditors.LabelControl()
        Me.LblDiagnosis = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtChargeableto = New DorleVo.DmsLookupTablet()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRequirement = New DorleVo.DmsTextBoxTablet()
        Me.btnServiceHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlScheduling = New DevExpress.XtraEditors.PanelControl()
        Me.vosa = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPmi = New DevExpress.XtraEditors.CheckEdit()
        Me.chkService = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMot = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBodyShop = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.chkAsCustomerRequest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDiagnosis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlScheduling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScheduling.SuspendLayout()
        CType(Me.vosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPmi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBodyShop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Location = New System.Drawing.Point(790, 599)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(194, 38)
        Me.btnCancel.TabIndex = 131
        Me.btnCancel.Text = "Exit"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.Location = New System.Drawing.Point(573, 599)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(194, 38)
        Me.btnAdd.TabIndex = 132
        Me.btnAdd.Text = "Confirm"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelControl1.Controls.Add(Me.chkAsCustomerRequest)
        Me.PanelControl1.Controls.Add(Me.chkDiagnosis)
        Me.PanelControl1.Controls.Add(Me.tblInstructions)
        Me.PanelControl1.Controls.Add(Me.txtTimeAllowed)
        Me.PanelControl1.Controls.Add(Me.txtDiagnosisTime)
        Me.PanelControl1.Controls.Add(Me.btnAddOperation)
        Me.PanelControl1.Controls.Add(Me.btnFranchiseSpecific)
        Me.PanelControl1.Controls.Add(Me.btnDiagnosticNotes)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.lblTimeAllowed)
        Me.PanelControl1.Controls.Add(Me.LblDiagnosis)
        Me.PanelControl1.Location = New System.Drawing.Point(24, 244)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(960, 328)
        Me.PanelControl1.TabIndex = 304
        '
        'chkAsCustomerRequest
        '
        Me.chkAsCustomerRequest.Location = New System.Drawing.Point(35, 103)
        Me.chkAsCustomerRequest.Name = "chkAsCustomerRequest"
        Me.chkAsCustomerRequest.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAsCustomerRequest.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkAsCustomerRequest.Properties.Appearance.Options.UseFont = True
        Me.chkAsCustomerRequest.Properties.Appearance.Options.UseForeColor = True
        Me.chkAsCustomerRequest.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkAsCustomerRequest.Properties.Caption = "As Customer Request"
        Me.chkAsCustomerRequest.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAsCustomerRequest.Size = New System.Drawing.Size(260, 35)
        Me.chkAsCustomerRequest.TabIndex = 329
        '
        'chkDiagnosis
        '
        Me.chkDiagnosis.Location = New System.Drawing.Point(37, 62)
        Me.chkDiagnosis.Name = "chkDiagnosis"
        Me.chkDiagnosis.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDiagnosis.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkDiagnosis.Properties.Appearance.Options.UseFont = True
        Me.chkDiagnosis.Properties.Appearance.Options.UseForeColor = True
        Me.chkDiagnosis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkDiagnosis.Properties.Caption = "Diagnosis Only"
        Me.chkDiagnosis.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDiagnosis.Size = New System.Drawing.Size(258, 35)
        Me.chkDiagnosis.TabIndex = 328
        '
        'tblInstructions
        '
        Me.tblInstructions.AllowManualSort = False
        Me.tblInstructions.AllowMultiSelect = False
        Me.tblInstructions.Backcolor = System.Drawing.Color.Empty
        Me.tblInstructions.Checked = False
        Me.tblInstructions.Cols = 0
        Me.tblInstructions.ColumnAutoSize = True
        Me.tblInstructions.DmsDataControl = Nothing
        Me.tblInstructions.Location = New System.Drawing.Point(38, 168)
        Me.tblInstructions.Name = "tblInstructions"
        Me.tblInstructions.NoRefresh = False
        Me.tblInstructions.Size = New System.Drawing.Size(612, 132)
        Me.tblInstructions.TabIndex = 310
        Me.tblInstructions.TableStyle = DorleVo.DmsTableTabletTablet.Style.Flat_Style
        '
        'txtTimeAllowed
        '
        Me.txtTimeAllowed.Amc = 9
        Me.txtTimeAllowed.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtTimeAllowed.DmsDataControl = Nothing
        Me.txtTimeAllowed.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtTimeAllowed.Location = New System.Drawing.Point(557, 98)
        Me.txtTimeAllowed.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtTimeAllowed.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtTimeAllowed.Name = "txtTimeAllowed"
        Me.txtTimeAllowed.RecordName = "JobCard"
        Me.txtTimeAllowed.SelectionStart = 0
        Me.txtTimeAllowed.Size = New System.Drawing.Size(93, 38)
        Me.txtTimeAllowed.Svmc = 0
        Me.txtTimeAllowed.TabIndex = 309
        Me.txtTimeAllowed.Type = DorleVo.DmsTextBoxTablet.DataType.Time
        Me.txtTimeAllowed.Visible = False
        Me.txtTimeAllowed.Vmc = 0
        '
        'txtDiagnosisTime
        '
        Me.txtDiagnosisTime.Amc = 9
        Me.txtDiagnosisTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtDiagnosisTime.DmsDataControl = Nothing
        Me.txtDiagnosisTime.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtDiagnosisTime.Location = New System.Drawing.Point(557, 55)
        Me.txtDiagnosisTime.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtDiagnosisTime.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtDiagnosisTime.Name = "txtDiagnosisTime"
        Me.txtDiagnosisTime.RecordName = "JobCard"
        Me.txtDiagnosisTime.SelectionStart = 0
        Me.txtDiagnosisTime.Size = New System.Drawing.Size(93, 38)
        Me.txtDiagnosisTime.Svmc = 0
        Me.txtDiagnosisTime.TabIndex = 308
        Me.txtDiagnosisTime.Type = DorleVo.DmsTextBoxTablet.DataType.Time
        Me.txtDiagnosisTime.Visible = False
        Me.txtDiagnosisTime.Vmc = 0
        '
        'btnAddOperation
        '
        Me.btnAddOperation.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnAddOperation.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnAddOperation.Appearance.Options.UseFont = True
        Me.btnAddOperation.Appearance.Options.UseForeColor = True
        Me.btnAddOperation.Location = New System.Drawing.Point(687, 168)
        Me.btnAddOperation.Name = "btnAddOperation"
        Me.btnAddOperation.Size = New System.Drawing.Size(84, 38)
        Me.btnAddOperation.TabIndex = 307
        Me.btnAddOperation.Text = "Add"
        '
        'btnFranchiseSpecific
        '
        Me.btnFranchiseSpecific.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnFranchiseSpecific.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnFranchiseSpecific.Appearance.Options.UseFont = True
        Me.btnFranchiseSpecific.Appearance.Options.UseForeColor = True
        Me.btnFranchiseSpecific.Location = New System.Drawing.Point(736, 102)
        Me.btnFranchiseSpecific.Name = "btnFranchiseSpecific"
        Me.btnFranchiseSpecific.Size = New System.Drawing.Size(115, 38)
        Me.btnFranchiseSpecific.TabIndex = 306
        Me.btnFranchiseSpecific.Text = "Franchise"
        '
        'btnDiagnosticNotes
        '
        Me.btnDiagnosticNotes.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnDiagnosticNotes.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnDiagnosticNotes.Appearance.Options.UseFont = True
        Me.btnDiagnosticNotes.Appearance.Options.UseForeColor = True
        Me.btnDiagnosticNotes.Location = New System.Drawing.Point(736, 55)
        Me.btnDiagnosticNotes.Name = "btnDiagnosticNotes"
        Me.btnDiagnosticNotes.Size = New System.Drawing.Size(115, 38)
        Me.btnDiagnosticNotes.TabIndex = 304
        Me.btnDiagnosticNotes.Text = "Notes"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(27, 6)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(278, 45)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Job Card Instrucions"
        '
        'lblTimeAllowed
        '
        Me.lblTimeAllowed.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblTimeAllowed.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblTimeAllowed.Appearance.Options.UseFont = True
        Me.lblTimeAllowed.Appearance.Options.UseForeColor = True
        Me.lblTimeAllowed.Location = New System.Drawing.Point(389, 100)
        Me.lblTimeAllowed.Name = "lblTimeAllowed"
        Me.lblTimeAllowed.Size = New System.Drawing.Size(132, 31)
        Me.lblTimeAllowed.TabIndex = 300
        Me.lblTimeAllowed.Text = "Time Allowed"
        Me.lblTimeAllowed.Visible = False
        '
        'LblDiagnosis
        '
        Me.LblDiagnosis.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LblDiagnosis.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LblDiagnosis.Appearance.Options.UseFont = True
        Me.LblDiagnosis.Appearance.Options.UseForeColor = True
        Me.LblDiagnosis.Location = New System.Drawing.Point(389, 59)
        Me.LblDiagnosis.Name = "LblDiagnosis"
        Me.LblDiagnosis.Size = New System.Drawing.Size(146, 31)
        Me.LblDiagnosis.TabIndex = 296
        Me.LblDiagnosis.Text = "Diagnosis Time"
        Me.LblDiagnosis.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 17.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(50, 599)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(145, 31)
        Me.LabelControl9.TabIndex = 292
        Me.LabelControl9.Text = "Chargeable To"
        '
        'txtChargeableto
        '
        Me.txtChargeableto.AllowCreate = True
        Me.txtChargeableto.Amc = 101
        Me.txtChargeableto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtChargeableto.DefaultValue = "1"
        Me.txtChargeableto.Description = New String() {"Customer", "Warranty", "Internal", "Sales Dept", "Insurance", "Lease Co"}
        Me.txtChargeableto.DmsDataControl = Nothing
        Me.txtChargeableto.DmsRecordName = "JobCard"
        Me.txtChargeableto.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.txtChargeableto.Location = New System.Drawing.Point(245, 596)
        Me.txtChargeableto.LookupAmc = "0"
        Me.txtChargeableto.LookupFileName = "PROFILE.TABLES"
        Me.txtChargeableto.LookupItemName = Nothing
        Me.txtChargeableto.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtChargeableto.Name = "txtChargeableto"
        Me.txtChargeableto.Size = New System.Drawing.Size(239, 42)
        Me.txtChargeableto.Svmc = 0
        Me.txtChargeableto.TabIndex = 307
        Me.txtChargeableto.Value = New String() {"1", "2", "3", "4", "5", "6"}
        Me.txtChargeableto.Vmc = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(37, 62)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(125, 31)
        Me.LabelControl1.TabIndex = 292
        Me.LabelControl1.Text = "Requirement"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(27, 5)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(150, 45)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Scheduling"
        '
        'txtRequirement
        '
        Me.txtRequirement.Amc = 5
        Me.txtRequirement.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtRequirement.DmsDataControl = Nothing
        Me.txtRequirement.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtRequirement.Location = New System.Drawing.Point(208, 60)
        Me.txtRequirement.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtRequirement.MaximumSize = New System.Drawing.Size(1300, 91)
        Me.txtRequirement.Name = "txtRequirement"
        Me.txtRequirement.RecordName = "JobCard"
        Me.txtRequirement.SelectionStart = 0
        Me.txtRequirement.Size = New System.Drawing.Size(442, 38)
        Me.txtRequirement.Svmc = 0
        Me.txtRequirement.TabIndex = 303
        Me.txtRequirement.Type = DorleVo.DmsTextBoxTablet.DataType.String
        Me.txtRequirement.Vmc = 0
        '
        'btnServiceHistory
        '
        Me.btnServiceHistory.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnServiceHistory.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnServiceHistory.Appearance.Options.UseFont = True
        Me.btnServiceHistory.Appearance.Options.UseForeColor = True
        Me.btnServiceHistory.Location = New System.Drawing.Point(736, 60)
        Me.btnServiceHistory.Name = "btnServiceHistory"
        Me.btnServiceHistory.Size = New System.Drawing.Size(164, 38)
        Me.btnServiceHistory.TabIndex = 304
        Me.btnServiceHistory.Text = "Service History"
        '
        'pnlScheduling
        '
        Me.pnlScheduling.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlScheduling.Controls.Add(Me.vosa)
        Me.pnlScheduling.Controls.Add(Me.chkPmi)
        Me.pnlScheduling.Controls.Add(Me.chkService)
        Me.pnlScheduling.Controls.Add(Me.chkMot)
        Me.pnlScheduling.Controls.Add(Me.chkBodyShop)
        Me.pnlScheduling.Controls.Add(Me.btnServiceHistory)
        Me.pnlScheduling.Controls.Add(Me.txtRequirement)
        Me.pnlScheduling.Controls.Add(Me.LabelControl10)
        Me.pnlScheduling.Controls.Add(Me.LabelControl1)
        Me.pnlScheduling.Location = New System.Drawing.Point(24, 24)
        Me.pnlScheduling.Name = "pnlScheduling"
        Me.pnlScheduling.Size = New System.Drawing.Size(960, 202)
        Me.pnlScheduling.TabIndex = 303
        '
        'vosa
        '
        Me.vosa.Location = New System.Drawing.Point(636, 114)
        Me.vosa.Name = "vosa"
        Me.vosa.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vosa.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.vosa.Properties.Appearance.Options.UseFont = True
        Me.vosa.Properties.Appearance.Options.UseForeColor = True
        Me.vosa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.vosa.Properties.Caption = "VOSA Safety Inspection"
        Me.vosa.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.vosa.Size = New System.Drawing.Size(273, 35)
        Me.vosa.TabIndex = 330
        '
        'chkPmi
        '
        Me.chkPmi.Location = New System.Drawing.Point(346, 114)
        Me.chkPmi.Name = "chkPmi"
        Me.chkPmi.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPmi.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkPmi.Properties.Appearance.Options.UseFont = True
        Me.chkPmi.Properties.Appearance.Options.UseForeColor = True
        Me.chkPmi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkPmi.Properties.Caption = "PMI Required"
        Me.chkPmi.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPmi.Size = New System.Drawing.Size(220, 35)
        Me.chkPmi.TabIndex = 329
        '
        'chkService
        '
        Me.chkService.Location = New System.Drawing.Point(39, 114)
        Me.chkService.Name = "chkService"
        Me.chkService.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkService.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkService.Properties.Appearance.Options.UseFont = True
        Me.chkService.Properties.Appearance.Options.UseForeColor = True
        Me.chkService.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkService.Properties.Caption = "Service Required"
        Me.chkService.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkService.Size = New System.Drawing.Size(222, 35)
        Me.chkService.TabIndex = 328
        '
        'chkMot
        '
        Me.chkMot.Location = New System.Drawing.Point(40, 155)
        Me.chkMot.Name = "chkMot"
        Me.chkMot.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMot.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkMot.Properties.Appearance.Options.UseFont = True
        Me.chkMot.Properties.Appearance.Options.UseForeColor = True
        Me.chkMot.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkMot.Properties.Caption = "MOT Required"
        Me.chkMot.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMot.Size = New System.Drawing.Size(220, 35)
        Me.chkMot.TabIndex = 327
        '
        'chkBodyShop
        '
        Me.chkBodyShop.Location = New System.Drawing.Point(346, 154)
        Me.chkBodyShop.Name = "chkBodyShop"
        Me.chkBodyShop.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBodyShop.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.chkBodyShop.Properties.Appearance.Options.UseFont = True
        Me.chkBodyShop.Properties.Appearance.Options.UseForeColor = True
        Me.chkBodyShop.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkBodyShop.Properties.Caption = "Bodyshop Work    "
        Me.chkBodyShop.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkBodyShop.Size = New System.Drawing.Size(220, 35)
        Me.chkBodyShop.TabIndex = 326
        '
        'frmCustomerRequestTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.txtChargeableto)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pnlScheduling)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.LabelControl9)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Name = "frmCustomerRequestTablet"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.chkAsCustomerRequest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDiagnosis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlScheduling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScheduling.ResumeLayout(False)
        Me.pnlScheduling.PerformLayout()
        CType(Me.vosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPmi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBodyShop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtTimeAllowed As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtDiagnosisTime As DorleVo.DmsTextBoxTablet
    Friend WithEvents btnAddOperation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFranchiseSpecific As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDiagnosticNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTimeAllowed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDiagnosis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tblInstructions As DorleVo.DmsTableTabletTablet
    Friend WithEvents txtChargeableto As DorleVo.DmsLookupTablet
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRequirement As DorleVo.DmsTextBoxTablet
    Friend WithEvents btnServiceHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlScheduling As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkAsCustomerRequest As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDiagnosis As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents vosa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPmi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkService As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMot As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBodyShop As DevExpress.XtraEditors.CheckEdit
End Class
