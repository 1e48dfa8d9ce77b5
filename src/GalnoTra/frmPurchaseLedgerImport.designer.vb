<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedgerImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerImport))
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.txtReference = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.txtFileName = New DorleVo.DmsTextBox()
        Me.btnImport = New DorleVo.DmsButton()
        Me.btnExport = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(37, 31)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Nominal Date"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(37, 132)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel4.TabIndex = 5
        Me.DmsLabel4.Text = "Select File"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(37, 83)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel5.TabIndex = 6
        Me.DmsLabel5.Text = "Reference"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'txtDate
        '
        Me.txtDate.Amc = 1
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(161, 31)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.RecordName = "Data"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(157, 26)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 7
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.ttDate
        Me.txtDate.Vmc = 1
        '
        'txtReference
        '
        Me.txtReference.Amc = 1
        Me.txtReference.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReference.DmsDataControl = Nothing
        Me.txtReference.IsModified = False
        Me.txtReference.IsSage = False
        Me.txtReference.Location = New System.Drawing.Point(161, 83)
        Me.txtReference.MultiLine = False
        Me.txtReference.MultiLineSeperator = "ü"
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Password = False
        Me.txtReference.RecordName = "Data"
        Me.txtReference.SelectionStart = 0
        Me.txtReference.Size = New System.Drawing.Size(249, 26)
        Me.txtReference.Svmc = 0
        Me.txtReference.TabIndex = 8
        Me.txtReference.Type = DorleVo.DmsTextBox.DataType.ttText
        Me.txtReference.Vmc = 2
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(435, 132)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(78, 26)
        Me.DmsButton1.TabIndex = 9
        Me.DmsButton1.Text = "Select File"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'txtFileName
        '
        Me.txtFileName.Amc = 3
        Me.txtFileName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFileName.DmsDataControl = Nothing
        Me.txtFileName.IsModified = False
        Me.txtFileName.IsSage = False
        Me.txtFileName.Location = New System.Drawing.Point(161, 132)
        Me.txtFileName.MultiLine = False
        Me.txtFileName.MultiLineSeperator = "ü"
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Password = False
        Me.txtFileName.RecordName = "Data"
        Me.txtFileName.SelectionStart = 0
        Me.txtFileName.Size = New System.Drawing.Size(249, 26)
        Me.txtFileName.Svmc = 0
        Me.txtFileName.TabIndex = 10
        Me.txtFileName.Type = DorleVo.DmsTextBox.DataType.ttText
        Me.txtFileName.Vmc = 0
        '
        'btnImport
        '
        Me.btnImport.DefaultButton = False
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(161, 213)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(167, 77)
        Me.btnImport.TabIndex = 11
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(402, 213)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(168, 77)
        Me.btnExport.TabIndex = 12
        Me.btnExport.Text = "Export Control Files"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(611, 213)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(168, 77)
        Me.DmsButton2.TabIndex = 13
        Me.DmsButton2.Text = "Export Control Files"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmPurchaseLedgerImport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.txtReference)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerImport.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmPurchaseLedgerImport"
        Me.Text = "Import Purchase Invoices"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.txtReference, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.txtFileName, 0)
        Me.Controls.SetChildIndex(Me.btnImport, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents txtReference As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents txtFileName As DorleVo.DmsTextBox
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
End Class
