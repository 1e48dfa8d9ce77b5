<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAllocateParts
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

    Friend WithEvents tvJobList As System.Windows.Forms.TreeView
    Friend WithEvents tblParts As DorleVo.DmsTable
    Friend WithEvents btnAllocate As DorleVo.DmsButton
    Friend WithEvents btnUnallocate As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnClear As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnPartAllocate As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAllocateParts))
        Me.tvJobList = New System.Windows.Forms.TreeView
        Me.tblParts = New DorleVo.DmsTable
        Me.btnAllocate = New DorleVo.DmsButton
        Me.btnUnallocate = New DorleVo.DmsButton
        Me.Label1 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.btnClear = New DorleVo.DmsButton
        Me.btnClose = New DorleVo.DmsButton
        Me.btnPartAllocate = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 542)
        Me.StatusBar1.Size = New System.Drawing.Size(792, 24)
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
        'tvJobList
        '
        Me.tvJobList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tvJobList.Location = New System.Drawing.Point(3, 32)
        Me.tvJobList.Name = "tvJobList"
        Me.tvJobList.Size = New System.Drawing.Size(256, 504)
        Me.tvJobList.TabIndex = 1
        '
        'tblParts
        '
        Me.tblParts.AllowManualSort = False
        Me.tblParts.AllowMultiSelect = True
        Me.tblParts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblParts.Appearance.Options.UseFont = True
        Me.tblParts.Backcolor = System.Drawing.Color.Empty
        Me.tblParts.Checked = False
        Me.tblParts.Cols = 0
        Me.tblParts.ColumnAutoSize = True
        Me.tblParts.DmsDataControl = Nothing
        Me.tblParts.Location = New System.Drawing.Point(362, 32)
        Me.tblParts.Name = "tblParts"
        Me.tblParts.NoRefresh = False
        Me.tblParts.Size = New System.Drawing.Size(425, 504)
        Me.tblParts.TabIndex = 2
        Me.tblParts.TableStyle = DorleVo.DmsTable.Style.multiple_selectable
        '
        'btnAllocate
        '
        Me.btnAllocate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllocate.Appearance.Options.UseFont = True
        Me.btnAllocate.DefaultButton = False
        Me.btnAllocate.Enabled = False
        Me.btnAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllocate.Location = New System.Drawing.Point(273, 56)
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(75, 23)
        Me.btnAllocate.TabIndex = 3
        Me.btnAllocate.Text = "Allocate"
        Me.btnAllocate.UseVisualStyleBackColor = False
        '
        'btnUnallocate
        '
        Me.btnUnallocate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnallocate.Appearance.Options.UseFont = True
        Me.btnUnallocate.DefaultButton = False
        Me.btnUnallocate.Enabled = False
        Me.btnUnallocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnallocate.Location = New System.Drawing.Point(273, 136)
        Me.btnUnallocate.Name = "btnUnallocate"
        Me.btnUnallocate.Size = New System.Drawing.Size(75, 23)
        Me.btnUnallocate.TabIndex = 4
        Me.btnUnallocate.Text = "UnAllocate"
        Me.btnUnallocate.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(7, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Customer Requests / Allocation"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(365, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Unallocated Parts"
        Me.Label2.TextAlign = Nothing
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.DefaultButton = False
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(273, 216)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 7
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(273, 272)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnPartAllocate
        '
        Me.btnPartAllocate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPartAllocate.Appearance.Options.UseFont = True
        Me.btnPartAllocate.DefaultButton = False
        Me.btnPartAllocate.Enabled = False
        Me.btnPartAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPartAllocate.Location = New System.Drawing.Point(273, 88)
        Me.btnPartAllocate.Name = "btnPartAllocate"
        Me.btnPartAllocate.Size = New System.Drawing.Size(75, 23)
        Me.btnPartAllocate.TabIndex = 9
        Me.btnPartAllocate.Text = "Part Allocate"
        Me.btnPartAllocate.UseVisualStyleBackColor = False
        '
        'frmAllocateParts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnPartAllocate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnUnallocate)
        Me.Controls.Add(Me.btnAllocate)
        Me.Controls.Add(Me.tblParts)
        Me.Controls.Add(Me.tvJobList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAllocateParts"
        Me.Text = "Allocate Parts"
        Me.Controls.SetChildIndex(Me.tvJobList, 0)
        Me.Controls.SetChildIndex(Me.tblParts, 0)
        Me.Controls.SetChildIndex(Me.btnAllocate, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnUnallocate, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.btnClear, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnPartAllocate, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
