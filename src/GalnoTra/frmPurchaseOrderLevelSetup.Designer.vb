Partial Class frmPurchaseOrderLevelSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents SolrifenTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents tblAuthorisers As DorleVo.DmsTable
    Friend WithEvents SolrifenButton1 As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents tblNominalCodes As DorleVo.DmsTable
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnAddNominal As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseOrderLevelSetup))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.SolrifenTextBox1 = New DorleVo.DmsTextBox()
        Me.tblAuthorisers = New DorleVo.DmsTable()
        Me.SolrifenButton1 = New DorleVo.DmsButton()
        Me.btnAddNominal = New DorleVo.DmsButton()
        Me.tblNominalCodes = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 414)
        Me.StatusBar1.Size = New System.Drawing.Size(576, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Authorisation Matrix"
        Me.Label2.TextAlign = Nothing
        '
        'SolrifenTextBox1
        '
        Me.SolrifenTextBox1.Amc = 2
        Me.SolrifenTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox1.IsSage = False
        Me.SolrifenTextBox1.Location = New System.Drawing.Point(152, 24)
        Me.SolrifenTextBox1.MultiLine = False
        Me.SolrifenTextBox1.MultiLineSeperator = "ü"
        Me.SolrifenTextBox1.Name = "SolrifenTextBox1"
        Me.SolrifenTextBox1.Password = False
        Me.SolrifenTextBox1.RecordName = "PurchaseOrderLevel"
        Me.SolrifenTextBox1.SelectionStart = 0
        Me.SolrifenTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.SolrifenTextBox1.Svmc = 0
        Me.SolrifenTextBox1.TabIndex = 1
        Me.SolrifenTextBox1.Type = DorleVo.DmsTextBox.DataType.MemoryVariable
        Me.SolrifenTextBox1.Vmc = 0
        '
        'tblAuthorisers
        '
        Me.tblAuthorisers.AllowManualSort = False
        Me.tblAuthorisers.AllowMultiSelect = False
        Me.tblAuthorisers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAuthorisers.Appearance.Options.UseFont = True
        Me.tblAuthorisers.Backcolor = System.Drawing.Color.Empty
        Me.tblAuthorisers.Checked = False
        Me.tblAuthorisers.Cols = 0
        Me.tblAuthorisers.ColumnAutoSize = True
        Me.tblAuthorisers.DmsDataControl = Nothing
        Me.tblAuthorisers.Location = New System.Drawing.Point(152, 56)
        Me.tblAuthorisers.Name = "tblAuthorisers"
        Me.tblAuthorisers.NoRefresh = False
        Me.tblAuthorisers.Size = New System.Drawing.Size(216, 96)
        Me.tblAuthorisers.TabIndex = 2
        Me.tblAuthorisers.TableStyle = DorleVo.DmsTable.Style.remote_server
        '
        'SolrifenButton1
        '
        Me.SolrifenButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton1.Appearance.Options.UseFont = True
        Me.SolrifenButton1.DefaultButton = False
        Me.SolrifenButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton1.Location = New System.Drawing.Point(384, 56)
        Me.SolrifenButton1.Name = "SolrifenButton1"
        Me.SolrifenButton1.Size = New System.Drawing.Size(56, 23)
        Me.SolrifenButton1.TabIndex = 3
        Me.SolrifenButton1.Text = "Add"
        Me.SolrifenButton1.UseVisualStyleBackColor = False
        '
        'btnAddNominal
        '
        Me.btnAddNominal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNominal.Appearance.Options.UseFont = True
        Me.btnAddNominal.DefaultButton = False
        Me.btnAddNominal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNominal.Location = New System.Drawing.Point(384, 160)
        Me.btnAddNominal.Name = "btnAddNominal"
        Me.btnAddNominal.Size = New System.Drawing.Size(56, 23)
        Me.btnAddNominal.TabIndex = 5
        Me.btnAddNominal.Text = "Add"
        Me.btnAddNominal.UseVisualStyleBackColor = False
        '
        'tblNominalCodes
        '
        Me.tblNominalCodes.AllowManualSort = False
        Me.tblNominalCodes.AllowMultiSelect = False
        Me.tblNominalCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNominalCodes.Appearance.Options.UseFont = True
        Me.tblNominalCodes.Backcolor = System.Drawing.Color.Empty
        Me.tblNominalCodes.Checked = False
        Me.tblNominalCodes.Cols = 0
        Me.tblNominalCodes.ColumnAutoSize = True
        Me.tblNominalCodes.DmsDataControl = Nothing
        Me.tblNominalCodes.Location = New System.Drawing.Point(152, 160)
        Me.tblNominalCodes.Name = "tblNominalCodes"
        Me.tblNominalCodes.NoRefresh = False
        Me.tblNominalCodes.Size = New System.Drawing.Size(216, 192)
        Me.tblNominalCodes.TabIndex = 4
        Me.tblNominalCodes.TableStyle = DorleVo.DmsTable.Style.remote_server
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Nominal Codes allowed"
        Me.Label3.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(488, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmPurchaseOrderLevelSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 438)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAddNominal)
        Me.Controls.Add(Me.tblNominalCodes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SolrifenButton1)
        Me.Controls.Add(Me.tblAuthorisers)
        Me.Controls.Add(Me.SolrifenTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPurchaseOrderLevelSetup"
        Me.Text = "Purchase Order Setup"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.SolrifenTextBox1, 0)
        Me.Controls.SetChildIndex(Me.tblAuthorisers, 0)
        Me.Controls.SetChildIndex(Me.SolrifenButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.tblNominalCodes, 0)
        Me.Controls.SetChildIndex(Me.btnAddNominal, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
