<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateIncomingMailLine
    Inherits TalvoTia.frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateIncomingMailLine))
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.DmsLabel3 = New DorleVo.DmsLabel
        Me.DmsLabel4 = New DorleVo.DmsLabel
        Me.DmsLabel5 = New DorleVo.DmsLabel
        Me.DmsLabel6 = New DorleVo.DmsLabel
        Me.DmsLabel7 = New DorleVo.DmsLabel
        Me.DmsLabel8 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.lkType = New DorleVo.DmsLookup
        Me.lkSource = New DorleVo.DmsLookup
        Me.lkSubSource = New DorleVo.DmsLookup
        Me.lkTeam = New DorleVo.DmsLookup
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.btnClipboard = New DorleVo.DmsButton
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 30)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Line No"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(23, 326)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel2.TabIndex = 3
        Me.DmsLabel2.Text = "Branch"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(23, 283)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(26, 13)
        Me.DmsLabel3.TabIndex = 4
        Me.DmsLabel3.Text = "Team"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(23, 238)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(54, 13)
        Me.DmsLabel4.TabIndex = 5
        Me.DmsLabel4.Text = "Sub Source"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(23, 197)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel5.TabIndex = 6
        Me.DmsLabel5.Text = "Source"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(23, 155)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel6.TabIndex = 7
        Me.DmsLabel6.Text = "Type"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(23, 111)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel7.TabIndex = 8
        Me.DmsLabel7.Text = "Email Address"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(23, 71)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel8.TabIndex = 9
        Me.DmsLabel8.Text = "Description"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(153, 30)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "EmailLine"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(66, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 10
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(153, 71)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "EmailLine"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 11
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(153, 111)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "EmailLine"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(424, 38)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 12
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'lkType
        '
        Me.lkType.AllowCreate = False
        Me.lkType.Amc = 4
        Me.lkType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkType.Appearance.Options.UseFont = True
        Me.lkType.DefaultValue = Nothing
        Me.lkType.Description = Nothing
        Me.lkType.DmsDataControl = Nothing
        Me.lkType.DmsRecordName = "EmailLine"
        Me.lkType.IsCompany = False
        Me.lkType.Location = New System.Drawing.Point(153, 155)
        Me.lkType.LookupAmc = "1"
        Me.lkType.LookupFileName = "PROFILE.TABLES"
        Me.lkType.LookupItemName = "ENQUIRY.TYPES"
        Me.lkType.Name = "lkType"
        Me.lkType.Size = New System.Drawing.Size(286, 24)
        Me.lkType.Svmc = 0
        Me.lkType.TabIndex = 13
        Me.lkType.Value = Nothing
        Me.lkType.Vmc = 0
        '
        'lkSource
        '
        Me.lkSource.AllowCreate = False
        Me.lkSource.Amc = 5
        Me.lkSource.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkSource.Appearance.Options.UseFont = True
        Me.lkSource.DefaultValue = Nothing
        Me.lkSource.Description = Nothing
        Me.lkSource.DmsDataControl = Nothing
        Me.lkSource.DmsRecordName = "EmailLine"
        Me.lkSource.IsCompany = False
        Me.lkSource.Location = New System.Drawing.Point(153, 197)
        Me.lkSource.LookupAmc = "1"
        Me.lkSource.LookupFileName = "PROFILE.TABLES"
        Me.lkSource.LookupItemName = "ENQUIRY.SOURCE"
        Me.lkSource.Name = "lkSource"
        Me.lkSource.Size = New System.Drawing.Size(286, 24)
        Me.lkSource.Svmc = 0
        Me.lkSource.TabIndex = 14
        Me.lkSource.Value = Nothing
        Me.lkSource.Vmc = 0
        '
        'lkSubSource
        '
        Me.lkSubSource.AllowCreate = False
        Me.lkSubSource.Amc = 6
        Me.lkSubSource.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkSubSource.Appearance.Options.UseFont = True
        Me.lkSubSource.DefaultValue = Nothing
        Me.lkSubSource.Description = Nothing
        Me.lkSubSource.DmsDataControl = Nothing
        Me.lkSubSource.DmsRecordName = "EmailLine"
        Me.lkSubSource.IsCompany = False
        Me.lkSubSource.Location = New System.Drawing.Point(153, 238)
        Me.lkSubSource.LookupAmc = "1"
        Me.lkSubSource.LookupFileName = "PROFILE.TABLES"
        Me.lkSubSource.LookupItemName = ""
        Me.lkSubSource.Name = "lkSubSource"
        Me.lkSubSource.Size = New System.Drawing.Size(286, 24)
        Me.lkSubSource.Svmc = 0
        Me.lkSubSource.TabIndex = 15
        Me.lkSubSource.Value = Nothing
        Me.lkSubSource.Vmc = 0
        '
        'lkTeam
        '
        Me.lkTeam.AllowCreate = False
        Me.lkTeam.Amc = 7
        Me.lkTeam.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkTeam.Appearance.Options.UseFont = True
        Me.lkTeam.DefaultValue = Nothing
        Me.lkTeam.Description = Nothing
        Me.lkTeam.DmsDataControl = Nothing
        Me.lkTeam.DmsRecordName = "EmailLine"
        Me.lkTeam.IsCompany = False
        Me.lkTeam.Location = New System.Drawing.Point(153, 283)
        Me.lkTeam.LookupAmc = "2"
        Me.lkTeam.LookupFileName = "PARAMETERS"
        Me.lkTeam.LookupItemName = "STAFF.TEAMS"
        Me.lkTeam.Name = "lkTeam"
        Me.lkTeam.Size = New System.Drawing.Size(286, 24)
        Me.lkTeam.Svmc = 0
        Me.lkTeam.TabIndex = 16
        Me.lkTeam.Value = Nothing
        Me.lkTeam.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 8
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(153, 326)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "EmailLine"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(66, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 17
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(461, 380)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 18
        Me.DmsButton1.Text = "Save"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(364, 380)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 19
        Me.DmsButton2.Text = "Delete"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'btnClipboard
        '
        Me.btnClipboard.DefaultButton = False
        Me.btnClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClipboard.Location = New System.Drawing.Point(231, 380)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(104, 23)
        Me.btnClipboard.TabIndex = 20
        Me.btnClipboard.Text = "Copy to Clipboard"
        Me.btnClipboard.UseVisualStyleBackColor = False
        '
        'frmUpdateIncomingMailLine
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 450)
        Me.Controls.Add(Me.btnClipboard)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.lkTeam)
        Me.Controls.Add(Me.lkSubSource)
        Me.Controls.Add(Me.lkSource)
        Me.Controls.Add(Me.lkType)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel8)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmUpdateIncomingMailLine.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmUpdateIncomingMailLine"
        Me.Text = "Update Incoming Mail"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.lkType, 0)
        Me.Controls.SetChildIndex(Me.lkSource, 0)
        Me.Controls.SetChildIndex(Me.lkSubSource, 0)
        Me.Controls.SetChildIndex(Me.lkTeam, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.btnClipboard, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents lkType As DorleVo.DmsLookup
    Friend WithEvents lkSource As DorleVo.DmsLookup
    Friend WithEvents lkSubSource As DorleVo.DmsLookup
    Friend WithEvents lkTeam As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents btnClipboard As DorleVo.DmsButton
End Class
