Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.SubmitClaimButton.TabIndex = 70
        Me.SubmitClaimButton.Text = "Submit Claim to OWS"
        Me.SubmitClaimButton.UseVisualStyleBackColor = False
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Claim Date"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "WarrClaim"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 13
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Uppercase
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(112, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "WarrClaim"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 14
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Uppercase
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 20
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(112, 80)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "WarrClaim"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 15
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox3.Vmc = 0
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(239, 80)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(114, 23)
        Me.btnUpdate.TabIndex = 16
        Me.btnUpdate.Text = "Save Claim Details"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = True
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(494, 81)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(114, 23)
        Me.DmsButton1.TabIndex = 71
        Me.DmsButton1.Text = "Mark Claim Completed"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'CoreAmountLabel
        '
        Me.CoreAmountLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoreAmountLabel.ImageAlign = Nothing
        Me.CoreAmountLabel.Location = New System.Drawing.Point(16, 364)
        Me.CoreAmountLabel.Name = "CoreAmountLabel"
        Me.CoreAmountLabel.Size = New System.Drawing.Size(63, 13)
        Me.CoreAmountLabel.TabIndex = 51
        Me.CoreAmountLabel.Text = "Core Amount"
        Me.CoreAmountLabel.TextAlign = Nothing
        '
        'CoreAmountTextBox
        '
        Me.CoreAmountTextBox.Amc = 10
        Me.CoreAmountTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoreAmountTextBox.Appearance.Options.UseFont = True
        Me.CoreAmountTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CoreAmountTextBox.DmsDataControl = Nothing
        Me.CoreAmountTextBox.IsModified = False
        Me.CoreAmountTextBox.IsSage = False
        Me.CoreAmountTextBox.Location = New System.Drawing.Point(135, 364)
        Me.CoreAmountTextBox.MultiLine = False
        Me.CoreAmountTextBox.MultiLineSeperator = "ü"
        Me.CoreAmountTextBox.Name = "CoreAmountTextBox"
        Me.CoreAmountTextBox.Password = False
        Me.CoreAmountTextBox.RecordName = "Parts"
        Me.CoreAmountTextBox.SelectionStart = 0
        Me.CoreAmountTextBox.Size = New System.Drawing.Size(85, 24)
        Me.CoreAmountTextBox.Svmc = 0
        Me.CoreAmountTextBox.TabIndex = 52
        Me.CoreAmountTextBox.Type = DorleVo.DmsTextBox.DataType.Uppercase
        Me.CoreAmountTextBox.Vmc = 0
        '
        'frmViewFordWarrantyClaim
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(805, 633)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Comments)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SubmitClaimButton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewFordWarrantyClaim"
        Me.Text = "Ford Warranty Claim"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.SubmitClaimButton, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Comments, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.Comments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Comments.ResumeLayout(False)
        Me.tabVehicle.ResumeLayout(False)
        Me.tabVehicle.PerformLayout()
        CType(Me.PreValidationCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MRCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOther.ResumeLayout(False)
        Me.tabOther.PerformLayout()
        Me.TabLabour.ResumeLayout(False)
        Me.TabLabour.PerformLayout()
        CType(Me.OutsideLabourCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabParts.ResumeLayout(False)
        Me.TabParts.PerformLayout()
        CType(Me.CausalPartCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartsMarkupApplied.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMisc.ResumeLayout(False)
        Me.TabMisc.PerformLayout()
        Me.tabComments.ResumeLayout(False)
        Me.tabComments.PerformLayout()
        Me.tabDiagnostics.ResumeLayout(False)
        Me.tabDiagnostics.PerformLayout()
        CType(Me.MalfunctionLightOnCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFreightLoanerAppeal.ResumeLayout(False)
        Me.tabFreightLoanerAppeal.PerformLayout()
        CType(Me.AppealCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClaim.ResumeLayout(False)
        Me.tabClaim.PerformLayout()
        Me.tabSubmission.ResumeLayout(False)
        Me.tabSubmission.PerformLayout()
        Me.tabPayments.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
