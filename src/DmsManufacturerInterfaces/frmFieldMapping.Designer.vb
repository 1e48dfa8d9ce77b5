<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFieldMapping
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFieldMapping))
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.Force24Key = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.ddlNavigatorNames = New DorleVo.DmsLookup()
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
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 24)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(102, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Navigator Field Name"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(237, 43)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(7, 23)
        Me.DmsLabel2.TabIndex = 4
        Me.DmsLabel2.Text = ":"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(250, 24)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(94, 13)
        Me.DmsLabel3.TabIndex = 5
        Me.DmsLabel3.Text = "Force24 Field Name"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'Force24Key
        '
        Me.Force24Key.AIPrompt = ""
        Me.Force24Key.Amc = 2
        Me.Force24Key.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Force24Key.DmsDataControl = Nothing
        Me.Force24Key.IsModified = False
        Me.Force24Key.IsSage = False
        Me.Force24Key.Location = New System.Drawing.Point(250, 43)
        Me.Force24Key.MultiLine = False
        Me.Force24Key.MultiLineSeperator = "ü"
        Me.Force24Key.Name = "Force24Key"
        Me.Force24Key.Password = False
        Me.Force24Key.RecordName = "tmp"
        Me.Force24Key.SelectionStart = CType(0, Object)
        Me.Force24Key.Size = New System.Drawing.Size(208, 26)
        Me.Force24Key.Svmc = 0
        Me.Force24Key.TabIndex = 6
        Me.Force24Key.Type = DorleVo.DmsTextBox.DataType.Text
        Me.Force24Key.Vmc = 0
        Me.Force24Key.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(485, 46)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'ddlNavigatorNames
        '
        Me.ddlNavigatorNames.AllowCreate = False
        Me.ddlNavigatorNames.Amc = 1
        Me.ddlNavigatorNames.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlNavigatorNames.Appearance.Options.UseFont = True
        Me.ddlNavigatorNames.DefaultValue = 0
        Me.ddlNavigatorNames.Description = Nothing
        Me.ddlNavigatorNames.DmsDataControl = Nothing
        Me.ddlNavigatorNames.DmsRecordName = "tmp"
        Me.ddlNavigatorNames.IsCompany = False
        Me.ddlNavigatorNames.Location = New System.Drawing.Point(23, 43)
        Me.ddlNavigatorNames.LookupAmc = "0"
        Me.ddlNavigatorNames.LookupData = ""
        Me.ddlNavigatorNames.LookupFileName = "PROFILE.TABLES"
        Me.ddlNavigatorNames.LookupItemName = Nothing
        Me.ddlNavigatorNames.Name = "ddlNavigatorNames"
        Me.ddlNavigatorNames.Size = New System.Drawing.Size(208, 26)
        Me.ddlNavigatorNames.Svmc = 0
        Me.ddlNavigatorNames.TabIndex = 8
        Me.ddlNavigatorNames.Value = Nothing
        Me.ddlNavigatorNames.Vmc = 0
        '
        'frmFieldMapping
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 107)
        Me.Controls.Add(Me.ddlNavigatorNames)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Force24Key)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmFieldMapping.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmFieldMapping"
        Me.Text = "Field Mapping"
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.Force24Key, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.ddlNavigatorNames, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents Force24Key As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents ddlNavigatorNames As DorleVo.DmsLookup
End Class
