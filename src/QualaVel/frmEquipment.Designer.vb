<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEquipment))
        Me.ddlGroupName = New DorleVo.DmsLookup()
        Me.lblGroupName = New DorleVo.DmsLabel()
        Me.lblEquipmentName = New DorleVo.DmsLabel()
        Me.txtEquipmentName = New DorleVo.DmsTextBox()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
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
        'ddlGroupName
        '
        Me.ddlGroupName.AllowCreate = False
        Me.ddlGroupName.Amc = 1
        Me.ddlGroupName.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlGroupName.Appearance.Options.UseFont = True
        Me.ddlGroupName.DefaultValue = Nothing
        Me.ddlGroupName.Description = New String() {"Exterior Features", "Safety", "Interior Features", "Audio/ Communications", "Driver Convenience", "Miscellaneous", "Trim", "Security", "Towing", "Wheels", "Paint"}
        Me.ddlGroupName.DmsDataControl = Nothing
        Me.ddlGroupName.DmsRecordName = "etmp"
        Me.ddlGroupName.IsCompany = False
        Me.ddlGroupName.Location = New System.Drawing.Point(40, 43)
        Me.ddlGroupName.LookupAmc = "0"
        Me.ddlGroupName.LookupData = ""
        Me.ddlGroupName.LookupFileName = "PROFILE.TABLES"
        Me.ddlGroupName.LookupItemName = Nothing
        Me.ddlGroupName.Name = "ddlGroupName"
        Me.ddlGroupName.Size = New System.Drawing.Size(320, 24)
        Me.ddlGroupName.Svmc = 0
        Me.ddlGroupName.TabIndex = 2
        Me.ddlGroupName.Value = New String() {"Exterior Features", "Safety", "Interior Features", "Audio/ Communications", "Driver Convenience", "Miscellaneous", "Trim", "Security", "Towing", "Wheels", "Paint"}
        Me.ddlGroupName.Vmc = 0
        '
        'lblGroupName
        '
        Me.lblGroupName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGroupName.ImageAlign = Nothing
        Me.lblGroupName.Location = New System.Drawing.Point(25, 24)
        Me.lblGroupName.Name = "lblGroupName"
        Me.lblGroupName.Size = New System.Drawing.Size(59, 13)
        Me.lblGroupName.TabIndex = 3
        Me.lblGroupName.Text = "Group Name"
        Me.lblGroupName.TextAlign = Nothing
        '
        'lblEquipmentName
        '
        Me.lblEquipmentName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEquipmentName.ImageAlign = Nothing
        Me.lblEquipmentName.Location = New System.Drawing.Point(25, 86)
        Me.lblEquipmentName.Name = "lblEquipmentName"
        Me.lblEquipmentName.Size = New System.Drawing.Size(80, 13)
        Me.lblEquipmentName.TabIndex = 4
        Me.lblEquipmentName.Text = "Equipment Name"
        Me.lblEquipmentName.TextAlign = Nothing
        '
        'txtEquipmentName
        '
        Me.txtEquipmentName.AIPrompt = ""
        Me.txtEquipmentName.Amc = 2
        Me.txtEquipmentName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEquipmentName.DmsDataControl = Nothing
        Me.txtEquipmentName.IsModified = False
        Me.txtEquipmentName.IsSage = False
        Me.txtEquipmentName.Location = New System.Drawing.Point(40, 105)
        Me.txtEquipmentName.MultiLine = False
        Me.txtEquipmentName.MultiLineSeperator = "ü"
        Me.txtEquipmentName.Name = "txtEquipmentName"
        Me.txtEquipmentName.Password = False
        Me.txtEquipmentName.RecordName = "etmp"
        Me.txtEquipmentName.SelectionStart = CType(0, Object)
        Me.txtEquipmentName.Size = New System.Drawing.Size(320, 24)
        Me.txtEquipmentName.Svmc = 0
        Me.txtEquipmentName.TabIndex = 5
        Me.txtEquipmentName.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.txtEquipmentName.Vmc = 0
        Me.txtEquipmentName.WordWrap = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(40, 168)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(160, 168)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(280, 168)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 23)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmEquipment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 207)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtEquipmentName)
        Me.Controls.Add(Me.lblEquipmentName)
        Me.Controls.Add(Me.lblGroupName)
        Me.Controls.Add(Me.ddlGroupName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmEquipment.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEquipment"
        Me.Text = "Edit Equipment Item"
        Me.Controls.SetChildIndex(Me.ddlGroupName, 0)
        Me.Controls.SetChildIndex(Me.lblGroupName, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblEquipmentName, 0)
        Me.Controls.SetChildIndex(Me.txtEquipmentName, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ddlGroupName As DorleVo.DmsLookup
    Friend WithEvents lblGroupName As DorleVo.DmsLabel
    Friend WithEvents lblEquipmentName As DorleVo.DmsLabel
    Friend WithEvents txtEquipmentName As DorleVo.DmsTextBox
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
