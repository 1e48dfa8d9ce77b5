<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEstimateRequest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEstimateRequest))
        Me.tbDescription = New DorleVo.DmsTextBox()
        Me.lblDescription = New DorleVo.DmsLabel()
        Me.tbStrip = New DorleVo.DmsTextBox()
        Me.lblStrip = New DorleVo.DmsLabel()
        Me.lblPanel = New DorleVo.DmsLabel()
        Me.tbPanel = New DorleVo.DmsTextBox()
        Me.lblPaint = New DorleVo.DmsLabel()
        Me.tbPaint = New DorleVo.DmsTextBox()
        Me.lblRefit = New DorleVo.DmsLabel()
        Me.tbRefit = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar1.Location = New System.Drawing.Point(0, 255)
        Me.StatusBar1.Size = New System.Drawing.Size(775, 24)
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
        'tbDescription
        '
        Me.tbDescription.Amc = 1
        Me.tbDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescription.IsSage = False
        Me.tbDescription.Location = New System.Drawing.Point(3, 24)
        Me.tbDescription.MultiLine = True
        Me.tbDescription.MultiLineSeperator = "ü"
        Me.tbDescription.Name = "tbDescription"
        Me.tbDescription.Password = False
        Me.tbDescription.RecordName = "Requests"
        Me.tbDescription.SelectionStart = 0
        Me.tbDescription.Size = New System.Drawing.Size(765, 149)
        Me.tbDescription.Svmc = 0
        Me.tbDescription.TabIndex = 1
        Me.tbDescription.Type = DorleVo.DmsTextBox.DataType.dtNone
        Me.tbDescription.Vmc = 0
        '
        'lblDescription
        '
        Me.lblDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDescription.ImageAlign = Nothing
        Me.lblDescription.Location = New System.Drawing.Point(1, 8)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextAlign = Nothing
        '
        'tbStrip
        '
        Me.tbStrip.Amc = 2
        Me.tbStrip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbStrip.IsSage = False
        Me.tbStrip.Location = New System.Drawing.Point(68, 179)
        Me.tbStrip.MultiLine = False
        Me.tbStrip.MultiLineSeperator = "ü"
        Me.tbStrip.Name = "tbStrip"
        Me.tbStrip.Password = False
        Me.tbStrip.RecordName = "Requests"
        Me.tbStrip.SelectionStart = 0
        Me.tbStrip.Size = New System.Drawing.Size(85, 37)
        Me.tbStrip.Svmc = 0
        Me.tbStrip.TabIndex = 3
        Me.tbStrip.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbStrip.Vmc = 1
        '
        'lblStrip
        '
        Me.lblStrip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStrip.ImageAlign = Nothing
        Me.lblStrip.Location = New System.Drawing.Point(24, 182)
        Me.lblStrip.Name = "lblStrip"
        Me.lblStrip.Size = New System.Drawing.Size(22, 13)
        Me.lblStrip.TabIndex = 4
        Me.lblStrip.Text = "Strip"
        Me.lblStrip.TextAlign = "MiddleLeft"
        '
        'lblPanel
        '
        Me.lblPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPanel.ImageAlign = Nothing
        Me.lblPanel.Location = New System.Drawing.Point(195, 182)
        Me.lblPanel.Name = "lblPanel"
        Me.lblPanel.Size = New System.Drawing.Size(26, 13)
        Me.lblPanel.TabIndex = 6
        Me.lblPanel.Text = "Panel"
        Me.lblPanel.TextAlign = "MiddleLeft"
        '
        'tbPanel
        '
        Me.tbPanel.Amc = 2
        Me.tbPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPanel.IsSage = False
        Me.tbPanel.Location = New System.Drawing.Point(239, 179)
        Me.tbPanel.MultiLine = False
        Me.tbPanel.MultiLineSeperator = "ü"
        Me.tbPanel.Name = "tbPanel"
        Me.tbPanel.Password = False
        Me.tbPanel.RecordName = "Requests"
        Me.tbPanel.SelectionStart = 0
        Me.tbPanel.Size = New System.Drawing.Size(85, 37)
        Me.tbPanel.Svmc = 0
        Me.tbPanel.TabIndex = 5
        Me.tbPanel.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbPanel.Vmc = 2
        '
        'lblPaint
        '
        Me.lblPaint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPaint.ImageAlign = Nothing
        Me.lblPaint.Location = New System.Drawing.Point(363, 182)
        Me.lblPaint.Name = "lblPaint"
        Me.lblPaint.Size = New System.Drawing.Size(24, 13)
        Me.lblPaint.TabIndex = 8
        Me.lblPaint.Text = "Paint"
        Me.lblPaint.TextAlign = "MiddleLeft"
        '
        'tbPaint
        '
        Me.tbPaint.Amc = 2
        Me.tbPaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPaint.IsSage = False
        Me.tbPaint.Location = New System.Drawing.Point(407, 179)
        Me.tbPaint.MultiLine = False
        Me.tbPaint.MultiLineSeperator = "ü"
        Me.tbPaint.Name = "tbPaint"
        Me.tbPaint.Password = False
        Me.tbPaint.RecordName = "Requests"
        Me.tbPaint.SelectionStart = 0
        Me.tbPaint.Size = New System.Drawing.Size(85, 37)
        Me.tbPaint.Svmc = 0
        Me.tbPaint.TabIndex = 7
        Me.tbPaint.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbPaint.Vmc = 3
        '
        'lblRefit
        '
        Me.lblRefit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRefit.ImageAlign = Nothing
        Me.lblRefit.Location = New System.Drawing.Point(525, 182)
        Me.lblRefit.Name = "lblRefit"
        Me.lblRefit.Size = New System.Drawing.Size(23, 13)
        Me.lblRefit.TabIndex = 10
        Me.lblRefit.Text = "Refit"
        Me.lblRefit.TextAlign = "MiddleLeft"
        '
        'tbRefit
        '
        Me.tbRefit.Amc = 2
        Me.tbRefit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRefit.IsSage = False
        Me.tbRefit.Location = New System.Drawing.Point(569, 179)
        Me.tbRefit.MultiLine = False
        Me.tbRefit.MultiLineSeperator = "ü"
        Me.tbRefit.Name = "tbRefit"
        Me.tbRefit.Password = False
        Me.tbRefit.RecordName = "Requests"
        Me.tbRefit.SelectionStart = 0
        Me.tbRefit.Size = New System.Drawing.Size(85, 37)
        Me.tbRefit.Svmc = 0
        Me.tbRefit.TabIndex = 9
        Me.tbRefit.Type = DorleVo.DmsTextBox.DataType.dtNumeric
        Me.tbRefit.Vmc = 4
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(612, 222)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(693, 222)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmAddEstimateRequest
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 279)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblRefit)
        Me.Controls.Add(Me.tbRefit)
        Me.Controls.Add(Me.lblPaint)
        Me.Controls.Add(Me.tbPaint)
        Me.Controls.Add(Me.lblPanel)
        Me.Controls.Add(Me.tbPanel)
        Me.Controls.Add(Me.lblStrip)
        Me.Controls.Add(Me.tbStrip)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.tbDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAddEstimateRequest"
        Me.Text = "Estimates"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.tbDescription, 0)
        Me.Controls.SetChildIndex(Me.lblDescription, 0)
        Me.Controls.SetChildIndex(Me.tbStrip, 0)
        Me.Controls.SetChildIndex(Me.lblStrip, 0)
        Me.Controls.SetChildIndex(Me.tbPanel, 0)
        Me.Controls.SetChildIndex(Me.lblPanel, 0)
        Me.Controls.SetChildIndex(Me.tbPaint, 0)
        Me.Controls.SetChildIndex(Me.lblPaint, 0)
        Me.Controls.SetChildIndex(Me.tbRefit, 0)
        Me.Controls.SetChildIndex(Me.lblRefit, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tbDescription As DorleVo.DmsTextBox
    Friend WithEvents lblDescription As DorleVo.DmsLabel
    Friend WithEvents tbStrip As DorleVo.DmsTextBox
    Friend WithEvents lblStrip As DorleVo.DmsLabel
    Friend WithEvents lblPanel As DorleVo.DmsLabel
    Friend WithEvents tbPanel As DorleVo.DmsTextBox
    Friend WithEvents lblPaint As DorleVo.DmsLabel
    Friend WithEvents tbPaint As DorleVo.DmsTextBox
    Friend WithEvents lblRefit As DorleVo.DmsLabel
    Friend WithEvents tbRefit As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
