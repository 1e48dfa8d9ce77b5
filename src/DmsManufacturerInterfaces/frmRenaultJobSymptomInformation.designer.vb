Partial Class frmRenaultJobSymptomInformation
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtSymptomCode As DorleVo.DmsTextBox
    Friend WithEvents txtSymptomLabel As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtAppearanceContext As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtActisSolutionsAlert As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents txtIncidentCode As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtRcCode As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtRecurrentFault As DorleVo.DmsCheckBox
    Friend WithEvents txtGuidedAnalysisAlert As DorleVo.DmsCheckBox
    Friend WithEvents txtComments As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtNormalWorking As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnRenaultMcs As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRenaultJobSymptomInformation))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtSymptomCode = New DorleVo.DmsTextBox()
        Me.txtSymptomLabel = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtAppearanceContext = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtActisSolutionsAlert = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtIncidentCode = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtRcCode = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txtRecurrentFault = New DorleVo.DmsCheckBox()
        Me.txtGuidedAnalysisAlert = New DorleVo.DmsCheckBox()
        Me.txtComments = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtNormalWorking = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnRenaultMcs = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.txtRecurrentFault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGuidedAnalysisAlert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 526)
        Me.StatusBar1.Size = New System.Drawing.Size(760, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Request"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(184, 24)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "JobCard"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(368, 32)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Symptom Code"
        Me.Label2.TextAlign = Nothing
        '
        'txtSymptomCode
        '
        Me.txtSymptomCode.Amc = 138
        Me.txtSymptomCode.Enabled = False
        Me.txtSymptomCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSymptomCode.IsSage = False
        Me.txtSymptomCode.Location = New System.Drawing.Point(184, 72)
        Me.txtSymptomCode.MultiLine = False
        Me.txtSymptomCode.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSymptomCode.Name = "txtSymptomCode"
        Me.txtSymptomCode.Password = False
        Me.txtSymptomCode.RecordName = "JobCard"
        Me.txtSymptomCode.SelectionStart = 0
        Me.txtSymptomCode.Size = New System.Drawing.Size(72, 24)
        Me.txtSymptomCode.Svmc = 25
        Me.txtSymptomCode.TabIndex = 2
        Me.txtSymptomCode.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSymptomCode.Vmc = 1
        '
        'txtSymptomLabel
        '
        Me.txtSymptomLabel.Amc = 138
        Me.txtSymptomLabel.Enabled = False
        Me.txtSymptomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSymptomLabel.IsSage = False
        Me.txtSymptomLabel.Location = New System.Drawing.Point(184, 104)
        Me.txtSymptomLabel.MultiLine = False
        Me.txtSymptomLabel.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtSymptomLabel.Name = "txtSymptomLabel"
        Me.txtSymptomLabel.Password = False
        Me.txtSymptomLabel.RecordName = "JobCard"
        Me.txtSymptomLabel.SelectionStart = 0
        Me.txtSymptomLabel.Size = New System.Drawing.Size(72, 24)
        Me.txtSymptomLabel.Svmc = 26
        Me.txtSymptomLabel.TabIndex = 3
        Me.txtSymptomLabel.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSymptomLabel.Vmc = 1
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Symptom Label"
        Me.Label3.TextAlign = Nothing
        '
        'txtAppearanceContext
        '
        Me.txtAppearanceContext.Amc = 138
        Me.txtAppearanceContext.Enabled = False
        Me.txtAppearanceContext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppearanceContext.IsSage = False
        Me.txtAppearanceContext.Location = New System.Drawing.Point(184, 136)
        Me.txtAppearanceContext.MultiLine = True
        Me.txtAppearanceContext.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(126)
        Me.txtAppearanceContext.Name = "txtAppearanceContext"
        Me.txtAppearanceContext.Password = False
        Me.txtAppearanceContext.RecordName = "JobCard"
        Me.txtAppearanceContext.SelectionStart = 0
        Me.txtAppearanceContext.Size = New System.Drawing.Size(408, 56)
        Me.txtAppearanceContext.Svmc = 27
        Me.txtAppearanceContext.TabIndex = 4
        Me.txtAppearanceContext.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtAppearanceContext.Vmc = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Appearance Context"
        Me.Label4.TextAlign = Nothing
        '
        'txtActisSolutionsAlert
        '
        Me.txtActisSolutionsAlert.Amc = 138
        Me.txtActisSolutionsAlert.Enabled = False
        Me.txtActisSolutionsAlert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActisSolutionsAlert.IsSage = False
        Me.txtActisSolutionsAlert.Location = New System.Drawing.Point(184, 232)
        Me.txtActisSolutionsAlert.MultiLine = False
        Me.txtActisSolutionsAlert.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtActisSolutionsAlert.Name = "txtActisSolutionsAlert"
        Me.txtActisSolutionsAlert.Password = False
        Me.txtActisSolutionsAlert.RecordName = "JobCard"
        Me.txtActisSolutionsAlert.SelectionStart = 0
        Me.txtActisSolutionsAlert.Size = New System.Drawing.Size(48, 24)
        Me.txtActisSolutionsAlert.Svmc = 29
        Me.txtActisSolutionsAlert.TabIndex = 5
        Me.txtActisSolutionsAlert.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtActisSolutionsAlert.Vmc = 1
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Actis Solutions Alert"
        Me.Label6.TextAlign = Nothing
        '
        'txtIncidentCode
        '
        Me.txtIncidentCode.Amc = 138
        Me.txtIncidentCode.Enabled = False
        Me.txtIncidentCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncidentCode.IsSage = False
        Me.txtIncidentCode.Location = New System.Drawing.Point(184, 296)
        Me.txtIncidentCode.MultiLine = False
        Me.txtIncidentCode.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtIncidentCode.Name = "txtIncidentCode"
        Me.txtIncidentCode.Password = False
        Me.txtIncidentCode.RecordName = "JobCard"
        Me.txtIncidentCode.SelectionStart = 0
        Me.txtIncidentCode.Size = New System.Drawing.Size(304, 24)
        Me.txtIncidentCode.Svmc = 31
        Me.txtIncidentCode.TabIndex = 6
        Me.txtIncidentCode.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtIncidentCode.Vmc = 1
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(183, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Incident Codes (seperated by spaces)"
        Me.Label8.TextAlign = Nothing
        '
        'txtRcCode
        '
        Me.txtRcCode.Amc = 138
        Me.txtRcCode.Enabled = False
        Me.txtRcCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRcCode.IsSage = False
        Me.txtRcCode.Location = New System.Drawing.Point(184, 336)
        Me.txtRcCode.MultiLine = False
        Me.txtRcCode.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtRcCode.Name = "txtRcCode"
        Me.txtRcCode.Password = False
        Me.txtRcCode.RecordName = "JobCard"
        Me.txtRcCode.SelectionStart = 0
        Me.txtRcCode.Size = New System.Drawing.Size(72, 24)
        Me.txtRcCode.Svmc = 32
        Me.txtRcCode.TabIndex = 7
        Me.txtRcCode.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtRcCode.Vmc = 1
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "RC Code"
        Me.Label9.TextAlign = Nothing
        '
        'txtRecurrentFault
        '
        Me.txtRecurrentFault.Amc = 138
        Me.txtRecurrentFault.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtRecurrentFault.enabled = False
        Me.txtRecurrentFault.FlatStyle = "Flat"
        Me.txtRecurrentFault.Location = New System.Drawing.Point(16, 200)
        Me.txtRecurrentFault.Name = "txtRecurrentFault"
        Me.txtRecurrentFault.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecurrentFault.Properties.Appearance.Options.UseFont = True
        Me.txtRecurrentFault.Properties.Caption = "Recurrent Fault"
        Me.txtRecurrentFault.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRecurrentFault.RecordName = "JobCard"
        Me.txtRecurrentFault.Size = New System.Drawing.Size(184, 19)
        Me.txtRecurrentFault.Svmc = 28
        Me.txtRecurrentFault.TabIndex = 19
        Me.txtRecurrentFault.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtRecurrentFault.TextImageRelation = Nothing
        Me.txtRecurrentFault.UseVisualStyleBackColor = False
        Me.txtRecurrentFault.Vmc = 1
        '
        'txtGuidedAnalysisAlert
        '
        Me.txtGuidedAnalysisAlert.Amc = 138
        Me.txtGuidedAnalysisAlert.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtGuidedAnalysisAlert.enabled = False
        Me.txtGuidedAnalysisAlert.FlatStyle = "Flat"
        Me.txtGuidedAnalysisAlert.Location = New System.Drawing.Point(16, 264)
        Me.txtGuidedAnalysisAlert.Name = "txtGuidedAnalysisAlert"
        Me.txtGuidedAnalysisAlert.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGuidedAnalysisAlert.Properties.Appearance.Options.UseFont = True
        Me.txtGuidedAnalysisAlert.Properties.Caption = "Guided Diagnosis Alert"
        Me.txtGuidedAnalysisAlert.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtGuidedAnalysisAlert.RecordName = "JobCard"
        Me.txtGuidedAnalysisAlert.Size = New System.Drawing.Size(184, 19)
        Me.txtGuidedAnalysisAlert.Svmc = 30
        Me.txtGuidedAnalysisAlert.TabIndex = 20
        Me.txtGuidedAnalysisAlert.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtGuidedAnalysisAlert.TextImageRelation = Nothing
        Me.txtGuidedAnalysisAlert.UseVisualStyleBackColor = False
        Me.txtGuidedAnalysisAlert.Vmc = 1
        '
        'txtComments
        '
        Me.txtComments.Amc = 138
        Me.txtComments.Enabled = False
        Me.txtComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.IsSage = False
        Me.txtComments.Location = New System.Drawing.Point(184, 368)
        Me.txtComments.MultiLine = True
        Me.txtComments.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(126)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Password = False
        Me.txtComments.RecordName = "JobCard"
        Me.txtComments.SelectionStart = 0
        Me.txtComments.Size = New System.Drawing.Size(408, 56)
        Me.txtComments.Svmc = 33
        Me.txtComments.TabIndex = 8
        Me.txtComments.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtComments.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Comments"
        Me.Label5.TextAlign = Nothing
        '
        'txtNormalWorking
        '
        Me.txtNormalWorking.Amc = 138
        Me.txtNormalWorking.Enabled = False
        Me.txtNormalWorking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNormalWorking.IsSage = False
        Me.txtNormalWorking.Location = New System.Drawing.Point(184, 440)
        Me.txtNormalWorking.MultiLine = True
        Me.txtNormalWorking.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(126)
        Me.txtNormalWorking.Name = "txtNormalWorking"
        Me.txtNormalWorking.Password = False
        Me.txtNormalWorking.RecordName = "JobCard"
        Me.txtNormalWorking.SelectionStart = 0
        Me.txtNormalWorking.Size = New System.Drawing.Size(408, 56)
        Me.txtNormalWorking.Svmc = 34
        Me.txtNormalWorking.TabIndex = 9
        Me.txtNormalWorking.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtNormalWorking.Vmc = 1
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 440)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Normal Working"
        Me.Label7.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(664, 496)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnRenaultMcs
        '
        Me.btnRenaultMcs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRenaultMcs.Appearance.Options.UseFont = True
        Me.btnRenaultMcs.DefaultButton = False
        Me.btnRenaultMcs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRenaultMcs.Location = New System.Drawing.Point(296, 72)
        Me.btnRenaultMcs.Name = "btnRenaultMcs"
        Me.btnRenaultMcs.Size = New System.Drawing.Size(75, 23)
        Me.btnRenaultMcs.TabIndex = 26
        Me.btnRenaultMcs.Text = "MCS"
        Me.btnRenaultMcs.UseVisualStyleBackColor = False
        Me.btnRenaultMcs.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(488, 72)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 27
        Me.DmsButton1.Text = "test"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.DmsButton1.Visible = False
        '
        'frmRenaultJobSymptomInformation
        '
        Me.AcceptButton = Me.btnClose
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(760, 550)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnRenaultMcs)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtNormalWorking)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtComments)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtGuidedAnalysisAlert)
        Me.Controls.Add(Me.txtRecurrentFault)
        Me.Controls.Add(Me.txtRcCode)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtIncidentCode)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtActisSolutionsAlert)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAppearanceContext)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSymptomLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSymptomCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRenaultJobSymptomInformation"
        Me.Text = "Renault MCS Symptom Information"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtSymptomCode, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtSymptomLabel, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtAppearanceContext, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtActisSolutionsAlert, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.txtIncidentCode, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.txtRcCode, 0)
        Me.Controls.SetChildIndex(Me.txtRecurrentFault, 0)
        Me.Controls.SetChildIndex(Me.txtGuidedAnalysisAlert, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtComments, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.txtNormalWorking, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnRenaultMcs, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.txtRecurrentFault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGuidedAnalysisAlert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
