<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangeCashBookDates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChangeCashBookDates))
        Me.lblOpeningDate = New DorleVo.DmsLabel()
        Me.lblClosingDate = New DorleVo.DmsLabel()
        Me.txtOpeningDate = New DorleVo.DmsTextBox()
        Me.txtClosingDate = New DorleVo.DmsTextBox()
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
        'lblOpeningDate
        '
        Me.lblOpeningDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOpeningDate.ImageAlign = Nothing
        Me.lblOpeningDate.Location = New System.Drawing.Point(37, 21)
        Me.lblOpeningDate.Name = "lblOpeningDate"
        Me.lblOpeningDate.Size = New System.Drawing.Size(66, 13)
        Me.lblOpeningDate.TabIndex = 2
        Me.lblOpeningDate.Text = "Opening Date"
        Me.lblOpeningDate.TextAlign = Nothing
        '
        'lblClosingDate
        '
        Me.lblClosingDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClosingDate.ImageAlign = Nothing
        Me.lblClosingDate.Location = New System.Drawing.Point(176, 21)
        Me.lblClosingDate.Name = "lblClosingDate"
        Me.lblClosingDate.Size = New System.Drawing.Size(60, 13)
        Me.lblClosingDate.TabIndex = 3
        Me.lblClosingDate.Text = "Closing Date"
        Me.lblClosingDate.TextAlign = Nothing
        '
        'txtOpeningDate
        '
        Me.txtOpeningDate.AIPrompt = ""
        Me.txtOpeningDate.Amc = 1
        Me.txtOpeningDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOpeningDate.DmsDataControl = Nothing
        Me.txtOpeningDate.HintText = ""
        Me.txtOpeningDate.IsModified = False
        Me.txtOpeningDate.IsSage = False
        Me.txtOpeningDate.Location = New System.Drawing.Point(37, 43)
        Me.txtOpeningDate.MultiLine = False
        Me.txtOpeningDate.MultiLineSeperator = "ü"
        Me.txtOpeningDate.Name = "txtOpeningDate"
        Me.txtOpeningDate.Password = False
        Me.txtOpeningDate.ReadOnly = False
        Me.txtOpeningDate.RecordName = "Dates"
        Me.txtOpeningDate.SelectionStart = 0
        Me.txtOpeningDate.Size = New System.Drawing.Size(104, 26)
        Me.txtOpeningDate.Svmc = 0
        Me.txtOpeningDate.TabIndex = 4
        Me.txtOpeningDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtOpeningDate.Vmc = 0
        Me.txtOpeningDate.WordWrap = False
        '
        'txtClosingDate
        '
        Me.txtClosingDate.AIPrompt = ""
        Me.txtClosingDate.Amc = 2
        Me.txtClosingDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtClosingDate.DmsDataControl = Nothing
        Me.txtClosingDate.HintText = ""
        Me.txtClosingDate.IsModified = False
        Me.txtClosingDate.IsSage = False
        Me.txtClosingDate.Location = New System.Drawing.Point(176, 43)
        Me.txtClosingDate.MultiLine = False
        Me.txtClosingDate.MultiLineSeperator = "ü"
        Me.txtClosingDate.Name = "txtClosingDate"
        Me.txtClosingDate.Password = False
        Me.txtClosingDate.ReadOnly = False
        Me.txtClosingDate.RecordName = "Dates"
        Me.txtClosingDate.SelectionStart = 0
        Me.txtClosingDate.Size = New System.Drawing.Size(104, 26)
        Me.txtClosingDate.Svmc = 0
        Me.txtClosingDate.TabIndex = 5
        Me.txtClosingDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtClosingDate.Vmc = 0
        Me.txtClosingDate.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(330, 43)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmChangeCashBookDates
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 130)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtClosingDate)
        Me.Controls.Add(Me.txtOpeningDate)
        Me.Controls.Add(Me.lblClosingDate)
        Me.Controls.Add(Me.lblOpeningDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmChangeCashBookDates.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmChangeCashBookDates.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmChangeCashBookDates"
        Me.Text = "Amend Dates [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblOpeningDate, 0)
        Me.Controls.SetChildIndex(Me.lblClosingDate, 0)
        Me.Controls.SetChildIndex(Me.txtOpeningDate, 0)
        Me.Controls.SetChildIndex(Me.txtClosingDate, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOpeningDate As DorleVo.DmsLabel
    Friend WithEvents lblClosingDate As DorleVo.DmsLabel
    Friend WithEvents txtOpeningDate As DorleVo.DmsTextBox
    Friend WithEvents txtClosingDate As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
