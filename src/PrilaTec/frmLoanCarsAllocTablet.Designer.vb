<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarsAllocTablet
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDateReq = New DorleVo.DmsTextBoxTablet()
        Me.txtSelectedVehicle = New DorleVo.DmsTextBoxTablet()
        Me.btnAllocate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTempVehicle = New DevExpress.XtraEditors.SimpleButton()
        Me.dmsRepCars = New DorleVo.DmsReportTablet()
        Me.lblRequired = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelected = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(37, 24)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(240, 45)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "Allocate Loan Car"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(76, 97)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(144, 31)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Date Required:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(76, 380)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(163, 31)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Selected Vehicle:"
        '
        'txtDateReq
        '
        Me.txtDateReq.Amc = 0
        Me.txtDateReq.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtDateReq.Enabled = False
        Me.txtDateReq.Location = New System.Drawing.Point(282, 97)
        Me.txtDateReq.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtDateReq.Name = "txtDateReq"
        Me.txtDateReq.RecordName = Nothing
        Me.txtDateReq.SelectionStart = 0
        Me.txtDateReq.Size = New System.Drawing.Size(164, 38)
        Me.txtDateReq.Svmc = 0
        Me.txtDateReq.TabIndex = 2
        Me.txtDateReq.Type = DorleVo.DmsTextBoxTablet.DataType.DateString
        Me.txtDateReq.Vmc = 0
        '
        'txtSelectedVehicle
        '
        Me.txtSelectedVehicle.Amc = 0
        Me.txtSelectedVehicle.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtSelectedVehicle.Enabled = False
        Me.txtSelectedVehicle.Location = New System.Drawing.Point(282, 376)
        Me.txtSelectedVehicle.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtSelectedVehicle.Name = "txtSelectedVehicle"
        Me.txtSelectedVehicle.RecordName = Nothing
        Me.txtSelectedVehicle.SelectionStart = 0
        Me.txtSelectedVehicle.Size = New System.Drawing.Size(362, 38)
        Me.txtSelectedVehicle.Svmc = 0
        Me.txtSelectedVehicle.TabIndex = 5
        Me.txtSelectedVehicle.Type = DorleVo.DmsTextBoxTablet.DataType.DateString
        Me.txtSelectedVehicle.Vmc = 0
        '
        'btnAllocate
        '
        Me.btnAllocate.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnAllocate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnAllocate.Appearance.Options.UseFont = True
        Me.btnAllocate.Enabled = False
        Me.btnAllocate.Location = New System.Drawing.Point(480, 457)
        Me.btnAllocate.LookAndFeel.SkinMaskColor = System.Drawing.Color.Aqua
        Me.btnAllocate.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(164, 39)
        Me.btnAllocate.TabIndex = 6
        Me.btnAllocate.Text = "Allocate"
        '
        'btnTempVehicle
        '
        Me.btnTempVehicle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnTempVehicle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTempVehicle.Appearance.Options.UseFont = True
        Me.btnTempVehicle.Location = New System.Drawing.Point(282, 457)
        Me.btnTempVehicle.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnTempVehicle.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnTempVehicle.Name = "btnTempVehicle"
        Me.btnTempVehicle.Size = New System.Drawing.Size(164, 39)
        Me.btnTempVehicle.TabIndex = 7
        Me.btnTempVehicle.Text = "Temp Vehicle"
        '
        'dmsRepCars
        '
        Me.dmsRepCars.AllowColumnMove = True
        Me.dmsRepCars.AllowSort = True
        Me.dmsRepCars.AllowUpdate = False
        Me.dmsRepCars.AllowUpdateOnBlur = False
        Me.dmsRepCars.AlternatingRows = False
        Me.dmsRepCars.AutoFilter = True
        Me.dmsRepCars.CaptionHeight = 0
        Me.dmsRepCars.CollapseColor = System.Drawing.Color.Empty
        Me.dmsRepCars.DataMember = ""
        Me.dmsRepCars.DataSource = Nothing
        Me.dmsRepCars.DataView = Nothing
        Me.dmsRepCars.DmsDataControl = Nothing
        Me.dmsRepCars.ExpandColor = System.Drawing.Color.Empty
        Me.dmsRepCars.FetchRowStyles = False
        Me.dmsRepCars.FilterBar = False
        Me.dmsRepCars.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsRepCars.GroupBar = False
        Me.dmsRepCars.GroupByCaption = Nothing
        Me.dmsRepCars.GroupSummary = DorleVo.DmsReportTablet.GroupFooterMode.None
        Me.dmsRepCars.Heading = Nothing
        Me.dmsRepCars.Location = New System.Drawing.Point(55, 158)
        Me.dmsRepCars.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.dmsRepCars.MarqueeStyle = Nothing
        Me.dmsRepCars.MultiSelect = False
        Me.dmsRepCars.Name = "dmsRepCars"
        Me.dmsRepCars.ScrollTrack = False
        Me.dmsRepCars.ShowSelectedCell = True
        Me.dmsRepCars.Size = New System.Drawing.Size(589, 187)
        Me.dmsRepCars.SourceDataView = Nothing
        Me.dmsRepCars.TabIndex = 1
        Me.dmsRepCars.WrapCellPointer = False
        '
        'lblRequired
        '
        Me.lblRequired.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblRequired.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblRequired.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblRequired.Appearance.Options.UseBackColor = True
        Me.lblRequired.Appearance.Options.UseFont = True
        Me.lblRequired.Location = New System.Drawing.Point(287, 100)
        Me.lblRequired.Name = "lblRequired"
        Me.lblRequired.Size = New System.Drawing.Size(134, 31)
        Me.lblRequired.TabIndex = 9
        Me.lblRequired.Text = "Date required"
        '
        'lblSelected
        '
        Me.lblSelected.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblSelected.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblSelected.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblSelected.Appearance.Options.UseBackColor = True
        Me.lblSelected.Appearance.Options.UseFont = True
        Me.lblSelected.Location = New System.Drawing.Point(287, 379)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(158, 31)
        Me.lblSelected.TabIndex = 10
        Me.lblSelected.Text = "Selected Vehicle"
        '
        'frmLoanCarsAllocTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 576)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.lblRequired)
        Me.Controls.Add(Me.dmsRepCars)
        Me.Controls.Add(Me.btnTempVehicle)
        Me.Controls.Add(Me.btnAllocate)
        Me.Controls.Add(Me.txtSelectedVehicle)
        Me.Controls.Add(Me.txtDateReq)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl9)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmLoanCarsAllocTablet"
        Me.ShowIcon = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDateReq As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtSelectedVehicle As DorleVo.DmsTextBoxTablet
    Friend WithEvents btnAllocate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTempVehicle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsRepCars As DorleVo.DmsReportTablet
    Friend WithEvents lblRequired As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelected As DevExpress.XtraEditors.LabelControl

End Class
