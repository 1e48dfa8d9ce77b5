<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddVAP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddVAP))
        Me.luVAPTypes = New DorleVo.DmsLookup()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.SuspendLayout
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
        'luVAPTypes
        '
        Me.luVAPTypes.AllowCreate = true
        Me.luVAPTypes.Amc = 1
        Me.luVAPTypes.Appearance.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.luVAPTypes.Appearance.Options.UseFont = true
        Me.luVAPTypes.DefaultValue = Nothing
        Me.luVAPTypes.Description = Nothing
        Me.luVAPTypes.DmsDataControl = Nothing
        Me.luVAPTypes.DmsRecordName = "VAP"
        Me.luVAPTypes.IsCompany = false
        Me.luVAPTypes.Location = New System.Drawing.Point(60, 55)
        Me.luVAPTypes.LookupAmc = "1"
        Me.luVAPTypes.LookupData = ""
        Me.luVAPTypes.LookupFileName = "PARAMETERS"
        Me.luVAPTypes.LookupItemName = "VALUE.ADDED.PRODUCTS.TYPES"
        Me.luVAPTypes.Name = "luVAPTypes"
        Me.luVAPTypes.Size = New System.Drawing.Size(273, 24)
        Me.luVAPTypes.Svmc = 0
        Me.luVAPTypes.TabIndex = 3
        Me.luVAPTypes.Value = Nothing
        Me.luVAPTypes.Vmc = 0
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnAdd.DefaultButton = false
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(300, 106)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = false
        '
        'frmAddVAP
        '
        Me.Appearance.Options.UseFont = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 141)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.luVAPTypes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddVAP.IconOptions.Icon"),System.Drawing.Icon)
        Me.Name = "frmAddVAP"
        Me.Text = "Choose VAP"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.luVAPTypes, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents luVAPTypes As DorleVo.DmsLookup
    Friend WithEvents btnAdd As DorleVo.DmsButton
End Class
