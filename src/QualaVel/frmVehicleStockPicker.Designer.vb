<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleStockPicker
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleStockPicker))
		Me.DmsTable1 = New DorleVo.DmsTable
		Me.DmsButton1 = New DorleVo.DmsButton
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(1, 222)
		Me.StatusBar1.Size = New System.Drawing.Size(514, 27)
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
		'DmsTable1
		'
		Me.DmsTable1.AllowManualSort = False
		Me.DmsTable1.AllowMultiSelect = False
		Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTable1.Appearance.Options.UseFont = True
		Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
		Me.DmsTable1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsTable1.Checked = False
		Me.DmsTable1.Cols = 3
		Me.DmsTable1.ColumnAutoSize = True
		Me.DmsTable1.DmsDataControl = Nothing
		Me.DmsTable1.Location = New System.Drawing.Point(8, 8)
		Me.DmsTable1.Name = "DmsTable1"
		Me.DmsTable1.NoRefresh = False
		Me.DmsTable1.Size = New System.Drawing.Size(496, 168)
		Me.DmsTable1.TabIndex = 1
		Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.NoFixedOneColumnControl
		'
		'DmsButton1
		'
		Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsButton1.Appearance.Options.UseFont = True
		Me.DmsButton1.DefaultButton = False
		Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.DmsButton1.Location = New System.Drawing.Point(432, 188)
		Me.DmsButton1.Name = "DmsButton1"
		Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
		Me.DmsButton1.TabIndex = 2
		Me.DmsButton1.Text = "Cancel"
		Me.DmsButton1.UseVisualStyleBackColor = False
		'
		'frmVehicleStockPicker
		'
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(514, 248)
		Me.Controls.Add(Me.DmsButton1)
		Me.Controls.Add(Me.DmsTable1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frmVehicleStockPicker"
		Me.Text = "Choose Stock Item"
		Me.TopMost = True
		Me.Controls.SetChildIndex(Me.DmsTable1, 0)
		Me.Controls.SetChildIndex(Me.DmsButton1, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.ResumeLayout(False)

	End Sub

End Class
