<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAITextCorrector
    Inherits DorleVo.frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAITextCorrector))
        Me.btnAICorrect = New System.Windows.Forms.Button()
        Me.TextToCorrectLabel = New System.Windows.Forms.Label()
        Me.CorrectedTextLabel = New System.Windows.Forms.Label()
        Me.SaveTextButton = New System.Windows.Forms.Button()
        Me.CancelTextButton = New System.Windows.Forms.Button()
        Me.TextToCorrectTexbox = New DorleVo.DmsTextBox()
        Me.CorrectedTextTextbox = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 424)
        '
        'btnAICorrect
        '
        Me.btnAICorrect.Location = New System.Drawing.Point(315, 189)
        Me.btnAICorrect.Name = "btnAICorrect"
        Me.btnAICorrect.Size = New System.Drawing.Size(146, 38)
        Me.btnAICorrect.TabIndex = 1
        Me.btnAICorrect.Text = "AI Correct"
        Me.btnAICorrect.UseVisualStyleBackColor = True
        '
        'TextToCorrectLabel
        '
        Me.TextToCorrectLabel.AutoSize = True
        Me.TextToCorrectLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextToCorrectLabel.Location = New System.Drawing.Point(80, 27)
        Me.TextToCorrectLabel.Name = "TextToCorrectLabel"
        Me.TextToCorrectLabel.Size = New System.Drawing.Size(95, 13)
        Me.TextToCorrectLabel.TabIndex = 3
        Me.TextToCorrectLabel.Text = "Text To Correct"
        '
        'CorrectedTextLabel
        '
        Me.CorrectedTextLabel.AutoSize = True
        Me.CorrectedTextLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CorrectedTextLabel.Location = New System.Drawing.Point(80, 226)
        Me.CorrectedTextLabel.Name = "CorrectedTextLabel"
        Me.CorrectedTextLabel.Size = New System.Drawing.Size(92, 13)
        Me.CorrectedTextLabel.TabIndex = 5
        Me.CorrectedTextLabel.Text = "Corrected Text"
        '
        'SaveTextButton
        '
        Me.SaveTextButton.Location = New System.Drawing.Point(601, 392)
        Me.SaveTextButton.Name = "SaveTextButton"
        Me.SaveTextButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveTextButton.TabIndex = 6
        Me.SaveTextButton.Text = "Save"
        Me.SaveTextButton.UseVisualStyleBackColor = True
        '
        'CancelTextButton
        '
        Me.CancelTextButton.Location = New System.Drawing.Point(700, 392)
        Me.CancelTextButton.Name = "CancelTextButton"
        Me.CancelTextButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelTextButton.TabIndex = 7
        Me.CancelTextButton.Text = "Cancel"
        Me.CancelTextButton.UseVisualStyleBackColor = True
        '
        'TextToCorrectTexbox
        '
        Me.TextToCorrectTexbox.Amc = 1
        Me.TextToCorrectTexbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TextToCorrectTexbox.DmsDataControl = Nothing
        Me.TextToCorrectTexbox.IsModified = False
        Me.TextToCorrectTexbox.IsSage = False
        Me.TextToCorrectTexbox.Location = New System.Drawing.Point(83, 55)
        Me.TextToCorrectTexbox.MultiLine = False
        Me.TextToCorrectTexbox.MultiLineSeperator = "ü"
        Me.TextToCorrectTexbox.Name = "TextToCorrectTexbox"
        Me.TextToCorrectTexbox.Password = False
        Me.TextToCorrectTexbox.RecordName = "AITextRequest"
        Me.TextToCorrectTexbox.SelectionStart = CType(0, Object)
        Me.TextToCorrectTexbox.Size = New System.Drawing.Size(620, 115)
        Me.TextToCorrectTexbox.Svmc = 0
        Me.TextToCorrectTexbox.TabIndex = 8
        Me.TextToCorrectTexbox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TextToCorrectTexbox.Vmc = 0
        '
        'CorrectedTextTextbox
        '
        Me.CorrectedTextTextbox.Amc = 1
        Me.CorrectedTextTextbox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CorrectedTextTextbox.DmsDataControl = Nothing
        Me.CorrectedTextTextbox.IsModified = False
        Me.CorrectedTextTextbox.IsSage = False
        Me.CorrectedTextTextbox.Location = New System.Drawing.Point(83, 252)
        Me.CorrectedTextTextbox.MultiLine = False
        Me.CorrectedTextTextbox.MultiLineSeperator = "ü"
        Me.CorrectedTextTextbox.Name = "CorrectedTextTextbox"
        Me.CorrectedTextTextbox.Password = False
        Me.CorrectedTextTextbox.RecordName = "AITextResponse"
        Me.CorrectedTextTextbox.SelectionStart = CType(0, Object)
        Me.CorrectedTextTextbox.Size = New System.Drawing.Size(620, 115)
        Me.CorrectedTextTextbox.Svmc = 0
        Me.CorrectedTextTextbox.TabIndex = 9
        Me.CorrectedTextTextbox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.CorrectedTextTextbox.Vmc = 0
        '
        'frmAITextCorrector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.CorrectedTextTextbox)
        Me.Controls.Add(Me.TextToCorrectTexbox)
        Me.Controls.Add(Me.CancelTextButton)
        Me.Controls.Add(Me.SaveTextButton)
        Me.Controls.Add(Me.CorrectedTextLabel)
        Me.Controls.Add(Me.TextToCorrectLabel)
        Me.Controls.Add(Me.btnAICorrect)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAITextCorrector.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAITextCorrector"
        Me.Text = "frmAITextCorrector"
        Me.Controls.SetChildIndex(Me.btnAICorrect, 0)
        Me.Controls.SetChildIndex(Me.TextToCorrectLabel, 0)
        Me.Controls.SetChildIndex(Me.CorrectedTextLabel, 0)
        Me.Controls.SetChildIndex(Me.SaveTextButton, 0)
        Me.Controls.SetChildIndex(Me.CancelTextButton, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TextToCorrectTexbox, 0)
        Me.Controls.SetChildIndex(Me.CorrectedTextTextbox, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnAICorrect As Button
    Friend WithEvents TextToCorrectLabel As Label
    Friend WithEvents CorrectedTextLabel As Label
    Friend WithEvents SaveTextButton As Button
    Friend WithEvents CancelTextButton As Button
    Friend WithEvents TextToCorrectTexbox As DmsTextBox
    Friend WithEvents CorrectedTextTextbox As DmsTextBox
End Class
