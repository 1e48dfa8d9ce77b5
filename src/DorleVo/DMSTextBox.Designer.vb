Imports Core.Common.ErrorHandler
Imports Core.Common.TaskHelper

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsTextBox
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents btnAITextCorrector As DmsButton
    Friend WithEvents MemoEdit1 As XtraMemoEdit
    Friend WithEvents btnNominalSearch As DmsButton
    Friend WithEvents btnDate As DevExpress.XtraEditors.DateEdit

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MemoEdit1 = New XtraMemoEdit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Left

        Me.MemoEdit1.Location = New System.Drawing.Point(0, 0)
        Me.MemoEdit1.Name = "MemoEdit1"

        Me.MemoEdit1.Properties.AcceptsReturn = False
        Me.MemoEdit1.Properties.Appearance.BackColor = DmsStyleConfig.DMSTEXTBOX_BACKCOLOR
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.MemoEdit1.Properties.Appearance.ForeColor = DmsStyleConfig.DMSTEXTBOX_FORECOLOR
        Me.MemoEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit1.Properties.AppearanceDisabled.ForeColor = DmsStyleConfig.DMSTEXTBOX_FORECOLOR
        Me.MemoEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.MemoEdit1.Properties.AppearanceFocused.ForeColor = DmsStyleConfig.DMSTEXTBOX_FORECOLOR
        Me.MemoEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.MemoEdit1.Properties.AppearanceReadOnly.ForeColor = DmsStyleConfig.DMSTEXTBOX_FORECOLOR
        Me.MemoEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.MemoEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False

        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(177, 26)
        Me.MemoEdit1.TabIndex = 0
        '
        'DmsTextBox
        '
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.btnAITextCorrector)
        Me.Controls.Add(Me.MemoEdit1)
        Me.Name = "DmsTextBox"
        Me.Size = New System.Drawing.Size(310, 26)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
