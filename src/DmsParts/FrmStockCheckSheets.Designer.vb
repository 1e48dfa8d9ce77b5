<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockCheckSheets
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents lblBin As DorleVo.DmsLabel
    Friend WithEvents txtBin As DorleVo.DmsTextBox
    Friend WithEvents lblDepartment As DorleVo.DmsLabel
    Friend WithEvents txtDepartment As DorleVo.DmsLookup

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockCheckSheets))
    Me.lblBin = New DorleVo.DmsLabel()
    Me.txtBin = New DorleVo.DmsTextBox()
    Me.btnAdd = New DorleVo.DmsButton()
    Me.btnPrint = New DorleVo.DmsButton()
    Me.DmsTable1 = New DorleVo.DmsTable()
    Me.Label2 = New DorleVo.DmsLabel()
    Me.btnCancel = New DorleVo.DmsButton()
    Me.lblDepartment = New DorleVo.DmsLabel()
    Me.txtDepartment = New DorleVo.DmsLookup()
    Me.SuspendLayout
    '
    'imgIcons
    '
    Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"),System.Windows.Forms.ImageListStreamer)
    Me.imgIcons.Images.SetKeyName(0,"")
    Me.imgIcons.Images.SetKeyName(1,"")
    Me.imgIcons.Images.SetKeyName(2,"")
    Me.imgIcons.Images.SetKeyName(3,"")
    Me.imgIcons.Images.SetKeyName(4,"")
    Me.imgIcons.Images.SetKeyName(5,"")
    Me.imgIcons.Images.SetKeyName(6,"")
    Me.imgIcons.Images.SetKeyName(7,"")
    Me.imgIcons.Images.SetKeyName(8,"")
    Me.imgIcons.Images.SetKeyName(9,"")
    Me.imgIcons.Images.SetKeyName(10,"")
    Me.imgIcons.Images.SetKeyName(11,"")
    Me.imgIcons.Images.SetKeyName(12,"")
    Me.imgIcons.Images.SetKeyName(13,"")
    Me.imgIcons.Images.SetKeyName(14,"")
    Me.imgIcons.Images.SetKeyName(15,"")
    Me.imgIcons.Images.SetKeyName(16,"")
    Me.imgIcons.Images.SetKeyName(17,"")
    Me.imgIcons.Images.SetKeyName(18,"")
    Me.imgIcons.Images.SetKeyName(19,"")
    Me.imgIcons.Images.SetKeyName(20,"")
    '
    'lblBin
    '
    Me.lblBin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblBin.ImageAlign = Nothing
    Me.lblBin.Location = New System.Drawing.Point(16, 16)
    Me.lblBin.Name = "lblBin"
    Me.lblBin.Size = New System.Drawing.Size(102, 13)
    Me.lblBin.TabIndex = 0
    Me.lblBin.Text = "Bin Location to Check"
    Me.lblBin.TextAlign = Nothing
    '
    'txtBin
    '
    Me.txtBin.Amc = 1
    Me.txtBin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(240,Byte),Integer))
    Me.txtBin.DmsDataControl = Nothing
    Me.txtBin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.txtBin.IsSage = false
    Me.txtBin.Location = New System.Drawing.Point(160, 16)
    Me.txtBin.MultiLine = false
    Me.txtBin.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
    Me.txtBin.Name = "txtBin"
    Me.txtBin.Password = false
    Me.txtBin.RecordName = "Bin"
    Me.txtBin.SelectionStart = 0
    Me.txtBin.Size = New System.Drawing.Size(104, 24)
    Me.txtBin.Svmc = 0
    Me.txtBin.TabIndex = 1
    Me.txtBin.Type = DorleVo.DmsTextBox.DataType.Text
    Me.txtBin.Vmc = 0
    '
    'btnAdd
    '
    Me.btnAdd.DefaultButton = false
    Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnAdd.Location = New System.Drawing.Point(400, 40)
    Me.btnAdd.Name = "btnAdd"
    Me.btnAdd.Size = New System.Drawing.Size(75, 23)
    Me.btnAdd.TabIndex = 2
    Me.btnAdd.Text = "Add"
    Me.btnAdd.UseVisualStyleBackColor = false
    '
    'btnPrint
    '
    Me.btnPrint.DefaultButton = false
    Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnPrint.Location = New System.Drawing.Point(504, 376)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(75, 23)
    Me.btnPrint.TabIndex = 3
    Me.btnPrint.Text = "Print"
    Me.btnPrint.UseVisualStyleBackColor = false
    '
    'DmsTable1
    '
    Me.DmsTable1.AllowManualSort = false
    Me.DmsTable1.AllowMultiSelect = false
    Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
    Me.DmsTable1.Checked = false
    Me.DmsTable1.Cols = 0
    Me.DmsTable1.ColumnAutoSize = true
    Me.DmsTable1.DmsDataControl = Nothing
    Me.DmsTable1.Location = New System.Drawing.Point(16, 104)
    Me.DmsTable1.Name = "DmsTable1"
    Me.DmsTable1.NoRefresh = false
    Me.DmsTable1.Size = New System.Drawing.Size(456, 296)
    Me.DmsTable1.TabIndex = 4
    Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.CheckBoxes
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(16, 72)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(62, 13)
    Me.Label2.TabIndex = 5
    Me.Label2.Text = "Bin Locations"
    Me.Label2.TextAlign = Nothing
    '
    'btnCancel
    '
    Me.btnCancel.DefaultButton = false
    Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCancel.Location = New System.Drawing.Point(504, 344)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(75, 23)
    Me.btnCancel.TabIndex = 6
    Me.btnCancel.Text = "Cancel"
    Me.btnCancel.UseVisualStyleBackColor = false
    '
    'lblDepartment
    '
    Me.lblDepartment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblDepartment.ImageAlign = Nothing
    Me.lblDepartment.Location = New System.Drawing.Point(16, 40)
    Me.lblDepartment.Name = "lblDepartment"
    Me.lblDepartment.Size = New System.Drawing.Size(57, 13)
    Me.lblDepartment.TabIndex = 7
    Me.lblDepartment.Text = "Department"
    Me.lblDepartment.TextAlign = Nothing
    Me.lblDepartment.Visible = false
    '
    'txtDepartment
    '
    Me.txtDepartment.AllowCreate = false
    Me.txtDepartment.Amc = 1
    Me.txtDepartment.DefaultValue = Nothing
    Me.txtDepartment.Description = Nothing
    Me.txtDepartment.DmsDataControl = Nothing
    Me.txtDepartment.DmsRecordName = "Bin"
    Me.txtDepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.txtDepartment.IsCompany = false
    Me.txtDepartment.Location = New System.Drawing.Point(160, 40)
    Me.txtDepartment.LookupAmc = "1"
    Me.txtDepartment.LookupFileName = "PROFILE.TABLES"
    Me.txtDepartment.LookupItemName = "RETAIL.DEPARTMENTS"
    Me.txtDepartment.Name = "txtDepartment"
    Me.txtDepartment.Size = New System.Drawing.Size(232, 24)
    Me.txtDepartment.Svmc = 0
    Me.txtDepartment.TabIndex = 8
    Me.txtDepartment.Value = Nothing
    Me.txtDepartment.Visible = false
    Me.txtDepartment.Vmc = 0
    '
    'frmStockCheckSheets
    '
    Me.Appearance.Options.UseFont = true
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(592, 417)
    Me.ControlBox = false
    Me.Controls.Add(Me.txtDepartment)
    Me.Controls.Add(Me.lblDepartment)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.DmsTable1)
    Me.Controls.Add(Me.btnPrint)
    Me.Controls.Add(Me.btnAdd)
    Me.Controls.Add(Me.txtBin)
    Me.Controls.Add(Me.lblBin)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Name = "frmStockCheckSheets"
    Me.Text = "Stock Check Sheets"
    Me.Controls.SetChildIndex(Me.lblBin, 0)
    Me.Controls.SetChildIndex(Me.txtBin, 0)
    Me.Controls.SetChildIndex(Me.btnAdd, 0)
    Me.Controls.SetChildIndex(Me.btnPrint, 0)
    Me.Controls.SetChildIndex(Me.DmsTable1, 0)
    Me.Controls.SetChildIndex(Me.Label2, 0)
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.btnCancel, 0)
    Me.Controls.SetChildIndex(Me.lblDepartment, 0)
    Me.Controls.SetChildIndex(Me.txtDepartment, 0)
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub

End Class
