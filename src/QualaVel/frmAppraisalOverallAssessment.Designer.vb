Partial Class frmAppraisalOverallAssessment
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gbOverallAssessment As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As DorleVo.DmsLabel
    Friend WithEvents Label46 As DorleVo.DmsLabel
    Friend WithEvents Label45 As DorleVo.DmsLabel
    Friend WithEvents Label42 As DorleVo.DmsLabel
    Friend WithEvents pnlCondInt As System.Windows.Forms.Panel
    Friend WithEvents rbIntBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbIntPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbIntAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbIntGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbIntEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label55 As DorleVo.DmsLabel
    Friend WithEvents pnlCondElec As System.Windows.Forms.Panel
    Friend WithEvents rbEleBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbElePoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbEleAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbEleGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbEleEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label54 As DorleVo.DmsLabel
    Friend WithEvents pnlCondSusp As System.Windows.Forms.Panel
    Friend WithEvents rbSuspBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbSuspPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbSuspAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbSuspGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbSuspEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label53 As DorleVo.DmsLabel
    Friend WithEvents pnlCondTyres As System.Windows.Forms.Panel
    Friend WithEvents rbTyreBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbTyrePoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbTyreAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbTyreGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbTyreEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label52 As DorleVo.DmsLabel
    Friend WithEvents pnlCondBrk As System.Windows.Forms.Panel
    Friend WithEvents rbBrkBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrkPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrkAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrkGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbBrkEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label51 As DorleVo.DmsLabel
    Friend WithEvents pnlCondExh As System.Windows.Forms.Panel
    Friend WithEvents rbExhBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbExhPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbExhAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbExhGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbExhExcl As System.Windows.Forms.RadioButton
    Friend WithEvents Label50 As DorleVo.DmsLabel
    Friend WithEvents pnlCondTrans As System.Windows.Forms.Panel
    Friend WithEvents rbTransBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbTransPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbTransAve As System.Windows.Forms.RadioButton
    Friend WithEvents rbTransGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbTransEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label49 As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents pnlCondEng As System.Windows.Forms.Panel
    Friend WithEvents rbEngCondBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngCondPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngCondAvg As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngConGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngConExc As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisalOverallAssessment))
        Me.gbOverallAssessment = New System.Windows.Forms.GroupBox
        Me.Label66 = New DorleVo.DmsLabel
        Me.Label46 = New DorleVo.DmsLabel
        Me.Label45 = New DorleVo.DmsLabel
        Me.Label42 = New DorleVo.DmsLabel
        Me.pnlCondInt = New System.Windows.Forms.Panel
        Me.rbIntBad = New System.Windows.Forms.RadioButton
        Me.rbIntPoor = New System.Windows.Forms.RadioButton
        Me.rbIntAve = New System.Windows.Forms.RadioButton
        Me.rbIntGood = New System.Windows.Forms.RadioButton
        Me.rbIntEx = New System.Windows.Forms.RadioButton
        Me.Label55 = New DorleVo.DmsLabel
        Me.pnlCondElec = New System.Windows.Forms.Panel
        Me.rbEleBad = New System.Windows.Forms.RadioButton
        Me.rbElePoor = New System.Windows.Forms.RadioButton
        Me.rbEleAve = New System.Windows.Forms.RadioButton
        Me.rbEleGood = New System.Windows.Forms.RadioButton
        Me.rbEleEx = New System.Windows.Forms.RadioButton
        Me.Label54 = New DorleVo.DmsLabel
        Me.pnlCondSusp = New System.Windows.Forms.Panel
        Me.rbSuspBad = New System.Windows.Forms.RadioButton
        Me.rbSuspPoor = New System.Windows.Forms.RadioButton
        Me.rbSuspAve = New System.Windows.Forms.RadioButton
        Me.rbSuspGood = New System.Windows.Forms.RadioButton
        Me.rbSuspEx = New System.Windows.Forms.RadioButton
        Me.Label53 = New DorleVo.DmsLabel
        Me.pnlCondTyres = New System.Windows.Forms.Panel
        Me.rbTyreBad = New System.Windows.Forms.RadioButton
        Me.rbTyrePoor = New System.Windows.Forms.RadioButton
        Me.rbTyreAve = New System.Windows.Forms.RadioButton
        Me.rbTyreGood = New System.Windows.Forms.RadioButton
        Me.rbTyreEx = New System.Windows.Forms.RadioButton
        Me.Label52 = New DorleVo.DmsLabel
        Me.pnlCondBrk = New System.Windows.Forms.Panel
        Me.rbBrkBad = New System.Windows.Forms.RadioButton
        Me.rbBrkPoor = New System.Windows.Forms.RadioButton
        Me.rbBrkAve = New System.Windows.Forms.RadioButton
        Me.rbBrkGood = New System.Windows.Forms.RadioButton
        Me.rbBrkEx = New System.Windows.Forms.RadioButton
        Me.Label51 = New DorleVo.DmsLabel
        Me.pnlCondExh = New System.Windows.Forms.Panel
        Me.rbExhBad = New System.Windows.Forms.RadioButton
        Me.rbExhPoor = New System.Windows.Forms.RadioButton
        Me.rbExhAve = New System.Windows.Forms.RadioButton
        Me.rbExhGood = New System.Windows.Forms.RadioButton
        Me.rbExhExcl = New System.Windows.Forms.RadioButton
        Me.Label50 = New DorleVo.DmsLabel
        Me.pnlCondTrans = New System.Windows.Forms.Panel
        Me.rbTransBad = New System.Windows.Forms.RadioButton
        Me.rbTransPoor = New System.Windows.Forms.RadioButton
        Me.rbTransAve = New System.Windows.Forms.RadioButton
        Me.rbTransGood = New System.Windows.Forms.RadioButton
        Me.rbTransEx = New System.Windows.Forms.RadioButton
        Me.Label49 = New DorleVo.DmsLabel
        Me.Label29 = New DorleVo.DmsLabel
        Me.pnlCondEng = New System.Windows.Forms.Panel
        Me.rbEngCondBad = New System.Windows.Forms.RadioButton
        Me.rbEngCondPoor = New System.Windows.Forms.RadioButton
        Me.rbEngCondAvg = New System.Windows.Forms.RadioButton
        Me.rbEngConGood = New System.Windows.Forms.RadioButton
        Me.rbEngConExc = New System.Windows.Forms.RadioButton
        Me.Label27 = New DorleVo.DmsLabel
        Me.gbOverallAssessment.SuspendLayout()
        Me.pnlCondInt.SuspendLayout()
        Me.pnlCondElec.SuspendLayout()
        Me.pnlCondSusp.SuspendLayout()
        Me.pnlCondTyres.SuspendLayout()
        Me.pnlCondBrk.SuspendLayout()
        Me.pnlCondExh.SuspendLayout()
        Me.pnlCondTrans.SuspendLayout()
        Me.pnlCondEng.SuspendLayout()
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
        'gbOverallAssessment
        '
        Me.gbOverallAssessment.Controls.Add(Me.Label66)
        Me.gbOverallAssessment.Controls.Add(Me.Label46)
        Me.gbOverallAssessment.Controls.Add(Me.Label45)
        Me.gbOverallAssessment.Controls.Add(Me.Label42)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondInt)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondElec)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondSusp)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondTyres)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondBrk)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondExh)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondTrans)
        Me.gbOverallAssessment.Controls.Add(Me.Label29)
        Me.gbOverallAssessment.Controls.Add(Me.pnlCondEng)
        Me.gbOverallAssessment.Location = New System.Drawing.Point(8, 8)
        Me.gbOverallAssessment.Name = "gbOverallAssessment"
        Me.gbOverallAssessment.Size = New System.Drawing.Size(536, 384)
        Me.gbOverallAssessment.TabIndex = 59
        Me.gbOverallAssessment.TabStop = False
        Me.gbOverallAssessment.Text = "Overall Assessment"
        '
        'Label66
        '
        Me.Label66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Appearance.Options.UseFont = True
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.ImageAlign = Nothing
        Me.Label66.Location = New System.Drawing.Point(440, 24)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 13)
        Me.Label66.TabIndex = 105
        Me.Label66.Text = "Bad"
        Me.Label66.TextAlign = "MiddleCenter"
        '
        'Label46
        '
        Me.Label46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Appearance.Options.UseFont = True
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(368, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 13)
        Me.Label46.TabIndex = 104
        Me.Label46.Text = "Poor"
        Me.Label46.TextAlign = "MiddleCenter"
        '
        'Label45
        '
        Me.Label45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Appearance.Options.UseFont = True
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ImageAlign = Nothing
        Me.Label45.Location = New System.Drawing.Point(208, 24)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 13)
        Me.Label45.TabIndex = 103
        Me.Label45.Text = "Good"
        Me.Label45.TextAlign = "MiddleCenter"
        '
        'Label42
        '
        Me.Label42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Appearance.Options.UseFont = True
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(128, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "Excellent"
        Me.Label42.TextAlign = "MiddleCenter"
        '
        'pnlCondInt
        '
        Me.pnlCondInt.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondInt.Controls.Add(Me.rbIntBad)
        Me.pnlCondInt.Controls.Add(Me.rbIntPoor)
        Me.pnlCondInt.Controls.Add(Me.rbIntAve)
        Me.pnlCondInt.Controls.Add(Me.rbIntGood)
        Me.pnlCondInt.Controls.Add(Me.rbIntEx)
        Me.pnlCondInt.Controls.Add(Me.Label55)
        Me.pnlCondInt.Location = New System.Drawing.Point(16, 328)
        Me.pnlCondInt.Name = "pnlCondInt"
        Me.pnlCondInt.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondInt.TabIndex = 101
        '
        'rbIntBad
        '
        Me.rbIntBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntBad.Location = New System.Drawing.Point(456, 0)
        Me.rbIntBad.Name = "rbIntBad"
        Me.rbIntBad.Size = New System.Drawing.Size(29, 37)
        Me.rbIntBad.TabIndex = 79
        Me.rbIntBad.Tag = "5"
        '
        'rbIntPoor
        '
        Me.rbIntPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbIntPoor.Name = "rbIntPoor"
        Me.rbIntPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbIntPoor.TabIndex = 78
        Me.rbIntPoor.Tag = "4"
        '
        'rbIntAve
        '
        Me.rbIntAve.Checked = True
        Me.rbIntAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntAve.Location = New System.Drawing.Point(304, 0)
        Me.rbIntAve.Name = "rbIntAve"
        Me.rbIntAve.Size = New System.Drawing.Size(29, 37)
        Me.rbIntAve.TabIndex = 77
        Me.rbIntAve.TabStop = True
        Me.rbIntAve.Tag = "3"
        '
        'rbIntGood
        '
        Me.rbIntGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntGood.Location = New System.Drawing.Point(224, 0)
        Me.rbIntGood.Name = "rbIntGood"
        Me.rbIntGood.Size = New System.Drawing.Size(28, 37)
        Me.rbIntGood.TabIndex = 76
        Me.rbIntGood.Tag = "2"
        '
        'rbIntEx
        '
        Me.rbIntEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbIntEx.Location = New System.Drawing.Point(136, 0)
        Me.rbIntEx.Name = "rbIntEx"
        Me.rbIntEx.Size = New System.Drawing.Size(27, 37)
        Me.rbIntEx.TabIndex = 75
        Me.rbIntEx.Tag = "1"
        '
        'Label55
        '
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(8, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Interior:"
        Me.Label55.TextAlign = Nothing
        '
        'pnlCondElec
        '
        Me.pnlCondElec.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondElec.Controls.Add(Me.rbEleBad)
        Me.pnlCondElec.Controls.Add(Me.rbElePoor)
        Me.pnlCondElec.Controls.Add(Me.rbEleAve)
        Me.pnlCondElec.Controls.Add(Me.rbEleGood)
        Me.pnlCondElec.Controls.Add(Me.rbEleEx)
        Me.pnlCondElec.Controls.Add(Me.Label54)
        Me.pnlCondElec.Location = New System.Drawing.Point(16, 288)
        Me.pnlCondElec.Name = "pnlCondElec"
        Me.pnlCondElec.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondElec.TabIndex = 95
        '
        'rbEleBad
        '
        Me.rbEleBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleBad.Location = New System.Drawing.Point(456, 0)
        Me.rbEleBad.Name = "rbEleBad"
        Me.rbEleBad.Size = New System.Drawing.Size(29, 37)
        Me.rbEleBad.TabIndex = 74
        Me.rbEleBad.Tag = "5"
        '
        'rbElePoor
        '
        Me.rbElePoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbElePoor.Location = New System.Drawing.Point(384, 0)
        Me.rbElePoor.Name = "rbElePoor"
        Me.rbElePoor.Size = New System.Drawing.Size(26, 37)
        Me.rbElePoor.TabIndex = 73
        Me.rbElePoor.Tag = "4"
        '
        'rbEleAve
        '
        Me.rbEleAve.Checked = True
        Me.rbEleAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleAve.Location = New System.Drawing.Point(304, 0)
        Me.rbEleAve.Name = "rbEleAve"
        Me.rbEleAve.Size = New System.Drawing.Size(29, 37)
        Me.rbEleAve.TabIndex = 72
        Me.rbEleAve.TabStop = True
        Me.rbEleAve.Tag = "3"
        '
        'rbEleGood
        '
        Me.rbEleGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleGood.Location = New System.Drawing.Point(224, 0)
        Me.rbEleGood.Name = "rbEleGood"
        Me.rbEleGood.Size = New System.Drawing.Size(28, 37)
        Me.rbEleGood.TabIndex = 71
        Me.rbEleGood.Tag = "2"
        '
        'rbEleEx
        '
        Me.rbEleEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEleEx.Location = New System.Drawing.Point(136, 0)
        Me.rbEleEx.Name = "rbEleEx"
        Me.rbEleEx.Size = New System.Drawing.Size(27, 37)
        Me.rbEleEx.TabIndex = 70
        Me.rbEleEx.Tag = "1"
        '
        'Label54
        '
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(8, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Electrics"
        Me.Label54.TextAlign = Nothing
        '
        'pnlCondSusp
        '
        Me.pnlCondSusp.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondSusp.Controls.Add(Me.rbSuspBad)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspPoor)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspAve)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspGood)
        Me.pnlCondSusp.Controls.Add(Me.rbSuspEx)
        Me.pnlCondSusp.Controls.Add(Me.Label53)
        Me.pnlCondSusp.Location = New System.Drawing.Point(16, 248)
        Me.pnlCondSusp.Name = "pnlCondSusp"
        Me.pnlCondSusp.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondSusp.TabIndex = 89
        '
        'rbSuspBad
        '
        Me.rbSuspBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspBad.Location = New System.Drawing.Point(456, 0)
        Me.rbSuspBad.Name = "rbSuspBad"
        Me.rbSuspBad.Size = New System.Drawing.Size(29, 37)
        Me.rbSuspBad.TabIndex = 69
        Me.rbSuspBad.Tag = "5"
        '
        'rbSuspPoor
        '
        Me.rbSuspPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbSuspPoor.Name = "rbSuspPoor"
        Me.rbSuspPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbSuspPoor.TabIndex = 68
        Me.rbSuspPoor.Tag = "4"
        '
        'rbSuspAve
        '
        Me.rbSuspAve.Checked = True
        Me.rbSuspAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspAve.Location = New System.Drawing.Point(304, 0)
        Me.rbSuspAve.Name = "rbSuspAve"
        Me.rbSuspAve.Size = New System.Drawing.Size(29, 37)
        Me.rbSuspAve.TabIndex = 67
        Me.rbSuspAve.TabStop = True
        Me.rbSuspAve.Tag = "3"
        '
        'rbSuspGood
        '
        Me.rbSuspGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspGood.Location = New System.Drawing.Point(224, 0)
        Me.rbSuspGood.Name = "rbSuspGood"
        Me.rbSuspGood.Size = New System.Drawing.Size(28, 37)
        Me.rbSuspGood.TabIndex = 66
        Me.rbSuspGood.Tag = "2"
        '
        'rbSuspEx
        '
        Me.rbSuspEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSuspEx.Location = New System.Drawing.Point(136, 0)
        Me.rbSuspEx.Name = "rbSuspEx"
        Me.rbSuspEx.Size = New System.Drawing.Size(27, 37)
        Me.rbSuspEx.TabIndex = 65
        Me.rbSuspEx.Tag = "1"
        '
        'Label53
        '
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(8, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Suspension"
        Me.Label53.TextAlign = Nothing
        '
        'pnlCondTyres
        '
        Me.pnlCondTyres.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondTyres.Controls.Add(Me.rbTyreBad)
        Me.pnlCondTyres.Controls.Add(Me.rbTyrePoor)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreAve)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreGood)
        Me.pnlCondTyres.Controls.Add(Me.rbTyreEx)
        Me.pnlCondTyres.Controls.Add(Me.Label52)
        Me.pnlCondTyres.Location = New System.Drawing.Point(16, 208)
        Me.pnlCondTyres.Name = "pnlCondTyres"
        Me.pnlCondTyres.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondTyres.TabIndex = 83
        '
        'rbTyreBad
        '
        Me.rbTyreBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreBad.Location = New System.Drawing.Point(456, 0)
        Me.rbTyreBad.Name = "rbTyreBad"
        Me.rbTyreBad.Size = New System.Drawing.Size(29, 37)
        Me.rbTyreBad.TabIndex = 64
        Me.rbTyreBad.Tag = "5"
        '
        'rbTyrePoor
        '
        Me.rbTyrePoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyrePoor.Location = New System.Drawing.Point(384, 0)
        Me.rbTyrePoor.Name = "rbTyrePoor"
        Me.rbTyrePoor.Size = New System.Drawing.Size(26, 37)
        Me.rbTyrePoor.TabIndex = 63
        Me.rbTyrePoor.Tag = "4"
        '
        'rbTyreAve
        '
        Me.rbTyreAve.Checked = True
        Me.rbTyreAve.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbTyreAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreAve.Location = New System.Drawing.Point(304, 0)
        Me.rbTyreAve.Name = "rbTyreAve"
        Me.rbTyreAve.Size = New System.Drawing.Size(29, 37)
        Me.rbTyreAve.TabIndex = 62
        Me.rbTyreAve.TabStop = True
        Me.rbTyreAve.Tag = "3"
        '
        'rbTyreGood
        '
        Me.rbTyreGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreGood.Location = New System.Drawing.Point(224, 0)
        Me.rbTyreGood.Name = "rbTyreGood"
        Me.rbTyreGood.Size = New System.Drawing.Size(28, 37)
        Me.rbTyreGood.TabIndex = 61
        Me.rbTyreGood.Tag = "2"
        '
        'rbTyreEx
        '
        Me.rbTyreEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTyreEx.Location = New System.Drawing.Point(136, 0)
        Me.rbTyreEx.Name = "rbTyreEx"
        Me.rbTyreEx.Size = New System.Drawing.Size(27, 37)
        Me.rbTyreEx.TabIndex = 60
        Me.rbTyreEx.Tag = "1"
        '
        'Label52
        '
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Tyres"
        Me.Label52.TextAlign = Nothing
        '
        'pnlCondBrk
        '
        Me.pnlCondBrk.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondBrk.Controls.Add(Me.rbBrkBad)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkPoor)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkAve)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkGood)
        Me.pnlCondBrk.Controls.Add(Me.rbBrkEx)
        Me.pnlCondBrk.Controls.Add(Me.Label51)
        Me.pnlCondBrk.Location = New System.Drawing.Point(16, 168)
        Me.pnlCondBrk.Name = "pnlCondBrk"
        Me.pnlCondBrk.Size = New System.Drawing.Size(504, 38)
        Me.pnlCondBrk.TabIndex = 77
        '
        'rbBrkBad
        '
        Me.rbBrkBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkBad.Location = New System.Drawing.Point(456, 0)
        Me.rbBrkBad.Name = "rbBrkBad"
        Me.rbBrkBad.Size = New System.Drawing.Size(29, 37)
        Me.rbBrkBad.TabIndex = 59
        Me.rbBrkBad.Tag = "5"
        '
        'rbBrkPoor
        '
        Me.rbBrkPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbBrkPoor.Name = "rbBrkPoor"
        Me.rbBrkPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbBrkPoor.TabIndex = 58
        Me.rbBrkPoor.Tag = "4"
        '
        'rbBrkAve
        '
        Me.rbBrkAve.Checked = True
        Me.rbBrkAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkAve.Location = New System.Drawing.Point(304, 0)
        Me.rbBrkAve.Name = "rbBrkAve"
        Me.rbBrkAve.Size = New System.Drawing.Size(29, 37)
        Me.rbBrkAve.TabIndex = 57
        Me.rbBrkAve.TabStop = True
        Me.rbBrkAve.Tag = "3"
        '
        'rbBrkGood
        '
        Me.rbBrkGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkGood.Location = New System.Drawing.Point(224, 0)
        Me.rbBrkGood.Name = "rbBrkGood"
        Me.rbBrkGood.Size = New System.Drawing.Size(28, 37)
        Me.rbBrkGood.TabIndex = 56
        Me.rbBrkGood.Tag = "2"
        '
        'rbBrkEx
        '
        Me.rbBrkEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBrkEx.Location = New System.Drawing.Point(136, 0)
        Me.rbBrkEx.Name = "rbBrkEx"
        Me.rbBrkEx.Size = New System.Drawing.Size(27, 37)
        Me.rbBrkEx.TabIndex = 55
        Me.rbBrkEx.Tag = "1"
        '
        'Label51
        '
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(8, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(32, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Brakes"
        Me.Label51.TextAlign = Nothing
        '
        'pnlCondExh
        '
        Me.pnlCondExh.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondExh.Controls.Add(Me.rbExhBad)
        Me.pnlCondExh.Controls.Add(Me.rbExhPoor)
        Me.pnlCondExh.Controls.Add(Me.rbExhAve)
        Me.pnlCondExh.Controls.Add(Me.rbExhGood)
        Me.pnlCondExh.Controls.Add(Me.rbExhExcl)
        Me.pnlCondExh.Controls.Add(Me.Label50)
        Me.pnlCondExh.Location = New System.Drawing.Point(16, 128)
        Me.pnlCondExh.Name = "pnlCondExh"
        Me.pnlCondExh.Size = New System.Drawing.Size(504, 37)
        Me.pnlCondExh.TabIndex = 71
        '
        'rbExhBad
        '
        Me.rbExhBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhBad.Location = New System.Drawing.Point(456, 0)
        Me.rbExhBad.Name = "rbExhBad"
        Me.rbExhBad.Size = New System.Drawing.Size(29, 37)
        Me.rbExhBad.TabIndex = 54
        Me.rbExhBad.Tag = "5"
        '
        'rbExhPoor
        '
        Me.rbExhPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbExhPoor.Name = "rbExhPoor"
        Me.rbExhPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbExhPoor.TabIndex = 53
        Me.rbExhPoor.Tag = "4"
        '
        'rbExhAve
        '
        Me.rbExhAve.Checked = True
        Me.rbExhAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhAve.Location = New System.Drawing.Point(304, 0)
        Me.rbExhAve.Name = "rbExhAve"
        Me.rbExhAve.Size = New System.Drawing.Size(29, 37)
        Me.rbExhAve.TabIndex = 52
        Me.rbExhAve.TabStop = True
        Me.rbExhAve.Tag = "3"
        '
        'rbExhGood
        '
        Me.rbExhGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhGood.Location = New System.Drawing.Point(224, 0)
        Me.rbExhGood.Name = "rbExhGood"
        Me.rbExhGood.Size = New System.Drawing.Size(28, 37)
        Me.rbExhGood.TabIndex = 51
        Me.rbExhGood.Tag = "2"
        '
        'rbExhExcl
        '
        Me.rbExhExcl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbExhExcl.Location = New System.Drawing.Point(136, 0)
        Me.rbExhExcl.Name = "rbExhExcl"
        Me.rbExhExcl.Size = New System.Drawing.Size(27, 37)
        Me.rbExhExcl.TabIndex = 50
        Me.rbExhExcl.Tag = "1"
        '
        'Label50
        '
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(8, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Exhaust"
        Me.Label50.TextAlign = Nothing
        '
        'pnlCondTrans
        '
        Me.pnlCondTrans.BackColor = System.Drawing.Color.LightYellow
        Me.pnlCondTrans.Controls.Add(Me.rbTransBad)
        Me.pnlCondTrans.Controls.Add(Me.rbTransPoor)
        Me.pnlCondTrans.Controls.Add(Me.rbTransAve)
        Me.pnlCondTrans.Controls.Add(Me.rbTransGood)
        Me.pnlCondTrans.Controls.Add(Me.rbTransEx)
        Me.pnlCondTrans.Controls.Add(Me.Label49)
        Me.pnlCondTrans.Location = New System.Drawing.Point(16, 88)
        Me.pnlCondTrans.Name = "pnlCondTrans"
        Me.pnlCondTrans.Size = New System.Drawing.Size(504, 35)
        Me.pnlCondTrans.TabIndex = 65
        '
        'rbTransBad
        '
        Me.rbTransBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransBad.Location = New System.Drawing.Point(456, 0)
        Me.rbTransBad.Name = "rbTransBad"
        Me.rbTransBad.Size = New System.Drawing.Size(29, 37)
        Me.rbTransBad.TabIndex = 49
        Me.rbTransBad.Tag = "5"
        '
        'rbTransPoor
        '
        Me.rbTransPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbTransPoor.Name = "rbTransPoor"
        Me.rbTransPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbTransPoor.TabIndex = 48
        Me.rbTransPoor.Tag = "4"
        '
        'rbTransAve
        '
        Me.rbTransAve.Checked = True
        Me.rbTransAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransAve.Location = New System.Drawing.Point(304, 0)
        Me.rbTransAve.Name = "rbTransAve"
        Me.rbTransAve.Size = New System.Drawing.Size(29, 37)
        Me.rbTransAve.TabIndex = 47
        Me.rbTransAve.TabStop = True
        Me.rbTransAve.Tag = "3"
        '
        'rbTransGood
        '
        Me.rbTransGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransGood.Location = New System.Drawing.Point(224, 0)
        Me.rbTransGood.Name = "rbTransGood"
        Me.rbTransGood.Size = New System.Drawing.Size(28, 37)
        Me.rbTransGood.TabIndex = 46
        Me.rbTransGood.Tag = "2"
        '
        'rbTransEx
        '
        Me.rbTransEx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTransEx.Location = New System.Drawing.Point(136, 0)
        Me.rbTransEx.Name = "rbTransEx"
        Me.rbTransEx.Size = New System.Drawing.Size(27, 37)
        Me.rbTransEx.TabIndex = 45
        Me.rbTransEx.Tag = "1"
        '
        'Label49
        '
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(8, 9)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Transmission"
        Me.Label49.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Appearance.Options.UseFont = True
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(288, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Average"
        Me.Label29.TextAlign = "MiddleCenter"
        '
        'pnlCondEng
        '
        Me.pnlCondEng.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlCondEng.Controls.Add(Me.rbEngCondBad)
        Me.pnlCondEng.Controls.Add(Me.rbEngCondPoor)
        Me.pnlCondEng.Controls.Add(Me.rbEngCondAvg)
        Me.pnlCondEng.Controls.Add(Me.rbEngConGood)
        Me.pnlCondEng.Controls.Add(Me.rbEngConExc)
        Me.pnlCondEng.Controls.Add(Me.Label27)
        Me.pnlCondEng.Location = New System.Drawing.Point(16, 48)
        Me.pnlCondEng.Name = "pnlCondEng"
        Me.pnlCondEng.Size = New System.Drawing.Size(504, 35)
        Me.pnlCondEng.TabIndex = 59
        '
        'rbEngCondBad
        '
        Me.rbEngCondBad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondBad.Location = New System.Drawing.Point(456, 3)
        Me.rbEngCondBad.Name = "rbEngCondBad"
        Me.rbEngCondBad.Size = New System.Drawing.Size(29, 36)
        Me.rbEngCondBad.TabIndex = 44
        Me.rbEngCondBad.Tag = "5"
        '
        'rbEngCondPoor
        '
        Me.rbEngCondPoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondPoor.Location = New System.Drawing.Point(384, 0)
        Me.rbEngCondPoor.Name = "rbEngCondPoor"
        Me.rbEngCondPoor.Size = New System.Drawing.Size(26, 37)
        Me.rbEngCondPoor.TabIndex = 43
        Me.rbEngCondPoor.Tag = "4"
        '
        'rbEngCondAvg
        '
        Me.rbEngCondAvg.Checked = True
        Me.rbEngCondAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngCondAvg.Location = New System.Drawing.Point(304, 0)
        Me.rbEngCondAvg.Name = "rbEngCondAvg"
        Me.rbEngCondAvg.Size = New System.Drawing.Size(29, 37)
        Me.rbEngCondAvg.TabIndex = 42
        Me.rbEngCondAvg.TabStop = True
        Me.rbEngCondAvg.Tag = "3"
        '
        'rbEngConGood
        '
        Me.rbEngConGood.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngConGood.Location = New System.Drawing.Point(224, 0)
        Me.rbEngConGood.Name = "rbEngConGood"
        Me.rbEngConGood.Size = New System.Drawing.Size(28, 37)
        Me.rbEngConGood.TabIndex = 41
        Me.rbEngConGood.Tag = "2"
        '
        'rbEngConExc
        '
        Me.rbEngConExc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbEngConExc.Location = New System.Drawing.Point(136, 0)
        Me.rbEngConExc.Name = "rbEngConExc"
        Me.rbEngConExc.Size = New System.Drawing.Size(27, 37)
        Me.rbEngConExc.TabIndex = 40
        Me.rbEngConExc.Tag = "1"
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(8, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Engine:"
        Me.Label27.TextAlign = Nothing
        '
        'frmAppraisalOverallAssessment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(554, 408)
        Me.Controls.Add(Me.gbOverallAssessment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAppraisalOverallAssessment"
        Me.Text = "View Appraisal - Overall Assessment"
        Me.Controls.SetChildIndex(Me.gbOverallAssessment, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.gbOverallAssessment.ResumeLayout(False)
        Me.gbOverallAssessment.PerformLayout()
        Me.pnlCondInt.ResumeLayout(False)
        Me.pnlCondInt.PerformLayout()
        Me.pnlCondElec.ResumeLayout(False)
        Me.pnlCondElec.PerformLayout()
        Me.pnlCondSusp.ResumeLayout(False)
        Me.pnlCondSusp.PerformLayout()
        Me.pnlCondTyres.ResumeLayout(False)
        Me.pnlCondTyres.PerformLayout()
        Me.pnlCondBrk.ResumeLayout(False)
        Me.pnlCondBrk.PerformLayout()
        Me.pnlCondExh.ResumeLayout(False)
        Me.pnlCondExh.PerformLayout()
        Me.pnlCondTrans.ResumeLayout(False)
        Me.pnlCondTrans.PerformLayout()
        Me.pnlCondEng.ResumeLayout(False)
        Me.pnlCondEng.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
