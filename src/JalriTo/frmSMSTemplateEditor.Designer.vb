<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSTemplateEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSTemplateEditor))
        Me.BtnOk = New DorleVo.DmsButton()
        Me.LblAvailableFields = New DorleVo.DmsLabel()
        Me.DmsFields = New DorleVo.DmsTable()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.template = New System.Windows.Forms.ComboBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.TbDescription = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 504)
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
        'BtnOk
        '
        Me.BtnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Appearance.Options.UseFont = True
        Me.BtnOk.DefaultButton = False
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOk.Location = New System.Drawing.Point(638, 491)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(75, 23)
        Me.BtnOk.TabIndex = 58
        Me.BtnOk.Text = "Save"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'LblAvailableFields
        '
        Me.LblAvailableFields.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAvailableFields.ImageAlign = Nothing
        Me.LblAvailableFields.Location = New System.Drawing.Point(527, 81)
        Me.LblAvailableFields.Name = "LblAvailableFields"
        Me.LblAvailableFields.Size = New System.Drawing.Size(73, 13)
        Me.LblAvailableFields.TabIndex = 57
        Me.LblAvailableFields.Text = "Available Fields"
        Me.LblAvailableFields.TextAlign = Nothing
        '
        'DmsFields
        '
        Me.DmsFields.AllowManualSort = False
        Me.DmsFields.AllowMultiSelect = False
        Me.DmsFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsFields.Appearance.Options.UseFont = True
        Me.DmsFields.Backcolor = System.Drawing.Color.Empty
        Me.DmsFields.Checked = False
        Me.DmsFields.Cols = 0
        Me.DmsFields.ColumnAutoSize = True
        Me.DmsFields.DmsDataControl = Nothing
        Me.DmsFields.Location = New System.Drawing.Point(530, 109)
        Me.DmsFields.Name = "DmsFields"
        Me.DmsFields.NoRefresh = False
        Me.DmsFields.Size = New System.Drawing.Size(183, 359)
        Me.DmsFields.TabIndex = 56
        Me.DmsFields.TableStyle = DorleVo.DmsTable.Style.SingleColumn
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(436, 491)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 55
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(9, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Message"
        Me.Label1.TextAlign = Nothing
        '
        'template
        '
        Me.template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.template.FormattingEnabled = True
        Me.template.Location = New System.Drawing.Point(100, 24)
        Me.template.Name = "template"
        Me.template.Size = New System.Drawing.Size(192, 21)
        Me.template.TabIndex = 68
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(6, 29)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 67
        Me.DmsLabel1.Text = "Type of Template"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'TbDescription
        '
        Me.TbDescription.AcceptsReturn = True
        Me.TbDescription.AcceptsTab = True
        Me.TbDescription.Location = New System.Drawing.Point(6, 109)
        Me.TbDescription.Multiline = True
        Me.TbDescription.Name = "TbDescription"
        Me.TbDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TbDescription.Size = New System.Drawing.Size(494, 359)
        Me.TbDescription.TabIndex = 69
        '
        'frmSMSTemplateEditor
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 526)
        Me.Controls.Add(Me.TbDescription)
        Me.Controls.Add(Me.template)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.LblAvailableFields)
        Me.Controls.Add(Me.DmsFields)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmSMSTemplateEditor"
        Me.Text = "frmSMSTemplateEditor"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.DmsFields, 0)
        Me.Controls.SetChildIndex(Me.LblAvailableFields, 0)
        Me.Controls.SetChildIndex(Me.BtnOk, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.template, 0)
        Me.Controls.SetChildIndex(Me.TbDescription, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnOk As DorleVo.DmsButton
    Friend WithEvents LblAvailableFields As DorleVo.DmsLabel
    Friend WithEvents DmsFields As DorleVo.DmsTable
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents template As ComboBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents TbDescription As TextBox
End Class
