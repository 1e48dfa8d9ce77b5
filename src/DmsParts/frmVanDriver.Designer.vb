<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVanDriver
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVanDriver))
        Me.txtDriver = New DorleVo.DmsTextBox()
        Me.txtVanID = New DorleVo.DmsTextBox()
        Me.lblDriver = New DorleVo.DmsLabel()
        Me.lblVanId = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnDeleteDriver = New DorleVo.DmsButton()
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
        'txtDriver
        '
        Me.txtDriver.AIPrompt = ""
        Me.txtDriver.Amc = 1
        Me.txtDriver.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDriver.DmsDataControl = Nothing
        Me.txtDriver.IsModified = False
        Me.txtDriver.IsSage = False
        Me.txtDriver.Location = New System.Drawing.Point(43, 59)
        Me.txtDriver.MultiLine = False
        Me.txtDriver.MultiLineSeperator = "ü"
        Me.txtDriver.Name = "txtDriver"
        Me.txtDriver.Password = False
        Me.txtDriver.RecordName = "Vans"
        Me.txtDriver.SelectionStart = 0
        Me.txtDriver.Size = New System.Drawing.Size(310, 26)
        Me.txtDriver.Svmc = 0
        Me.txtDriver.TabIndex = 2
        Me.txtDriver.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDriver.Vmc = 0
        Me.txtDriver.WordWrap = False
        '
        'txtVanID
        '
        Me.txtVanID.AIPrompt = ""
        Me.txtVanID.Amc = 2
        Me.txtVanID.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVanID.DmsDataControl = Nothing
        Me.txtVanID.IsModified = False
        Me.txtVanID.IsSage = False
        Me.txtVanID.Location = New System.Drawing.Point(43, 144)
        Me.txtVanID.MultiLine = False
        Me.txtVanID.MultiLineSeperator = "ü"
        Me.txtVanID.Name = "txtVanID"
        Me.txtVanID.Password = False
        Me.txtVanID.RecordName = "Vans"
        Me.txtVanID.SelectionStart = 0
        Me.txtVanID.Size = New System.Drawing.Size(310, 26)
        Me.txtVanID.Svmc = 0
        Me.txtVanID.TabIndex = 3
        Me.txtVanID.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtVanID.Vmc = 0
        Me.txtVanID.WordWrap = False
        '
        'lblDriver
        '
        Me.lblDriver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDriver.ImageAlign = Nothing
        Me.lblDriver.Location = New System.Drawing.Point(43, 39)
        Me.lblDriver.Name = "lblDriver"
        Me.lblDriver.Size = New System.Drawing.Size(59, 13)
        Me.lblDriver.TabIndex = 4
        Me.lblDriver.Text = "Driver Name"
        Me.lblDriver.TextAlign = Nothing
        '
        'lblVanId
        '
        Me.lblVanId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVanId.ImageAlign = Nothing
        Me.lblVanId.Location = New System.Drawing.Point(43, 124)
        Me.lblVanId.Name = "lblVanId"
        Me.lblVanId.Size = New System.Drawing.Size(32, 13)
        Me.lblVanId.TabIndex = 5
        Me.lblVanId.Text = "Van ID"
        Me.lblVanId.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(322, 195)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnDeleteDriver
        '
        Me.btnDeleteDriver.DefaultButton = False
        Me.btnDeleteDriver.DmsDataControl = Nothing
        Me.btnDeleteDriver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteDriver.Location = New System.Drawing.Point(43, 195)
        Me.btnDeleteDriver.Name = "btnDeleteDriver"
        Me.btnDeleteDriver.Size = New System.Drawing.Size(86, 23)
        Me.btnDeleteDriver.TabIndex = 7
        Me.btnDeleteDriver.Text = "Delete Driver?"
        Me.btnDeleteDriver.UseVisualStyleBackColor = False
        '
        'frmVanDriver
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 230)
        Me.Controls.Add(Me.btnDeleteDriver)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblVanId)
        Me.Controls.Add(Me.lblDriver)
        Me.Controls.Add(Me.txtVanID)
        Me.Controls.Add(Me.txtDriver)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmVanDriver.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmVanDriver"
        Me.Text = "frmVanDriver"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.txtDriver, 0)
        Me.Controls.SetChildIndex(Me.txtVanID, 0)
        Me.Controls.SetChildIndex(Me.lblDriver, 0)
        Me.Controls.SetChildIndex(Me.lblVanId, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteDriver, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDriver As DorleVo.DmsTextBox
    Friend WithEvents txtVanID As DorleVo.DmsTextBox
    Friend WithEvents lblDriver As DorleVo.DmsLabel
    Friend WithEvents lblVanId As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnDeleteDriver As DorleVo.DmsButton
End Class
