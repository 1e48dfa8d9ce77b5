<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBuildVehicleForCap
    Inherits TalvoTia.frmDmsBase

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBuildVehicleForCap))
        Me.LueDerivatives = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueModel = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueManufacturer = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueVehicleType = New DevExpress.XtraEditors.LookUpEdit()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCapId = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCapCode = New DevExpress.XtraEditors.TextEdit()
        Me.ChkCurrentOnly = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.LueDerivatives.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCapId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCapCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LueDerivatives
        '
        Me.LueDerivatives.Enabled = False
        Me.LueDerivatives.Location = New System.Drawing.Point(133, 101)
        Me.LueDerivatives.Name = "LueDerivatives"
        Me.LueDerivatives.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDerivatives.Properties.NullText = ""
        Me.LueDerivatives.Size = New System.Drawing.Size(339, 20)
        Me.LueDerivatives.TabIndex = 6
        '
        'LueModel
        '
        Me.LueModel.Enabled = False
        Me.LueModel.Location = New System.Drawing.Point(133, 75)
        Me.LueModel.Name = "LueModel"
        Me.LueModel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueModel.Properties.NullText = ""
        Me.LueModel.Size = New System.Drawing.Size(339, 20)
        Me.LueModel.TabIndex = 5
        '
        'LueManufacturer
        '
        Me.LueManufacturer.Enabled = False
        Me.LueManufacturer.Location = New System.Drawing.Point(133, 49)
        Me.LueManufacturer.Name = "LueManufacturer"
        Me.LueManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueManufacturer.Properties.NullText = ""
        Me.LueManufacturer.Size = New System.Drawing.Size(339, 20)
        Me.LueManufacturer.TabIndex = 4
        '
        'LueVehicleType
        '
        Me.LueVehicleType.Location = New System.Drawing.Point(133, 24)
        Me.LueVehicleType.Name = "LueVehicleType"
        Me.LueVehicleType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueVehicleType.Properties.NullText = ""
        Me.LueVehicleType.Size = New System.Drawing.Size(339, 20)
        Me.LueVehicleType.TabIndex = 2
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(178, 224)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(112, 22)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "Cancel"
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(324, 224)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(112, 22)
        Me.BtnClose.TabIndex = 7
        Me.BtnClose.Text = "Close"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(26, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Type"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(26, 52)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Manufacturer"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(26, 79)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Model"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(26, 106)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 16
        Me.LabelControl4.Text = "Derivatives"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(26, 156)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "CAP Id"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(26, 182)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl6.TabIndex = 18
        Me.LabelControl6.Text = "CAP Code"
        '
        'TxtCapId
        '
        Me.TxtCapId.Location = New System.Drawing.Point(133, 149)
        Me.TxtCapId.Name = "TxtCapId"
        Me.TxtCapId.Properties.ReadOnly = True
        Me.TxtCapId.Size = New System.Drawing.Size(259, 20)
        Me.TxtCapId.TabIndex = 19
        '
        'TxtCapCode
        '
        Me.TxtCapCode.Location = New System.Drawing.Point(133, 179)
        Me.TxtCapCode.Name = "TxtCapCode"
        Me.TxtCapCode.Properties.ReadOnly = True
        Me.TxtCapCode.Size = New System.Drawing.Size(258, 20)
        Me.TxtCapCode.TabIndex = 20
        '
        'ChkCurrentOnly
        '
        Me.ChkCurrentOnly.Location = New System.Drawing.Point(513, 24)
        Me.ChkCurrentOnly.Name = "ChkCurrentOnly"
        Me.ChkCurrentOnly.Properties.Caption = "Current Only"
        Me.ChkCurrentOnly.Size = New System.Drawing.Size(86, 20)
        Me.ChkCurrentOnly.TabIndex = 21
        '
        'FrmBuildVehicleForCap
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 271)
        Me.Controls.Add(Me.ChkCurrentOnly)
        Me.Controls.Add(Me.TxtCapCode)
        Me.Controls.Add(Me.TxtCapId)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.LueManufacturer)
        Me.Controls.Add(Me.LueModel)
        Me.Controls.Add(Me.LueDerivatives)
        Me.Controls.Add(Me.LueVehicleType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmBuildVehicleForCap.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmBuildVehicleForCap"
        Me.Text = "Build Vehicle For Cap Data"
        Me.Controls.SetChildIndex(Me.LueVehicleType, 0)
        Me.Controls.SetChildIndex(Me.LueDerivatives, 0)
        Me.Controls.SetChildIndex(Me.LueModel, 0)
        Me.Controls.SetChildIndex(Me.LueManufacturer, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.Controls.SetChildIndex(Me.BtnClose, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.LabelControl4, 0)
        Me.Controls.SetChildIndex(Me.LabelControl5, 0)
        Me.Controls.SetChildIndex(Me.LabelControl6, 0)
        Me.Controls.SetChildIndex(Me.TxtCapId, 0)
        Me.Controls.SetChildIndex(Me.TxtCapCode, 0)
        Me.Controls.SetChildIndex(Me.ChkCurrentOnly, 0)
        CType(Me.LueDerivatives.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCapId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCapCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LueDerivatives As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueModel As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueManufacturer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueVehicleType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCapId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtCapCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkCurrentOnly As DevExpress.XtraEditors.CheckEdit
End Class
