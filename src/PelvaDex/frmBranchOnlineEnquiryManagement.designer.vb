<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBranchOnlineEnquiryManagement
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBranchOnlineEnquiryManagement))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lukTo = New DorleVo.DmsLookup()
        Me.lukFrom = New DorleVo.DmsLookup()
        Me.lukType = New DorleVo.DmsLookup()
        Me.lukESource = New DorleVo.DmsLookup()
        Me.lukESubSource = New DorleVo.DmsLookup()
        Me.lukTeam = New DorleVo.DmsLookup()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.lblTeamName = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 233)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"),System.Windows.Forms.ImageListStreamer)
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Email To"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 52)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Email From"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 86)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Enquiry Type"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 120)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Enquiry Source"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 153)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Enquiry Sub Source"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 186)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Team "
        '
        'lukTo
        '
        Me.lukTo.AllowCreate = false
        Me.lukTo.Amc = 1
        Me.lukTo.DefaultValue = Nothing
        Me.lukTo.Description = Nothing
        Me.lukTo.DmsRecordName = "manage"
        Me.lukTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukTo.IsCompany = false
        Me.lukTo.Location = New System.Drawing.Point(120, 14)
        Me.lukTo.LookupAmc = "2"
        Me.lukTo.LookupFileName = "PARAMETERS"
        Me.lukTo.LookupItemName = "SALES.EMAIL.ACCOUNTS"
        Me.lukTo.Name = "lukTo"
        Me.lukTo.Size = New System.Drawing.Size(157, 24)
        Me.lukTo.Svmc = 0
        Me.lukTo.TabIndex = 8
        Me.lukTo.Value = Nothing
        Me.lukTo.Vmc = 0
        '
        'lukFrom
        '
        Me.lukFrom.AllowCreate = false
        Me.lukFrom.Amc = 2
        Me.lukFrom.DefaultValue = Nothing
        Me.lukFrom.Description = Nothing
        Me.lukFrom.DmsRecordName = "manage"
        Me.lukFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukFrom.IsCompany = false
        Me.lukFrom.Location = New System.Drawing.Point(120, 48)
        Me.lukFrom.LookupAmc = "1"
        Me.lukFrom.LookupFileName = "DMS.TEXT"
        Me.lukFrom.LookupItemName = "SALES.EMAIL.COLLECTOR.WEBSITES"
        Me.lukFrom.Name = "lukFrom"
        Me.lukFrom.Size = New System.Drawing.Size(157, 24)
        Me.lukFrom.Svmc = 0
        Me.lukFrom.TabIndex = 9
        Me.lukFrom.Value = Nothing
        Me.lukFrom.Vmc = 0
        '
        'lukType
        '
        Me.lukType.AllowCreate = false
        Me.lukType.Amc = 3
        Me.lukType.DefaultValue = Nothing
        Me.lukType.Description = Nothing
        Me.lukType.DmsRecordName = "manage"
        Me.lukType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukType.IsCompany = false
        Me.lukType.Location = New System.Drawing.Point(120, 81)
        Me.lukType.LookupAmc = "1"
        Me.lukType.LookupFileName = "PROFILE.TABLES"
        Me.lukType.LookupItemName = "ENQUIRY.TYPES"
        Me.lukType.Name = "lukType"
        Me.lukType.Size = New System.Drawing.Size(157, 24)
        Me.lukType.Svmc = 0
        Me.lukType.TabIndex = 10
        Me.lukType.Value = Nothing
        Me.lukType.Vmc = 0
        '
        'lukESource
        '
        Me.lukESource.AllowCreate = false
        Me.lukESource.Amc = 4
        Me.lukESource.DefaultValue = Nothing
        Me.lukESource.Description = Nothing
        Me.lukESource.DmsRecordName = "manage"
        Me.lukESource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukESource.IsCompany = false
        Me.lukESource.Location = New System.Drawing.Point(120, 115)
        Me.lukESource.LookupAmc = "1"
        Me.lukESource.LookupFileName = "PROFILE.TABLES"
        Me.lukESource.LookupItemName = "ENQUIRY.SOURCE"
        Me.lukESource.Name = "lukESource"
        Me.lukESource.Size = New System.Drawing.Size(157, 24)
        Me.lukESource.Svmc = 0
        Me.lukESource.TabIndex = 11
        Me.lukESource.Value = Nothing
        Me.lukESource.Vmc = 0
        '
        'lukESubSource
        '
        Me.lukESubSource.AllowCreate = true
        Me.lukESubSource.Amc = 5
        Me.lukESubSource.DefaultValue = Nothing
        Me.lukESubSource.Description = Nothing
        Me.lukESubSource.DmsRecordName = "manage"
        Me.lukESubSource.Enabled = false
        Me.lukESubSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukESubSource.IsCompany = false
        Me.lukESubSource.Location = New System.Drawing.Point(120, 148)
        Me.lukESubSource.LookupAmc = "1"
        Me.lukESubSource.LookupFileName = "PROFILE.TABLES"
        Me.lukESubSource.LookupItemName = Nothing
        Me.lukESubSource.Name = "lukESubSource"
        Me.lukESubSource.Size = New System.Drawing.Size(157, 24)
        Me.lukESubSource.Svmc = 0
        Me.lukESubSource.TabIndex = 12
        Me.lukESubSource.Value = Nothing
        Me.lukESubSource.Vmc = 0
        '
        'lukTeam
        '
        Me.lukTeam.AllowCreate = false
        Me.lukTeam.Amc = 6
        Me.lukTeam.DefaultValue = Nothing
        Me.lukTeam.Description = Nothing
        Me.lukTeam.DmsRecordName = "manage"
        Me.lukTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lukTeam.IsCompany = false
        Me.lukTeam.Location = New System.Drawing.Point(120, 181)
        Me.lukTeam.LookupAmc = "1"
        Me.lukTeam.LookupFileName = "PARAMETERS"
        Me.lukTeam.LookupItemName = "STAFF.TEAMS"
        Me.lukTeam.Name = "lukTeam"
        Me.lukTeam.Size = New System.Drawing.Size(45, 24)
        Me.lukTeam.Svmc = 0
        Me.lukTeam.TabIndex = 13
        Me.lukTeam.Value = Nothing
        Me.lukTeam.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnSave.Appearance.Options.UseFont = true
        Me.btnSave.DefaultButton = false
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(162, 220)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(98, 23)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = false
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnCancel.Appearance.Options.UseFont = true
        Me.btnCancel.DefaultButton = false
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(42, 220)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = false
        '
        'lblTeamName
        '
        Me.lblTeamName.Location = New System.Drawing.Point(176, 187)
        Me.lblTeamName.Name = "lblTeamName"
        Me.lblTeamName.Size = New System.Drawing.Size(64, 13)
        Me.lblTeamName.TabIndex = 16
        Me.lblTeamName.Text = "(Team Name)"
        '
        'frmBranchOnlineEnquiryManagement
        '
        Me.Appearance.Options.UseFont = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 255)
        Me.Controls.Add(Me.lblTeamName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lukTeam)
        Me.Controls.Add(Me.lukESubSource)
        Me.Controls.Add(Me.lukESource)
        Me.Controls.Add(Me.lukType)
        Me.Controls.Add(Me.lukFrom)
        Me.Controls.Add(Me.lukTo)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmBranchOnlineEnquiryManagement"
        Me.Text = "Online Enquiry Management"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.LabelControl4, 0)
        Me.Controls.SetChildIndex(Me.LabelControl5, 0)
        Me.Controls.SetChildIndex(Me.LabelControl6, 0)
        Me.Controls.SetChildIndex(Me.lukTo, 0)
        Me.Controls.SetChildIndex(Me.lukFrom, 0)
        Me.Controls.SetChildIndex(Me.lukType, 0)
        Me.Controls.SetChildIndex(Me.lukESource, 0)
        Me.Controls.SetChildIndex(Me.lukESubSource, 0)
        Me.Controls.SetChildIndex(Me.lukTeam, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblTeamName, 0)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lukTo As DorleVo.DmsLookup
    Friend WithEvents lukFrom As DorleVo.DmsLookup
    Friend WithEvents lukType As DorleVo.DmsLookup
    Friend WithEvents lukESource As DorleVo.DmsLookup
    Friend WithEvents lukESubSource As DorleVo.DmsLookup
    Friend WithEvents lukTeam As DorleVo.DmsLookup
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents lblTeamName As DevExpress.XtraEditors.LabelControl
End Class
