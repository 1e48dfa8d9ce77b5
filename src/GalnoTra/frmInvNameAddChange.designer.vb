<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvNameAddChange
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvNameAddChange))
        Me.dmsBtnCancel = New DorleVo.DmsButton()
        Me.dmsBtnOK = New DorleVo.DmsButton()
        Me.dmsAdd = New DorleVo.DmsAddress()
        Me.dmsTxtForename = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 228)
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
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnCancel.DefaultButton = False
        Me.dmsBtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancel.Location = New System.Drawing.Point(230, 204)
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnCancel.TabIndex = 6
        Me.dmsBtnCancel.Text = "Cancel"
        Me.dmsBtnCancel.UseVisualStyleBackColor = False
        '
        'dmsBtnOK
        '
        Me.dmsBtnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnOK.DefaultButton = False
        Me.dmsBtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnOK.Location = New System.Drawing.Point(150, 204)
        Me.dmsBtnOK.Name = "dmsBtnOK"
        Me.dmsBtnOK.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnOK.TabIndex = 5
        Me.dmsBtnOK.Text = "OK"
        Me.dmsBtnOK.UseVisualStyleBackColor = False
        '
        'dmsAdd
        '
        Me.dmsAdd.Amc = 2
        Me.dmsAdd.DmsDataControl = Nothing
        Me.dmsAdd.DmsRecordName = "altdets"
        Me.dmsAdd.HouseNo = Nothing
        Me.dmsAdd.Location = New System.Drawing.Point(12, 42)
        Me.dmsAdd.Name = "dmsAdd"
        Me.dmsAdd.NonUK = False
        Me.dmsAdd.PostCode = Nothing
        Me.dmsAdd.SimplyPostCodeMessage = ""
        Me.dmsAdd.Size = New System.Drawing.Size(312, 144)
        Me.dmsAdd.TabIndex = 2
        '
        'dmsTxtForename
        '
        Me.dmsTxtForename.Amc = 1
        Me.dmsTxtForename.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtForename.Appearance.Options.UseFont = True
        Me.dmsTxtForename.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtForename.DmsDataControl = Nothing
        Me.dmsTxtForename.IsModified = False
        Me.dmsTxtForename.IsSage = False
        Me.dmsTxtForename.Location = New System.Drawing.Point(123, 12)
        Me.dmsTxtForename.MultiLine = False
        Me.dmsTxtForename.MultiLineSeperator = "ü"
        Me.dmsTxtForename.Name = "dmsTxtForename"
        Me.dmsTxtForename.Password = False
        Me.dmsTxtForename.RecordName = "altdets"
        Me.dmsTxtForename.SelectionStart = 0
        Me.dmsTxtForename.Size = New System.Drawing.Size(201, 24)
        Me.dmsTxtForename.Svmc = 0
        Me.dmsTxtForename.TabIndex = 1
        Me.dmsTxtForename.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtForename.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(18, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'frmInvNameAddChange
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(337, 252)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dmsTxtForename)
        Me.Controls.Add(Me.dmsAdd)
        Me.Controls.Add(Me.dmsBtnCancel)
        Me.Controls.Add(Me.dmsBtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInvNameAddChange"
        Me.Text = "Sales Invoice Name/Address Override"
        Me.Controls.SetChildIndex(Me.dmsBtnOK, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCancel, 0)
        Me.Controls.SetChildIndex(Me.dmsAdd, 0)
        Me.Controls.SetChildIndex(Me.dmsTxtForename, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton
    Friend WithEvents dmsBtnOK As DorleVo.DmsButton
    Friend WithEvents dmsTxtForename As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsAdd As DorleVo.DmsAddress
End Class
