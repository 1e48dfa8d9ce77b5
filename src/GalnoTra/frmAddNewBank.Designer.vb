<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddNewBank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddNewBank))
        Me.lblBankName = New DorleVo.DmsLabel()
        Me.txtBankName = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsItemList1 = New DorleVo.DmsItemList()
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
        'lblBankName
        '
        Me.lblBankName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBankName.ImageAlign = Nothing
        Me.lblBankName.Location = New System.Drawing.Point(12, 7)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(53, 13)
        Me.lblBankName.TabIndex = 3
        Me.lblBankName.Text = "Bank Name"
        Me.lblBankName.TextAlign = Nothing
        '
        'txtBankName
        '
        Me.txtBankName.AIPrompt = ""
        Me.txtBankName.Amc = 2
        Me.txtBankName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBankName.DmsDataControl = Nothing
        Me.txtBankName.HintText = ""
        Me.txtBankName.IsModified = False
        Me.txtBankName.IsSage = False
        Me.txtBankName.Location = New System.Drawing.Point(12, 26)
        Me.txtBankName.MultiLine = False
        Me.txtBankName.MultiLineSeperator = "ü"
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Password = False
        Me.txtBankName.ReadOnly = False
        Me.txtBankName.RecordName = "NewBank"
        Me.txtBankName.SelectionStart = 0
        Me.txtBankName.Size = New System.Drawing.Size(310, 26)
        Me.txtBankName.Svmc = 0
        Me.txtBankName.TabIndex = 5
        Me.txtBankName.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtBankName.Vmc = 0
        Me.txtBankName.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(287, 119)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(4, 119)
        Me.btnDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete?"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(14, 58)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel1.TabIndex = 8
        Me.DmsLabel1.Text = "Nominal Code"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsItemList1
        '
        Me.DmsItemList1.Amc = 3
        Me.DmsItemList1.DisplayId = False
        Me.DmsItemList1.DmsDataControl = Nothing
        Me.DmsItemList1.DmsRecordName = "NewBank"
        Me.DmsItemList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsItemList1.Location = New System.Drawing.Point(12, 77)
        Me.DmsItemList1.LookupAmc = 1
        Me.DmsItemList1.LookupFileName = "NOMINAL.CODE"
        Me.DmsItemList1.Name = "DmsItemList1"
        Me.DmsItemList1.Prefix = Nothing
        Me.DmsItemList1.Selection = DorleVo.DmsItemList.SelectionList.None
        Me.DmsItemList1.Size = New System.Drawing.Size(310, 24)
        Me.DmsItemList1.Sorted = False
        Me.DmsItemList1.Svmc = 0
        Me.DmsItemList1.TabIndex = 9
        Me.DmsItemList1.Vmc = 0
        '
        'frmAddNewBank
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 154)
        Me.Controls.Add(Me.DmsItemList1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtBankName)
        Me.Controls.Add(Me.lblBankName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddNewBank.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAddNewBank.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAddNewBank"
        Me.Text = "Add New Bank [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblBankName, 0)
        Me.Controls.SetChildIndex(Me.txtBankName, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsItemList1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblBankName As DorleVo.DmsLabel
    Friend WithEvents txtBankName As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
End Class
