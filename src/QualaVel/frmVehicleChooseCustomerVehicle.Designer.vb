<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleChooseCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents btnSelect As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmVehicleChooseCustomerVehicle))
        DmsTable1 = New DorleVo.DmsTable()
        btnSelect = New DorleVo.DmsButton()
        btnCancel = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New Point(24, 390)
        StatusBar1.Size = New Size(600, 24)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' DmsTable1
        ' 
        DmsTable1.AllowManualSort = False
        DmsTable1.AllowMultiSelect = False
        DmsTable1.Backcolor = Color.Empty
        DmsTable1.Checked = False
        DmsTable1.Cols = 0
        DmsTable1.ColumnAutoSize = True
        DmsTable1.DmsDataControl = Nothing
        DmsTable1.Location = New Point(15, 16)
        DmsTable1.Name = "DmsTable1"
        DmsTable1.NoRefresh = False
        DmsTable1.Size = New Size(456, 360)
        DmsTable1.TabIndex = 1
        DmsTable1.TableStyle = DorleVo.DmsTable.Style.SingleSelect
        ' 
        ' btnSelect
        ' 
        btnSelect.DefaultButton = False
        btnSelect.Enabled = False
        btnSelect.FlatStyle = FlatStyle.Flat
        btnSelect.Location = New Point(512, 310)
        btnSelect.Name = "btnSelect"
        btnSelect.Size = New Size(75, 23)
        btnSelect.TabIndex = 2
        btnSelect.Text = "Select"
        btnSelect.UseVisualStyleBackColor = False
        ' 
        ' btnCancel
        ' 
        btnCancel.DefaultButton = False
        btnCancel.FlatStyle = FlatStyle.Flat
        btnCancel.Location = New Point(512, 344)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 23)
        btnCancel.TabIndex = 3
        btnCancel.Text = "No Selection"
        btnCancel.UseVisualStyleBackColor = False
        ' 
        ' frmVehicleChooseCustomerVehicle
        ' 
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(600, 414)
        Controls.Add(btnCancel)
        Controls.Add(btnSelect)
        Controls.Add(DmsTable1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "frmVehicleChooseCustomerVehicle"
        Text = "Vehicle on Customer File"
        Controls.SetChildIndex(DmsTable1, 0)
        Controls.SetChildIndex(btnSelect, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(btnCancel, 0)
        ResumeLayout(False)
    End Sub
End Class
