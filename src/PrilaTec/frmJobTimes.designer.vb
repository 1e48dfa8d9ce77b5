Partial Class frmJobTimes
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobTimes))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtJobTime = New DorleVo.DmsTextBox()
        Me.txtLabour = New DorleVo.DmsTextBox()
        Me.txtOpCode = New DorleVo.DmsTextBox()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.tbtnDelete = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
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
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Model "
        Me.Label1.TextAlign = Nothing
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 1
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Enabled = False
        Me.DmsModel1.Location = New System.Drawing.Point(120, 16)
        Me.DmsModel1.MultiValued = False
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = False
        Me.DmsModel1.RecordName = "Model"
        Me.DmsModel1.Size = New System.Drawing.Size(419, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 2
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = False
        Me.DmsModel1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Job Time Charged"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Set Labour Charge"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Op Code"
        Me.Label4.TextAlign = Nothing
        '
        'txtJobTime
        '
        Me.txtJobTime.AIPrompt = ""
        Me.txtJobTime.Amc = 1
        Me.txtJobTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobTime.Appearance.Options.UseFont = True
        Me.txtJobTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtJobTime.DmsDataControl = Nothing
        Me.txtJobTime.HintText = ""
        Me.txtJobTime.IsModified = False
        Me.txtJobTime.IsSage = False
        Me.txtJobTime.Location = New System.Drawing.Point(120, 48)
        Me.txtJobTime.MultiLine = False
        Me.txtJobTime.MultiLineSeperator = "ü"
        Me.txtJobTime.Name = "txtJobTime"
        Me.txtJobTime.Password = False
        Me.txtJobTime.ReadOnly = False
        Me.txtJobTime.RecordName = "JobTime"
        Me.txtJobTime.SelectionStart = 0
        Me.txtJobTime.Size = New System.Drawing.Size(80, 24)
        Me.txtJobTime.Svmc = 0
        Me.txtJobTime.TabIndex = 3
        Me.txtJobTime.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.txtJobTime.Vmc = 0
        Me.txtJobTime.WordWrap = False
        '
        'txtLabour
        '
        Me.txtLabour.AIPrompt = ""
        Me.txtLabour.Amc = 3
        Me.txtLabour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabour.Appearance.Options.UseFont = True
        Me.txtLabour.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLabour.DmsDataControl = Nothing
        Me.txtLabour.HintText = ""
        Me.txtLabour.IsModified = False
        Me.txtLabour.IsSage = False
        Me.txtLabour.Location = New System.Drawing.Point(120, 80)
        Me.txtLabour.MultiLine = False
        Me.txtLabour.MultiLineSeperator = "ü"
        Me.txtLabour.Name = "txtLabour"
        Me.txtLabour.Password = False
        Me.txtLabour.ReadOnly = False
        Me.txtLabour.RecordName = "JobTime"
        Me.txtLabour.SelectionStart = 0
        Me.txtLabour.Size = New System.Drawing.Size(80, 24)
        Me.txtLabour.Svmc = 0
        Me.txtLabour.TabIndex = 5
        Me.txtLabour.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.txtLabour.Vmc = 0
        Me.txtLabour.WordWrap = False
        '
        'txtOpCode
        '
        Me.txtOpCode.AIPrompt = ""
        Me.txtOpCode.Amc = 4
        Me.txtOpCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpCode.Appearance.Options.UseFont = True
        Me.txtOpCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOpCode.DmsDataControl = Nothing
        Me.txtOpCode.HintText = ""
        Me.txtOpCode.IsModified = False
        Me.txtOpCode.IsSage = False
        Me.txtOpCode.Location = New System.Drawing.Point(120, 145)
        Me.txtOpCode.MultiLine = False
        Me.txtOpCode.MultiLineSeperator = "ü"
        Me.txtOpCode.Name = "txtOpCode"
        Me.txtOpCode.Password = False
        Me.txtOpCode.ReadOnly = False
        Me.txtOpCode.RecordName = "JobTime"
        Me.txtOpCode.SelectionStart = 0
        Me.txtOpCode.Size = New System.Drawing.Size(80, 24)
        Me.txtOpCode.Svmc = 0
        Me.txtOpCode.TabIndex = 7
        Me.txtOpCode.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtOpCode.Vmc = 0
        Me.txtOpCode.WordWrap = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseBorderColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.AppearanceHovered.Options.UseBackColor = True
        Me.btnUpdate.AppearanceHovered.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(464, 168)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'tbtnDelete
        '
        Me.tbtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbtnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbtnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbtnDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.tbtnDelete.Appearance.Options.UseBackColor = True
        Me.tbtnDelete.Appearance.Options.UseFont = True
        Me.tbtnDelete.Appearance.Options.UseForeColor = True
        Me.tbtnDelete.DefaultButton = False
        Me.tbtnDelete.DmsDataControl = Nothing
        Me.tbtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tbtnDelete.Location = New System.Drawing.Point(368, 168)
        Me.tbtnDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tbtnDelete.Name = "tbtnDelete"
        Me.tbtnDelete.Size = New System.Drawing.Size(75, 23)
        Me.tbtnDelete.TabIndex = 10
        Me.tbtnDelete.Text = "Delete"
        Me.tbtnDelete.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 112)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "JobTime"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 6
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Menu Price (inc VAT)"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 6
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(405, 59)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "JobTime"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(75, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(236, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Job Time Scheduled"
        Me.Label6.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(236, 78)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(163, 13)
        Me.DmsLabel1.TabIndex = 14
        Me.DmsLabel1.Text = "(leave blank for same as charged)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'frmJobTimes
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 222)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbtnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtOpCode)
        Me.Controls.Add(Me.txtLabour)
        Me.Controls.Add(Me.txtJobTime)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsModel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmJobTimes.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmJobTimes.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmJobTimes"
        Me.Text = "Job Times [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsModel1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtJobTime, 0)
        Me.Controls.SetChildIndex(Me.txtLabour, 0)
        Me.Controls.SetChildIndex(Me.txtOpCode, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.tbtnDelete, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents tbtnDelete As DorleVo.DmsButton
    Friend WithEvents txtJobTime As DorleVo.DmsTextBox
    Friend WithEvents txtLabour As DorleVo.DmsTextBox
    Friend WithEvents txtOpCode As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
End Class
