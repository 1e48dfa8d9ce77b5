<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QualaVelVisualInspectionTablet
    Inherits TalvoTia.frmDmsBaseTouch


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
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lvwAnnotation = New System.Windows.Forms.ListView()
        Me.item = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.annotation = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txt = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dmsBtnDelSelected = New DevExpress.XtraEditors.SimpleButton()
        Me.dmsBtnStartOver = New DevExpress.XtraEditors.SimpleButton()
        Me.dmsBtnQuickUndo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmailInsp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSignInspection = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGenInspection = New DorleVo.DmsTextBoxTablet()
        Me.txtCommentOnAnnotation = New DevExpress.XtraEditors.TextEdit()
        Me.pbCar = New System.Windows.Forms.PictureBox()
        CType(Me.txtCommentOnAnnotation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 14.0!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(27, 466)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(246, 25)
        Me.LabelControl13.TabIndex = 120
        Me.LabelControl13.Text = "General Inspection Comments"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 17.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(25, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(135, 31)
        Me.LabelControl1.TabIndex = 121
        Me.LabelControl1.Text = "Vis Inspection"
        '
        'lvwAnnotation
        '
        Me.lvwAnnotation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvwAnnotation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwAnnotation.CheckBoxes = True
        Me.lvwAnnotation.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.item, Me.annotation, Me.txt})
        Me.lvwAnnotation.Font = New System.Drawing.Font("Segoe UI Light", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvwAnnotation.FullRowSelect = True
        Me.lvwAnnotation.HideSelection = False
        Me.lvwAnnotation.Location = New System.Drawing.Point(498, 61)
        Me.lvwAnnotation.Name = "lvwAnnotation"
        Me.lvwAnnotation.Size = New System.Drawing.Size(472, 388)
        Me.lvwAnnotation.TabIndex = 123
        Me.lvwAnnotation.TabStop = False
        Me.lvwAnnotation.UseCompatibleStateImageBehavior = False
        Me.lvwAnnotation.View = System.Windows.Forms.View.Details
        '
        'item
        '
        Me.item.Text = "Item No"
        Me.item.Width = 79
        '
        'annotation
        '
        Me.annotation.Text = "Annotation"
        Me.annotation.Width = 148
        '
        'txt
        '
        Me.txt.Text = "Comments"
        Me.txt.Width = 211
        '
        'dmsBtnDelSelected
        '
        Me.dmsBtnDelSelected.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.dmsBtnDelSelected.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.dmsBtnDelSelected.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.dmsBtnDelSelected.Appearance.Options.UseFont = True
        Me.dmsBtnDelSelected.Appearance.Options.UseForeColor = True
        Me.dmsBtnDelSelected.Location = New System.Drawing.Point(512, 564)
        Me.dmsBtnDelSelected.Name = "dmsBtnDelSelected"
        Me.dmsBtnDelSelected.Size = New System.Drawing.Size(188, 37)
        Me.dmsBtnDelSelected.TabIndex = 125
        Me.dmsBtnDelSelected.Text = "Delete Selected"
        '
        'dmsBtnStartOver
        '
        Me.dmsBtnStartOver.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.dmsBtnStartOver.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.dmsBtnStartOver.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.dmsBtnStartOver.Appearance.Options.UseFont = True
        Me.dmsBtnStartOver.Appearance.Options.UseForeColor = True
        Me.dmsBtnStartOver.Location = New System.Drawing.Point(614, 518)
        Me.dmsBtnStartOver.Name = "dmsBtnStartOver"
        Me.dmsBtnStartOver.Size = New System.Drawing.Size(86, 36)
        Me.dmsBtnStartOver.TabIndex = 126
        Me.dmsBtnStartOver.Text = "Start Over"
        '
        'dmsBtnQuickUndo
        '
        Me.dmsBtnQuickUndo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.dmsBtnQuickUndo.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.dmsBtnQuickUndo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.dmsBtnQuickUndo.Appearance.Options.UseFont = True
        Me.dmsBtnQuickUndo.Appearance.Options.UseForeColor = True
        Me.dmsBtnQuickUndo.Location = New System.Drawing.Point(512, 518)
        Me.dmsBtnQuickUndo.Name = "dmsBtnQuickUndo"
        Me.dmsBtnQuickUndo.Size = New System.Drawing.Size(86, 36)
        Me.dmsBtnQuickUndo.TabIndex = 127
        Me.dmsBtnQuickUndo.Text = "Undo Last"
        '
        'btnEmailInsp
        '
        Me.btnEmailInsp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEmailInsp.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnEmailInsp.Appearance.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btnEmailInsp.Appearance.Options.UseFont = True
        Me.btnEmailInsp.Appearance.Options.UseForeColor = True
        Me.btnEmailInsp.Location = New System.Drawing.Point(263, 563)
        Me.btnEmailInsp.Name = "btnEmailInsp"
        Me.btnEmailInsp.Size = New System.Drawing.Size(194, 36)
        Me.btnEmailInsp.TabIndex = 128
        Me.btnEmailInsp.Text = "Email Inspection Form"
        Me.btnEmailInsp.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Location = New System.Drawing.Point(761, 569)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(194, 36)
        Me.btnSave.TabIndex = 129
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Location = New System.Drawing.Point(761, 521)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(194, 36)
        Me.btnCancel.TabIndex = 130
        Me.btnCancel.Text = "Cancel"
        '
        'btnSignInspection
        '
        Me.btnSignInspection.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSignInspection.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 15.0!)
        Me.btnSignInspection.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSignInspection.Appearance.Options.UseFont = True
        Me.btnSignInspection.Appearance.Options.UseForeColor = True
        Me.btnSignInspection.Location = New System.Drawing.Point(27, 563)
        Me.btnSignInspection.Name = "btnSignInspection"
        Me.btnSignInspection.Size = New System.Drawing.Size(196, 36)
        Me.btnSignInspection.TabIndex = 291
        Me.btnSignInspection.Text = "Sign Inspection"
        Me.btnSignInspection.Visible = False
        '
        'txtGenInspection
        '
        Me.txtGenInspection.Amc = 6
        Me.txtGenInspection.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtGenInspection.DmsDataControl = Nothing
        Me.txtGenInspection.Location = New System.Drawing.Point(27, 501)
        Me.txtGenInspection.Margin = New System.Windows.Forms.Padding(0)
        Me.txtGenInspection.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtGenInspection.Name = "txtGenInspection"
        Me.txtGenInspection.RecordName = "tmp"
        Me.txtGenInspection.SelectionStart = 0
        Me.txtGenInspection.Size = New System.Drawing.Size(432, 38)
        Me.txtGenInspection.Svmc = 0
        Me.txtGenInspection.TabIndex = 290
        Me.txtGenInspection.Type = DorleVo.DmsTextBoxTablet.DataType.Text
        Me.txtGenInspection.Vmc = 0
        '
        'txtCommentOnAnnotation
        '
        Me.txtCommentOnAnnotation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCommentOnAnnotation.Location = New System.Drawing.Point(498, 456)
        Me.txtCommentOnAnnotation.Name = "txtCommentOnAnnotation"
        Me.txtCommentOnAnnotation.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtCommentOnAnnotation.Properties.Appearance.Options.UseFont = True
        Me.txtCommentOnAnnotation.Size = New System.Drawing.Size(472, 38)
        Me.txtCommentOnAnnotation.TabIndex = 293
        Me.txtCommentOnAnnotation.Visible = False
        '
        'pbCar
        '
        Me.pbCar.BackColor = System.Drawing.Color.White
        Me.pbCar.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pbCar.Location = New System.Drawing.Point(27, 61)
        Me.pbCar.Name = "pbCar"
        Me.pbCar.Size = New System.Drawing.Size(430, 388)
        Me.pbCar.TabIndex = 122
        Me.pbCar.TabStop = False
        '
        'QualaVelVisualInspectionTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.txtCommentOnAnnotation)
        Me.Controls.Add(Me.btnSignInspection)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnEmailInsp)
        Me.Controls.Add(Me.dmsBtnQuickUndo)
        Me.Controls.Add(Me.dmsBtnStartOver)
        Me.Controls.Add(Me.dmsBtnDelSelected)
        Me.Controls.Add(Me.lvwAnnotation)
        Me.Controls.Add(Me.pbCar)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtGenInspection)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Name = "QualaVelVisualInspectionTablet"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txtCommentOnAnnotation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtGenInspection As DorleVo.DmsTextBoxTablet
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents pbCar As System.Windows.Forms.PictureBox
    Friend WithEvents lvwAnnotation As System.Windows.Forms.ListView
    Friend WithEvents item As System.Windows.Forms.ColumnHeader
    Friend WithEvents annotation As System.Windows.Forms.ColumnHeader
    Friend WithEvents txt As System.Windows.Forms.ColumnHeader
    Friend WithEvents dmsBtnDelSelected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsBtnStartOver As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dmsBtnQuickUndo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEmailInsp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSignInspection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCommentOnAnnotation As DevExpress.XtraEditors.TextEdit
End Class
