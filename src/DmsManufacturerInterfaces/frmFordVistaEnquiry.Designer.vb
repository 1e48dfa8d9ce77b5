<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordVistaEnquiry
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnClose As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New DorleVo.DmsButton()
        Me.LabelOrderNumber = New DorleVo.DmsLabel()
        Me.LabelDealerOrderDate = New DorleVo.DmsLabel()
        Me.DealerOrderNumber = New DorleVo.DmsTextBox()
        Me.DealerOrderDate = New DorleVo.DmsTextBox()
        Me.LabelDateVehicleScheduled = New DorleVo.DmsLabel()
        Me.DateVehicleScheduled = New DorleVo.DmsTextBox()
        Me.LabelPlannedBuildDateSchedule = New DorleVo.DmsLabel()
        Me.PlannedBuildDateSchedule = New DorleVo.DmsTextBox()
        Me.LabelPlannedBuildDateSegmentation = New DorleVo.DmsLabel()
        Me.PlannedBuildDateSegmentation = New DorleVo.DmsTextBox()
        Me.LabelDateVehicleSegmented = New DorleVo.DmsLabel()
        Me.DateVehicleSegmented = New DorleVo.DmsTextBox()
        Me.LabelAssemblyOffLineDate = New DorleVo.DmsLabel()
        Me.AssemblyOffLineDate = New DorleVo.DmsTextBox()
        Me.LabelDelayReason = New DorleVo.DmsLabel()
        Me.DelayReason = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.LabelDelayEndDate = New DorleVo.DmsLabel()
        Me.DelayEndDate = New DorleVo.DmsTextBox()
        Me.LabelGateReleaseDate = New DorleVo.DmsLabel()
        Me.LabelEstimatedArrivalDate = New DorleVo.DmsLabel()
        Me.GateReleaseDate = New DorleVo.DmsTextBox()
        Me.EstimatedArrivalDate = New DorleVo.DmsTextBox()
        Me.LabelDealerDeliveryDate = New DorleVo.DmsLabel()
        Me.DealerDeliveryDate = New DorleVo.DmsTextBox()
        Me.LabelDirectDeliveryIn = New DorleVo.DmsLabel()
        Me.DirectDeliveryIn = New DorleVo.DmsTextBox()
        Me.LabelVehicleEntityCode = New DorleVo.DmsLabel()
        Me.VehicleEntityCode = New DorleVo.DmsTextBox()
        Me.LabelVehicleDetails = New DorleVo.DmsLabel()
        Me.VehicleDetails = New DorleVo.DmsTextBox()
        Me.LabelChassis = New DorleVo.DmsLabel()
        Me.Chassis = New DorleVo.DmsTextBox()
        Me.Status = New DorleVo.DmsTextBox()
        Me.LabelStatus = New DorleVo.DmsLabel()
        Me.LabelStockNo = New DorleVo.DmsLabel()
        Me.StockNo = New DorleVo.DmsTextBox()
        Me.GotoStockNo = New DorleVo.DmsButton()
        Me.LabelOrbitLastHoldReason = New DorleVo.DmsLabel()
        Me.LabelOrbitLastHoldEndDate = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 702)
        Me.StatusBar1.Size = New System.Drawing.Size(847, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(713, 664)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'LabelOrderNumber
        '
        Me.LabelOrderNumber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOrderNumber.ImageAlign = Nothing
        Me.LabelOrderNumber.Location = New System.Drawing.Point(34, 56)
        Me.LabelOrderNumber.Name = "LabelOrderNumber"
        Me.LabelOrderNumber.Size = New System.Drawing.Size(68, 13)
        Me.LabelOrderNumber.TabIndex = 4
        Me.LabelOrderNumber.Text = "Order Number"
        Me.LabelOrderNumber.TextAlign = Nothing
        '
        'LabelDealerOrderDate
        '
        Me.LabelDealerOrderDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDealerOrderDate.ImageAlign = Nothing
        Me.LabelDealerOrderDate.Location = New System.Drawing.Point(34, 86)
        Me.LabelDealerOrderDate.Name = "LabelDealerOrderDate"
        Me.LabelDealerOrderDate.Size = New System.Drawing.Size(88, 13)
        Me.LabelDealerOrderDate.TabIndex = 5
        Me.LabelDealerOrderDate.Text = "Dealer Order Date"
        Me.LabelDealerOrderDate.TextAlign = Nothing
        '
        'DealerOrderNumber
        '
        Me.DealerOrderNumber.Amc = 14
        Me.DealerOrderNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerOrderNumber.Appearance.Options.UseFont = True
        Me.DealerOrderNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DealerOrderNumber.DmsDataControl = Nothing
        Me.DealerOrderNumber.IsModified = False
        Me.DealerOrderNumber.IsSage = False
        Me.DealerOrderNumber.Location = New System.Drawing.Point(204, 56)
        Me.DealerOrderNumber.MultiLine = False
        Me.DealerOrderNumber.MultiLineSeperator = "ü"
        Me.DealerOrderNumber.Name = "DealerOrderNumber"
        Me.DealerOrderNumber.Password = False
        Me.DealerOrderNumber.RecordName = "VistaRec"
        Me.DealerOrderNumber.SelectionStart = 0
        Me.DealerOrderNumber.Size = New System.Drawing.Size(99, 24)
        Me.DealerOrderNumber.Svmc = 0
        Me.DealerOrderNumber.TabIndex = 7
        Me.DealerOrderNumber.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DealerOrderNumber.Vmc = 0
        '
        'DealerOrderDate
        '
        Me.DealerOrderDate.Amc = 15
        Me.DealerOrderDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerOrderDate.Appearance.Options.UseFont = True
        Me.DealerOrderDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DealerOrderDate.DmsDataControl = Nothing
        Me.DealerOrderDate.IsModified = False
        Me.DealerOrderDate.IsSage = False
        Me.DealerOrderDate.Location = New System.Drawing.Point(204, 86)
        Me.DealerOrderDate.MultiLine = False
        Me.DealerOrderDate.MultiLineSeperator = "ü"
        Me.DealerOrderDate.Name = "DealerOrderDate"
        Me.DealerOrderDate.Password = False
        Me.DealerOrderDate.RecordName = "VistaRec"
        Me.DealerOrderDate.SelectionStart = 0
        Me.DealerOrderDate.Size = New System.Drawing.Size(99, 24)
        Me.DealerOrderDate.Svmc = 0
        Me.DealerOrderDate.TabIndex = 8
        Me.DealerOrderDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DealerOrderDate.Vmc = 0
        '
        'LabelDateVehicleScheduled
        '
        Me.LabelDateVehicleScheduled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDateVehicleScheduled.ImageAlign = Nothing
        Me.LabelDateVehicleScheduled.Location = New System.Drawing.Point(34, 116)
        Me.LabelDateVehicleScheduled.Name = "LabelDateVehicleScheduled"
        Me.LabelDateVehicleScheduled.Size = New System.Drawing.Size(110, 13)
        Me.LabelDateVehicleScheduled.TabIndex = 9
        Me.LabelDateVehicleScheduled.Text = "Date vehicle scheduled"
        Me.LabelDateVehicleScheduled.TextAlign = Nothing
        '
        'DateVehicleScheduled
        '
        Me.DateVehicleScheduled.Amc = 32
        Me.DateVehicleScheduled.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateVehicleScheduled.Appearance.Options.UseFont = True
        Me.DateVehicleScheduled.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DateVehicleScheduled.DmsDataControl = Nothing
        Me.DateVehicleScheduled.IsModified = False
        Me.DateVehicleScheduled.IsSage = False
        Me.DateVehicleScheduled.Location = New System.Drawing.Point(204, 116)
        Me.DateVehicleScheduled.MultiLine = False
        Me.DateVehicleScheduled.MultiLineSeperator = "ü"
        Me.DateVehicleScheduled.Name = "DateVehicleScheduled"
        Me.DateVehicleScheduled.Password = False
        Me.DateVehicleScheduled.RecordName = "VistaRec"
        Me.DateVehicleScheduled.SelectionStart = 0
        Me.DateVehicleScheduled.Size = New System.Drawing.Size(99, 24)
        Me.DateVehicleScheduled.Svmc = 0
        Me.DateVehicleScheduled.TabIndex = 10
        Me.DateVehicleScheduled.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DateVehicleScheduled.Vmc = 0
        '
        'LabelPlannedBuildDateSchedule
        '
        Me.LabelPlannedBuildDateSchedule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelPlannedBuildDateSchedule.ImageAlign = Nothing
        Me.LabelPlannedBuildDateSchedule.Location = New System.Drawing.Point(34, 146)
        Me.LabelPlannedBuildDateSchedule.Name = "LabelPlannedBuildDateSchedule"
        Me.LabelPlannedBuildDateSchedule.Size = New System.Drawing.Size(133, 13)
        Me.LabelPlannedBuildDateSchedule.TabIndex = 11
        Me.LabelPlannedBuildDateSchedule.Text = "Planned build date schedule"
        Me.LabelPlannedBuildDateSchedule.TextAlign = Nothing
        '
        'PlannedBuildDateSchedule
        '
        Me.PlannedBuildDateSchedule.Amc = 33
        Me.PlannedBuildDateSchedule.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlannedBuildDateSchedule.Appearance.Options.UseFont = True
        Me.PlannedBuildDateSchedule.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PlannedBuildDateSchedule.DmsDataControl = Nothing
        Me.PlannedBuildDateSchedule.IsModified = False
        Me.PlannedBuildDateSchedule.IsSage = False
        Me.PlannedBuildDateSchedule.Location = New System.Drawing.Point(204, 146)
        Me.PlannedBuildDateSchedule.MultiLine = False
        Me.PlannedBuildDateSchedule.MultiLineSeperator = "ü"
        Me.PlannedBuildDateSchedule.Name = "PlannedBuildDateSchedule"
        Me.PlannedBuildDateSchedule.Password = False
        Me.PlannedBuildDateSchedule.RecordName = "VistaRec"
        Me.PlannedBuildDateSchedule.SelectionStart = 0
        Me.PlannedBuildDateSchedule.Size = New System.Drawing.Size(99, 24)
        Me.PlannedBuildDateSchedule.Svmc = 0
        Me.PlannedBuildDateSchedule.TabIndex = 12
        Me.PlannedBuildDateSchedule.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.PlannedBuildDateSchedule.Vmc = 0
        '
        'LabelPlannedBuildDateSegmentation
        '
        Me.LabelPlannedBuildDateSegmentation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelPlannedBuildDateSegmentation.ImageAlign = Nothing
        Me.LabelPlannedBuildDateSegmentation.Location = New System.Drawing.Point(34, 176)
        Me.LabelPlannedBuildDateSegmentation.Name = "LabelPlannedBuildDateSegmentation"
        Me.LabelPlannedBuildDateSegmentation.Size = New System.Drawing.Size(156, 13)
        Me.LabelPlannedBuildDateSegmentation.TabIndex = 13
        Me.LabelPlannedBuildDateSegmentation.Text = "Planned build date segmentation"
        Me.LabelPlannedBuildDateSegmentation.TextAlign = Nothing
        '
        'PlannedBuildDateSegmentation
        '
        Me.PlannedBuildDateSegmentation.Amc = 34
        Me.PlannedBuildDateSegmentation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlannedBuildDateSegmentation.Appearance.Options.UseFont = True
        Me.PlannedBuildDateSegmentation.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PlannedBuildDateSegmentation.DmsDataControl = Nothing
        Me.PlannedBuildDateSegmentation.IsModified = False
        Me.PlannedBuildDateSegmentation.IsSage = False
        Me.PlannedBuildDateSegmentation.Location = New System.Drawing.Point(204, 176)
        Me.PlannedBuildDateSegmentation.MultiLine = False
        Me.PlannedBuildDateSegmentation.MultiLineSeperator = "ü"
        Me.PlannedBuildDateSegmentation.Name = "PlannedBuildDateSegmentation"
        Me.PlannedBuildDateSegmentation.Password = False
        Me.PlannedBuildDateSegmentation.RecordName = "VistaRec"
        Me.PlannedBuildDateSegmentation.SelectionStart = 0
        Me.PlannedBuildDateSegmentation.Size = New System.Drawing.Size(99, 24)
        Me.PlannedBuildDateSegmentation.Svmc = 0
        Me.PlannedBuildDateSegmentation.TabIndex = 14
        Me.PlannedBuildDateSegmentation.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.PlannedBuildDateSegmentation.Vmc = 0
        '
        'LabelDateVehicleSegmented
        '
        Me.LabelDateVehicleSegmented.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDateVehicleSegmented.ImageAlign = Nothing
        Me.LabelDateVehicleSegmented.Location = New System.Drawing.Point(34, 206)
        Me.LabelDateVehicleSegmented.Name = "LabelDateVehicleSegmented"
        Me.LabelDateVehicleSegmented.Size = New System.Drawing.Size(115, 13)
        Me.LabelDateVehicleSegmented.TabIndex = 15
        Me.LabelDateVehicleSegmented.Text = "Date vehicle segmented"
        Me.LabelDateVehicleSegmented.TextAlign = Nothing
        '
        'DateVehicleSegmented
        '
        Me.DateVehicleSegmented.Amc = 35
        Me.DateVehicleSegmented.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateVehicleSegmented.Appearance.Options.UseFont = True
        Me.DateVehicleSegmented.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DateVehicleSegmented.DmsDataControl = Nothing
        Me.DateVehicleSegmented.IsModified = False
        Me.DateVehicleSegmented.IsSage = False
        Me.DateVehicleSegmented.Location = New System.Drawing.Point(204, 206)
        Me.DateVehicleSegmented.MultiLine = False
        Me.DateVehicleSegmented.MultiLineSeperator = "ü"
        Me.DateVehicleSegmented.Name = "DateVehicleSegmented"
        Me.DateVehicleSegmented.Password = False
        Me.DateVehicleSegmented.RecordName = "VistaRec"
        Me.DateVehicleSegmented.SelectionStart = 0
        Me.DateVehicleSegmented.Size = New System.Drawing.Size(99, 24)
        Me.DateVehicleSegmented.Svmc = 0
        Me.DateVehicleSegmented.TabIndex = 16
        Me.DateVehicleSegmented.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DateVehicleSegmented.Vmc = 0
        '
        'LabelAssemblyOffLineDate
        '
        Me.LabelAssemblyOffLineDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelAssemblyOffLineDate.ImageAlign = Nothing
        Me.LabelAssemblyOffLineDate.Location = New System.Drawing.Point(34, 236)
        Me.LabelAssemblyOffLineDate.Name = "LabelAssemblyOffLineDate"
        Me.LabelAssemblyOffLineDate.Size = New System.Drawing.Size(104, 13)
        Me.LabelAssemblyOffLineDate.TabIndex = 17
        Me.LabelAssemblyOffLineDate.Text = "Assemby off line date"
        Me.LabelAssemblyOffLineDate.TextAlign = Nothing
        '
        'AssemblyOffLineDate
        '
        Me.AssemblyOffLineDate.Amc = 36
        Me.AssemblyOffLineDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssemblyOffLineDate.Appearance.Options.UseFont = True
        Me.AssemblyOffLineDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AssemblyOffLineDate.DmsDataControl = Nothing
        Me.AssemblyOffLineDate.IsModified = False
        Me.AssemblyOffLineDate.IsSage = False
        Me.AssemblyOffLineDate.Location = New System.Drawing.Point(204, 236)
        Me.AssemblyOffLineDate.MultiLine = False
        Me.AssemblyOffLineDate.MultiLineSeperator = "ü"
        Me.AssemblyOffLineDate.Name = "AssemblyOffLineDate"
        Me.AssemblyOffLineDate.Password = False
        Me.AssemblyOffLineDate.RecordName = "VistaRec"
        Me.AssemblyOffLineDate.SelectionStart = 0
        Me.AssemblyOffLineDate.Size = New System.Drawing.Size(99, 24)
        Me.AssemblyOffLineDate.Svmc = 0
        Me.AssemblyOffLineDate.TabIndex = 18
        Me.AssemblyOffLineDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.AssemblyOffLineDate.Vmc = 0
        '
        'LabelDelayReason
        '
        Me.LabelDelayReason.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDelayReason.ImageAlign = Nothing
        Me.LabelDelayReason.Location = New System.Drawing.Point(34, 266)
        Me.LabelDelayReason.Name = "LabelDelayReason"
        Me.LabelDelayReason.Size = New System.Drawing.Size(63, 13)
        Me.LabelDelayReason.TabIndex = 19
        Me.LabelDelayReason.Text = "Delay reason"
        Me.LabelDelayReason.TextAlign = Nothing
        '
        'DelayReason
        '
        Me.DelayReason.Amc = 37
        Me.DelayReason.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayReason.Appearance.Options.UseFont = True
        Me.DelayReason.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DelayReason.DmsDataControl = Nothing
        Me.DelayReason.IsModified = False
        Me.DelayReason.IsSage = False
        Me.DelayReason.Location = New System.Drawing.Point(204, 266)
        Me.DelayReason.MultiLine = False
        Me.DelayReason.MultiLineSeperator = "ü"
        Me.DelayReason.Name = "DelayReason"
        Me.DelayReason.Password = False
        Me.DelayReason.RecordName = "VistaRec"
        Me.DelayReason.SelectionStart = 0
        Me.DelayReason.Size = New System.Drawing.Size(174, 24)
        Me.DelayReason.Svmc = 0
        Me.DelayReason.TabIndex = 20
        Me.DelayReason.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DelayReason.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(37, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Ford VISTA Vehicle Order Status"
        Me.Label9.TextAlign = Nothing
        '
        'LabelDelayEndDate
        '
        Me.LabelDelayEndDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDelayEndDate.ImageAlign = Nothing
        Me.LabelDelayEndDate.Location = New System.Drawing.Point(34, 296)
        Me.LabelDelayEndDate.Name = "LabelDelayEndDate"
        Me.LabelDelayEndDate.Size = New System.Drawing.Size(73, 13)
        Me.LabelDelayEndDate.TabIndex = 22
        Me.LabelDelayEndDate.Text = "Delay end date"
        Me.LabelDelayEndDate.TextAlign = Nothing
        '
        'DelayEndDate
        '
        Me.DelayEndDate.Amc = 38
        Me.DelayEndDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayEndDate.Appearance.Options.UseFont = True
        Me.DelayEndDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DelayEndDate.DmsDataControl = Nothing
        Me.DelayEndDate.IsModified = False
        Me.DelayEndDate.IsSage = False
        Me.DelayEndDate.Location = New System.Drawing.Point(204, 296)
        Me.DelayEndDate.MultiLine = False
        Me.DelayEndDate.MultiLineSeperator = "ü"
        Me.DelayEndDate.Name = "DelayEndDate"
        Me.DelayEndDate.Password = False
        Me.DelayEndDate.RecordName = "VistaRec"
        Me.DelayEndDate.SelectionStart = 0
        Me.DelayEndDate.Size = New System.Drawing.Size(99, 24)
        Me.DelayEndDate.Svmc = 0
        Me.DelayEndDate.TabIndex = 23
        Me.DelayEndDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DelayEndDate.Vmc = 0
        '
        'LabelGateReleaseDate
        '
        Me.LabelGateReleaseDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelGateReleaseDate.ImageAlign = Nothing
        Me.LabelGateReleaseDate.Location = New System.Drawing.Point(34, 326)
        Me.LabelGateReleaseDate.Name = "LabelGateReleaseDate"
        Me.LabelGateReleaseDate.Size = New System.Drawing.Size(86, 13)
        Me.LabelGateReleaseDate.TabIndex = 24
        Me.LabelGateReleaseDate.Text = "Gate release date"
        Me.LabelGateReleaseDate.TextAlign = Nothing
        '
        'LabelEstimatedArrivalDate
        '
        Me.LabelEstimatedArrivalDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelEstimatedArrivalDate.ImageAlign = Nothing
        Me.LabelEstimatedArrivalDate.Location = New System.Drawing.Point(34, 356)
        Me.LabelEstimatedArrivalDate.Name = "LabelEstimatedArrivalDate"
        Me.LabelEstimatedArrivalDate.Size = New System.Drawing.Size(105, 13)
        Me.LabelEstimatedArrivalDate.TabIndex = 25
        Me.LabelEstimatedArrivalDate.Text = "Estimated arrival date"
        Me.LabelEstimatedArrivalDate.TextAlign = Nothing
        '
        'GateReleaseDate
        '
        Me.GateReleaseDate.Amc = 41
        Me.GateReleaseDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GateReleaseDate.Appearance.Options.UseFont = True
        Me.GateReleaseDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GateReleaseDate.DmsDataControl = Nothing
        Me.GateReleaseDate.IsModified = False
        Me.GateReleaseDate.IsSage = False
        Me.GateReleaseDate.Location = New System.Drawing.Point(204, 326)
        Me.GateReleaseDate.MultiLine = False
        Me.GateReleaseDate.MultiLineSeperator = "ü"
        Me.GateReleaseDate.Name = "GateReleaseDate"
        Me.GateReleaseDate.Password = False
        Me.GateReleaseDate.RecordName = "VistaRec"
        Me.GateReleaseDate.SelectionStart = 0
        Me.GateReleaseDate.Size = New System.Drawing.Size(99, 24)
        Me.GateReleaseDate.Svmc = 0
        Me.GateReleaseDate.TabIndex = 26
        Me.GateReleaseDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.GateReleaseDate.Vmc = 0
        '
        'EstimatedArrivalDate
        '
        Me.EstimatedArrivalDate.Amc = 43
        Me.EstimatedArrivalDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstimatedArrivalDate.Appearance.Options.UseFont = True
        Me.EstimatedArrivalDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EstimatedArrivalDate.DmsDataControl = Nothing
        Me.EstimatedArrivalDate.IsModified = False
        Me.EstimatedArrivalDate.IsSage = False
        Me.EstimatedArrivalDate.Location = New System.Drawing.Point(204, 356)
        Me.EstimatedArrivalDate.MultiLine = False
        Me.EstimatedArrivalDate.MultiLineSeperator = "ü"
        Me.EstimatedArrivalDate.Name = "EstimatedArrivalDate"
        Me.EstimatedArrivalDate.Password = False
        Me.EstimatedArrivalDate.RecordName = "VistaRec"
        Me.EstimatedArrivalDate.SelectionStart = 0
        Me.EstimatedArrivalDate.Size = New System.Drawing.Size(99, 24)
        Me.EstimatedArrivalDate.Svmc = 0
        Me.EstimatedArrivalDate.TabIndex = 27
        Me.EstimatedArrivalDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.EstimatedArrivalDate.Vmc = 0
        '
        'LabelDealerDeliveryDate
        '
        Me.LabelDealerDeliveryDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDealerDeliveryDate.ImageAlign = Nothing
        Me.LabelDealerDeliveryDate.Location = New System.Drawing.Point(34, 386)
        Me.LabelDealerDeliveryDate.Name = "LabelDealerDeliveryDate"
        Me.LabelDealerDeliveryDate.Size = New System.Drawing.Size(97, 13)
        Me.LabelDealerDeliveryDate.TabIndex = 28
        Me.LabelDealerDeliveryDate.Text = "Dealer delivery date"
        Me.LabelDealerDeliveryDate.TextAlign = Nothing
        '
        'DealerDeliveryDate
        '
        Me.DealerDeliveryDate.Amc = 45
        Me.DealerDeliveryDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerDeliveryDate.Appearance.Options.UseFont = True
        Me.DealerDeliveryDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DealerDeliveryDate.DmsDataControl = Nothing
        Me.DealerDeliveryDate.IsModified = False
        Me.DealerDeliveryDate.IsSage = False
        Me.DealerDeliveryDate.Location = New System.Drawing.Point(204, 386)
        Me.DealerDeliveryDate.MultiLine = False
        Me.DealerDeliveryDate.MultiLineSeperator = "ü"
        Me.DealerDeliveryDate.Name = "DealerDeliveryDate"
        Me.DealerDeliveryDate.Password = False
        Me.DealerDeliveryDate.RecordName = "VistaRec"
        Me.DealerDeliveryDate.SelectionStart = 0
        Me.DealerDeliveryDate.Size = New System.Drawing.Size(99, 24)
        Me.DealerDeliveryDate.Svmc = 0
        Me.DealerDeliveryDate.TabIndex = 29
        Me.DealerDeliveryDate.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DealerDeliveryDate.Vmc = 0
        '
        'LabelDirectDeliveryIn
        '
        Me.LabelDirectDeliveryIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelDirectDeliveryIn.ImageAlign = Nothing
        Me.LabelDirectDeliveryIn.Location = New System.Drawing.Point(34, 416)
        Me.LabelDirectDeliveryIn.Name = "LabelDirectDeliveryIn"
        Me.LabelDirectDeliveryIn.Size = New System.Drawing.Size(80, 13)
        Me.LabelDirectDeliveryIn.TabIndex = 30
        Me.LabelDirectDeliveryIn.Text = "Direct delivery in"
        Me.LabelDirectDeliveryIn.TextAlign = Nothing
        '
        'DirectDeliveryIn
        '
        Me.DirectDeliveryIn.Amc = 46
        Me.DirectDeliveryIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectDeliveryIn.Appearance.Options.UseFont = True
        Me.DirectDeliveryIn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DirectDeliveryIn.DmsDataControl = Nothing
        Me.DirectDeliveryIn.IsModified = False
        Me.DirectDeliveryIn.IsSage = False
        Me.DirectDeliveryIn.Location = New System.Drawing.Point(204, 416)
        Me.DirectDeliveryIn.MultiLine = False
        Me.DirectDeliveryIn.MultiLineSeperator = "ü"
        Me.DirectDeliveryIn.Name = "DirectDeliveryIn"
        Me.DirectDeliveryIn.Password = False
        Me.DirectDeliveryIn.RecordName = "VistaRec"
        Me.DirectDeliveryIn.SelectionStart = 0
        Me.DirectDeliveryIn.Size = New System.Drawing.Size(99, 24)
        Me.DirectDeliveryIn.Svmc = 0
        Me.DirectDeliveryIn.TabIndex = 31
        Me.DirectDeliveryIn.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DirectDeliveryIn.Vmc = 0
        '
        'LabelVehicleEntityCode
        '
        Me.LabelVehicleEntityCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelVehicleEntityCode.ImageAlign = Nothing
        Me.LabelVehicleEntityCode.Location = New System.Drawing.Point(347, 56)
        Me.LabelVehicleEntityCode.Name = "LabelVehicleEntityCode"
        Me.LabelVehicleEntityCode.Size = New System.Drawing.Size(90, 13)
        Me.LabelVehicleEntityCode.TabIndex = 32
        Me.LabelVehicleEntityCode.Text = "Vehicle entity code"
        Me.LabelVehicleEntityCode.TextAlign = Nothing
        '
        'VehicleEntityCode
        '
        Me.VehicleEntityCode.Amc = 20
        Me.VehicleEntityCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleEntityCode.Appearance.Options.UseFont = True
        Me.VehicleEntityCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VehicleEntityCode.DmsDataControl = Nothing
        Me.VehicleEntityCode.IsModified = False
        Me.VehicleEntityCode.IsSage = False
        Me.VehicleEntityCode.Location = New System.Drawing.Point(455, 56)
        Me.VehicleEntityCode.MultiLine = False
        Me.VehicleEntityCode.MultiLineSeperator = "ü"
        Me.VehicleEntityCode.Name = "VehicleEntityCode"
        Me.VehicleEntityCode.Password = False
        Me.VehicleEntityCode.RecordName = "VistaRec"
        Me.VehicleEntityCode.SelectionStart = 0
        Me.VehicleEntityCode.Size = New System.Drawing.Size(111, 24)
        Me.VehicleEntityCode.Svmc = 0
        Me.VehicleEntityCode.TabIndex = 33
        Me.VehicleEntityCode.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.VehicleEntityCode.Vmc = 0
        '
        'LabelVehicleDetails
        '
        Me.LabelVehicleDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelVehicleDetails.ImageAlign = Nothing
        Me.LabelVehicleDetails.Location = New System.Drawing.Point(347, 187)
        Me.LabelVehicleDetails.Name = "LabelVehicleDetails"
        Me.LabelVehicleDetails.Size = New System.Drawing.Size(67, 13)
        Me.LabelVehicleDetails.TabIndex = 34
        Me.LabelVehicleDetails.Text = "Vehicle details"
        Me.LabelVehicleDetails.TextAlign = Nothing
        '
        'VehicleDetails
        '
        Me.VehicleDetails.Amc = 22
        Me.VehicleDetails.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleDetails.Appearance.Options.UseFont = True
        Me.VehicleDetails.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VehicleDetails.DmsDataControl = Nothing
        Me.VehicleDetails.IsModified = False
        Me.VehicleDetails.IsSage = False
        Me.VehicleDetails.Location = New System.Drawing.Point(455, 176)
        Me.VehicleDetails.MultiLine = True
        Me.VehicleDetails.MultiLineSeperator = "ý"
        Me.VehicleDetails.Name = "VehicleDetails"
        Me.VehicleDetails.Password = False
        Me.VehicleDetails.RecordName = "VistaRec"
        Me.VehicleDetails.SelectionStart = 0
        Me.VehicleDetails.Size = New System.Drawing.Size(256, 293)
        Me.VehicleDetails.Svmc = 0
        Me.VehicleDetails.TabIndex = 35
        Me.VehicleDetails.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.VehicleDetails.Vmc = 0
        '
        'LabelChassis
        '
        Me.LabelChassis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelChassis.ImageAlign = Nothing
        Me.LabelChassis.Location = New System.Drawing.Point(347, 116)
        Me.LabelChassis.Name = "LabelChassis"
        Me.LabelChassis.Size = New System.Drawing.Size(36, 13)
        Me.LabelChassis.TabIndex = 36
        Me.LabelChassis.Text = "Chassis"
        Me.LabelChassis.TextAlign = Nothing
        '
        'Chassis
        '
        Me.Chassis.Amc = 6
        Me.Chassis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chassis.Appearance.Options.UseFont = True
        Me.Chassis.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Chassis.DmsDataControl = Nothing
        Me.Chassis.IsModified = False
        Me.Chassis.IsSage = False
        Me.Chassis.Location = New System.Drawing.Point(455, 116)
        Me.Chassis.MultiLine = False
        Me.Chassis.MultiLineSeperator = "ü"
        Me.Chassis.Name = "Chassis"
        Me.Chassis.Password = False
        Me.Chassis.RecordName = "VistaRec"
        Me.Chassis.SelectionStart = 0
        Me.Chassis.Size = New System.Drawing.Size(239, 24)
        Me.Chassis.Svmc = 0
        Me.Chassis.TabIndex = 37
        Me.Chassis.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.Chassis.Vmc = 0
        '
        'Status
        '
        Me.Status.Amc = 7
        Me.Status.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Appearance.Options.UseFont = True
        Me.Status.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Status.DmsDataControl = Nothing
        Me.Status.IsModified = False
        Me.Status.IsSage = False
        Me.Status.Location = New System.Drawing.Point(455, 86)
        Me.Status.MultiLine = False
        Me.Status.MultiLineSeperator = "ü"
        Me.Status.Name = "Status"
        Me.Status.Password = False
        Me.Status.RecordName = "VistaRec"
        Me.Status.SelectionStart = 0
        Me.Status.Size = New System.Drawing.Size(239, 24)
        Me.Status.Svmc = 0
        Me.Status.TabIndex = 38
        Me.Status.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.Status.Vmc = 0
        '
        'LabelStatus
        '
        Me.LabelStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelStatus.ImageAlign = Nothing
        Me.LabelStatus.Location = New System.Drawing.Point(347, 86)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(31, 13)
        Me.LabelStatus.TabIndex = 39
        Me.LabelStatus.Text = "Status"
        Me.LabelStatus.TextAlign = Nothing
        '
        'LabelStockNo
        '
        Me.LabelStockNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelStockNo.ImageAlign = Nothing
        Me.LabelStockNo.Location = New System.Drawing.Point(612, 24)
        Me.LabelStockNo.Name = "LabelStockNo"
        Me.LabelStockNo.Size = New System.Drawing.Size(46, 13)
        Me.LabelStockNo.TabIndex = 40
        Me.LabelStockNo.Text = "Stock No."
        Me.LabelStockNo.TextAlign = Nothing
        '
        'StockNo
        '
        Me.StockNo.Amc = 65
        Me.StockNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockNo.Appearance.Options.UseFont = True
        Me.StockNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StockNo.DmsDataControl = Nothing
        Me.StockNo.IsModified = False
        Me.StockNo.IsSage = False
        Me.StockNo.Location = New System.Drawing.Point(702, 24)
        Me.StockNo.MultiLine = False
        Me.StockNo.MultiLineSeperator = "ü"
        Me.StockNo.Name = "StockNo"
        Me.StockNo.Password = False
        Me.StockNo.RecordName = "VistaRec"
        Me.StockNo.SelectionStart = 0
        Me.StockNo.Size = New System.Drawing.Size(86, 24)
        Me.StockNo.Svmc = 0
        Me.StockNo.TabIndex = 41
        Me.StockNo.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.StockNo.Vmc = 0
        '
        'GotoStockNo
        '
        Me.GotoStockNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GotoStockNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GotoStockNo.Appearance.Options.UseFont = True
        Me.GotoStockNo.DefaultButton = False
        Me.GotoStockNo.Enabled = False
        Me.GotoStockNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoStockNo.Location = New System.Drawing.Point(575, 664)
        Me.GotoStockNo.Name = "GotoStockNo"
        Me.GotoStockNo.Size = New System.Drawing.Size(75, 23)
        Me.GotoStockNo.TabIndex = 42
        Me.GotoStockNo.Text = "View Vehicle"
        Me.GotoStockNo.UseVisualStyleBackColor = False
        Me.GotoStockNo.Visible = False
        '
        'LabelOrbitLastHoldReason
        '
        Me.LabelOrbitLastHoldReason.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOrbitLastHoldReason.ImageAlign = Nothing
        Me.LabelOrbitLastHoldReason.Location = New System.Drawing.Point(34, 446)
        Me.LabelOrbitLastHoldReason.Name = "LabelOrbitLastHoldReason"
        Me.LabelOrbitLastHoldReason.Size = New System.Drawing.Size(103, 13)
        Me.LabelOrbitLastHoldReason.TabIndex = 43
        Me.LabelOrbitLastHoldReason.Text = "Orbit last hold reason"
        Me.LabelOrbitLastHoldReason.TextAlign = Nothing
        '
        'LabelOrbitLastHoldEndDate
        '
        Me.LabelOrbitLastHoldEndDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabelOrbitLastHoldEndDate.ImageAlign = Nothing
        Me.LabelOrbitLastHoldEndDate.Location = New System.Drawing.Point(34, 476)
        Me.LabelOrbitLastHoldEndDate.Name = "LabelOrbitLastHoldEndDate"
        Me.LabelOrbitLastHoldEndDate.Size = New System.Drawing.Size(113, 13)
        Me.LabelOrbitLastHoldEndDate.TabIndex = 44
        Me.LabelOrbitLastHoldEndDate.Text = "Orbit last hold end date"
        Me.LabelOrbitLastHoldEndDate.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 26
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(204, 446)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "VistaRec"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(174, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 45
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 27
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(204, 476)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "VistaRec"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(99, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 46
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(34, 543)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(27, 13)
        Me.DmsLabel1.TabIndex = 47
        Me.DmsLabel1.Text = "WLTP"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(34, 562)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel2.TabIndex = 48
        Me.DmsLabel2.Text = "Global Sales Type"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 70
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(124, 562)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "VistaRec"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 49
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox3.Vmc = 2
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(34, 592)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel3.TabIndex = 50
        Me.DmsLabel3.Text = "NEDC Co2 Comd"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(347, 652)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(56, 13)
        Me.DmsLabel4.TabIndex = 51
        Me.DmsLabel4.Text = "Co2 Overall"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(189, 562)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(41, 13)
        Me.DmsLabel5.TabIndex = 52
        Me.DmsLabel5.Text = "Co2 Low"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(189, 592)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel6.TabIndex = 53
        Me.DmsLabel6.Text = "Co2 Medium"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(189, 622)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(43, 13)
        Me.DmsLabel7.TabIndex = 54
        Me.DmsLabel7.Text = "Co2 High"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 70
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(124, 592)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "VistaRec"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 55
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox4.Vmc = 3
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 70
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(430, 652)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "VistaRec"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 56
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox5.Vmc = 4
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 70
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(267, 562)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "VistaRec"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 57
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox6.Vmc = 5
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 70
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(267, 592)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "VistaRec"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 58
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox7.Vmc = 6
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 70
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(267, 622)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "VistaRec"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 59
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox8.Vmc = 7
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(189, 652)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel8.TabIndex = 60
        Me.DmsLabel8.Text = "Co2 Extra High"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 70
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(267, 652)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "VistaRec"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 61
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox9.Vmc = 8
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(347, 562)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(49, 13)
        Me.DmsLabel9.TabIndex = 62
        Me.DmsLabel9.Text = "Co2 Comp"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 70
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(430, 562)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "VistaRec"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 63
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox10.Vmc = 9
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(347, 592)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(51, 13)
        Me.DmsLabel10.TabIndex = 64
        Me.DmsLabel10.Text = "Co2 Urban"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 70
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(430, 592)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "VistaRec"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 65
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox11.Vmc = 10
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(347, 622)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(80, 13)
        Me.DmsLabel11.TabIndex = 66
        Me.DmsLabel11.Text = "Co2 Extra Urban"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 70
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(430, 622)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "VistaRec"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 67
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox12.Vmc = 11
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(507, 562)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(49, 13)
        Me.DmsLabel12.TabIndex = 68
        Me.DmsLabel12.Text = "FE Overall"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(507, 592)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(34, 13)
        Me.DmsLabel13.TabIndex = 69
        Me.DmsLabel13.Text = "FE Low"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(507, 622)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(51, 13)
        Me.DmsLabel14.TabIndex = 70
        Me.DmsLabel14.Text = "FE Medium"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(649, 562)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel15.TabIndex = 71
        Me.DmsLabel15.Text = "FE High"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(649, 592)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel16.TabIndex = 72
        Me.DmsLabel16.Text = "FE Extra High"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsLabel17
        '
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(649, 622)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(77, 13)
        Me.DmsLabel17.TabIndex = 73
        Me.DmsLabel17.Text = "Mass Run Order"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 71
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(575, 562)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "VistaRec"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 74
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox13.Vmc = 2
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 71
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(575, 592)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "VistaRec"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 75
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox14.Vmc = 3
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 71
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(575, 622)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "VistaRec"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 76
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox15.Vmc = 4
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 71
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(732, 562)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "VistaRec"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 77
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox16.Vmc = 5
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 71
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(732, 592)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "VistaRec"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 78
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox17.Vmc = 6
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 71
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(732, 622)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "VistaRec"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 79
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox18.Vmc = 7
        '
        'DmsLabel18
        '
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(331, 24)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(108, 13)
        Me.DmsLabel18.TabIndex = 80
        Me.DmsLabel18.Text = "Receiving Dealer Code"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 73
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(455, 24)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "VistaRec"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(111, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 81
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox19.Vmc = 6
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(34, 506)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(112, 13)
        Me.DmsLabel19.TabIndex = 82
        Me.DmsLabel19.Text = "Order cancellation date"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 74
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(204, 506)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "VistaRec"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(99, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 83
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox20.Vmc = 1
        '
        'DmsLabel20
        '
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(347, 146)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(92, 13)
        Me.DmsLabel20.TabIndex = 84
        Me.DmsLabel20.Text = "Special option code"
        Me.DmsLabel20.TextAlign = Nothing
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 75
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(455, 146)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "VistaRec"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 85
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.dataChar
        Me.DmsTextBox21.Vmc = 1
        '
        'frmFordVistaEnquiry
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(847, 726)
        Me.Controls.Add(Me.DmsTextBox21)
        Me.Controls.Add(Me.DmsLabel20)
        Me.Controls.Add(Me.DmsTextBox20)
        Me.Controls.Add(Me.DmsLabel19)
        Me.Controls.Add(Me.DmsTextBox19)
        Me.Controls.Add(Me.DmsLabel18)
        Me.Controls.Add(Me.DmsTextBox18)
        Me.Controls.Add(Me.DmsTextBox17)
        Me.Controls.Add(Me.DmsTextBox16)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.DmsLabel17)
        Me.Controls.Add(Me.DmsLabel16)
        Me.Controls.Add(Me.DmsLabel15)
        Me.Controls.Add(Me.DmsLabel14)
        Me.Controls.Add(Me.DmsLabel13)
        Me.Controls.Add(Me.DmsLabel12)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.DmsLabel11)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.DmsLabel10)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.DmsLabel9)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.DmsLabel8)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.LabelOrbitLastHoldEndDate)
        Me.Controls.Add(Me.LabelOrbitLastHoldReason)
        Me.Controls.Add(Me.GotoStockNo)
        Me.Controls.Add(Me.StockNo)
        Me.Controls.Add(Me.LabelStockNo)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Chassis)
        Me.Controls.Add(Me.LabelChassis)
        Me.Controls.Add(Me.VehicleDetails)
        Me.Controls.Add(Me.LabelVehicleDetails)
        Me.Controls.Add(Me.VehicleEntityCode)
        Me.Controls.Add(Me.LabelVehicleEntityCode)
        Me.Controls.Add(Me.DirectDeliveryIn)
        Me.Controls.Add(Me.LabelDirectDeliveryIn)
        Me.Controls.Add(Me.DealerDeliveryDate)
        Me.Controls.Add(Me.LabelDealerDeliveryDate)
        Me.Controls.Add(Me.EstimatedArrivalDate)
        Me.Controls.Add(Me.GateReleaseDate)
        Me.Controls.Add(Me.LabelEstimatedArrivalDate)
        Me.Controls.Add(Me.LabelGateReleaseDate)
        Me.Controls.Add(Me.DelayEndDate)
        Me.Controls.Add(Me.LabelDelayEndDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DelayReason)
        Me.Controls.Add(Me.LabelDelayReason)
        Me.Controls.Add(Me.AssemblyOffLineDate)
        Me.Controls.Add(Me.LabelAssemblyOffLineDate)
        Me.Controls.Add(Me.DateVehicleSegmented)
        Me.Controls.Add(Me.LabelDateVehicleSegmented)
        Me.Controls.Add(Me.PlannedBuildDateSegmentation)
        Me.Controls.Add(Me.LabelPlannedBuildDateSegmentation)
        Me.Controls.Add(Me.PlannedBuildDateSchedule)
        Me.Controls.Add(Me.LabelPlannedBuildDateSchedule)
        Me.Controls.Add(Me.DateVehicleScheduled)
        Me.Controls.Add(Me.LabelDateVehicleScheduled)
        Me.Controls.Add(Me.DealerOrderDate)
        Me.Controls.Add(Me.DealerOrderNumber)
        Me.Controls.Add(Me.LabelDealerOrderDate)
        Me.Controls.Add(Me.LabelOrderNumber)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordVistaEnquiry"
        Me.Text = "Ford VISTA details"
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelOrderNumber, 0)
        Me.Controls.SetChildIndex(Me.LabelDealerOrderDate, 0)
        Me.Controls.SetChildIndex(Me.DealerOrderNumber, 0)
        Me.Controls.SetChildIndex(Me.DealerOrderDate, 0)
        Me.Controls.SetChildIndex(Me.LabelDateVehicleScheduled, 0)
        Me.Controls.SetChildIndex(Me.DateVehicleScheduled, 0)
        Me.Controls.SetChildIndex(Me.LabelPlannedBuildDateSchedule, 0)
        Me.Controls.SetChildIndex(Me.PlannedBuildDateSchedule, 0)
        Me.Controls.SetChildIndex(Me.LabelPlannedBuildDateSegmentation, 0)
        Me.Controls.SetChildIndex(Me.PlannedBuildDateSegmentation, 0)
        Me.Controls.SetChildIndex(Me.LabelDateVehicleSegmented, 0)
        Me.Controls.SetChildIndex(Me.DateVehicleSegmented, 0)
        Me.Controls.SetChildIndex(Me.LabelAssemblyOffLineDate, 0)
        Me.Controls.SetChildIndex(Me.AssemblyOffLineDate, 0)
        Me.Controls.SetChildIndex(Me.LabelDelayReason, 0)
        Me.Controls.SetChildIndex(Me.DelayReason, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.LabelDelayEndDate, 0)
        Me.Controls.SetChildIndex(Me.DelayEndDate, 0)
        Me.Controls.SetChildIndex(Me.LabelGateReleaseDate, 0)
        Me.Controls.SetChildIndex(Me.LabelEstimatedArrivalDate, 0)
        Me.Controls.SetChildIndex(Me.GateReleaseDate, 0)
        Me.Controls.SetChildIndex(Me.EstimatedArrivalDate, 0)
        Me.Controls.SetChildIndex(Me.LabelDealerDeliveryDate, 0)
        Me.Controls.SetChildIndex(Me.DealerDeliveryDate, 0)
        Me.Controls.SetChildIndex(Me.LabelDirectDeliveryIn, 0)
        Me.Controls.SetChildIndex(Me.DirectDeliveryIn, 0)
        Me.Controls.SetChildIndex(Me.LabelVehicleEntityCode, 0)
        Me.Controls.SetChildIndex(Me.VehicleEntityCode, 0)
        Me.Controls.SetChildIndex(Me.LabelVehicleDetails, 0)
        Me.Controls.SetChildIndex(Me.VehicleDetails, 0)
        Me.Controls.SetChildIndex(Me.LabelChassis, 0)
        Me.Controls.SetChildIndex(Me.Chassis, 0)
        Me.Controls.SetChildIndex(Me.Status, 0)
        Me.Controls.SetChildIndex(Me.LabelStatus, 0)
        Me.Controls.SetChildIndex(Me.LabelStockNo, 0)
        Me.Controls.SetChildIndex(Me.StockNo, 0)
        Me.Controls.SetChildIndex(Me.GotoStockNo, 0)
        Me.Controls.SetChildIndex(Me.LabelOrbitLastHoldReason, 0)
        Me.Controls.SetChildIndex(Me.LabelOrbitLastHoldEndDate, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel12, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel13, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel14, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel15, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel16, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel17, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox17, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox18, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel18, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox19, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel19, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox20, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel20, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox21, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelOrderNumber As DorleVo.DmsLabel
    Friend WithEvents LabelDealerOrderDate As DorleVo.DmsLabel
    Friend WithEvents DealerOrderNumber As DorleVo.DmsTextBox
    Friend WithEvents DealerOrderDate As DorleVo.DmsTextBox
    Friend WithEvents LabelDateVehicleScheduled As DorleVo.DmsLabel
    Friend WithEvents DateVehicleScheduled As DorleVo.DmsTextBox
    Friend WithEvents LabelPlannedBuildDateSchedule As DorleVo.DmsLabel
    Friend WithEvents PlannedBuildDateSchedule As DorleVo.DmsTextBox
    Friend WithEvents LabelPlannedBuildDateSegmentation As DorleVo.DmsLabel
    Friend WithEvents PlannedBuildDateSegmentation As DorleVo.DmsTextBox
    Friend WithEvents LabelDateVehicleSegmented As DorleVo.DmsLabel
    Friend WithEvents DateVehicleSegmented As DorleVo.DmsTextBox
    Friend WithEvents LabelAssemblyOffLineDate As DorleVo.DmsLabel
    Friend WithEvents AssemblyOffLineDate As DorleVo.DmsTextBox
    Friend WithEvents LabelDelayReason As DorleVo.DmsLabel
    Friend WithEvents DelayReason As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents LabelDelayEndDate As DorleVo.DmsLabel
    Friend WithEvents DelayEndDate As DorleVo.DmsTextBox
    Friend WithEvents LabelGateReleaseDate As DorleVo.DmsLabel
    Friend WithEvents LabelEstimatedArrivalDate As DorleVo.DmsLabel
    Friend WithEvents GateReleaseDate As DorleVo.DmsTextBox
    Friend WithEvents EstimatedArrivalDate As DorleVo.DmsTextBox
    Friend WithEvents LabelDealerDeliveryDate As DorleVo.DmsLabel
    Friend WithEvents DealerDeliveryDate As DorleVo.DmsTextBox
    Friend WithEvents LabelDirectDeliveryIn As DorleVo.DmsLabel
    Friend WithEvents DirectDeliveryIn As DorleVo.DmsTextBox
    Friend WithEvents LabelVehicleEntityCode As DorleVo.DmsLabel
    Friend WithEvents VehicleEntityCode As DorleVo.DmsTextBox
    Friend WithEvents LabelVehicleDetails As DorleVo.DmsLabel
    Friend WithEvents VehicleDetails As DorleVo.DmsTextBox
    Friend WithEvents LabelChassis As DorleVo.DmsLabel
    Friend WithEvents Chassis As DorleVo.DmsTextBox
    Friend WithEvents Status As DorleVo.DmsTextBox
    Friend WithEvents LabelStatus As DorleVo.DmsLabel
    Friend WithEvents LabelStockNo As DorleVo.DmsLabel
    Friend WithEvents StockNo As DorleVo.DmsTextBox
    Friend WithEvents GotoStockNo As DorleVo.DmsButton
    Friend WithEvents LabelOrbitLastHoldReason As DorleVo.DmsLabel
    Friend WithEvents LabelOrbitLastHoldEndDate As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel14 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel15 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel16 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
End Class
