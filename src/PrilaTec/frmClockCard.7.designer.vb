Partial Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClockCard))
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(1696, 340)
        Me.GroupControl1.TabIndex = 106
        Me.GroupControl1.Text = "Clocking"
        Me.BtnAddClocking7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking7.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking7.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking7.DefaultButton = False
        Me.BtnAddClocking7.DmsDataControl = Nothing
        Me.BtnAddClocking7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking7.Location = New System.Drawing.Point(958, 120)
        Me.BtnAddClocking7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking7.Name = "BtnAddClocking7"
        Me.BtnAddClocking7.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking7.TabIndex = 112
        Me.BtnAddClocking7.Text = "+"
        Me.BtnAddClocking7.UseVisualStyleBackColor = False
        'BtnAddClocking6
        Me.BtnAddClocking6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking6.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking6.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking6.DefaultButton = False
        Me.BtnAddClocking6.DmsDataControl = Nothing
        Me.BtnAddClocking6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking6.Location = New System.Drawing.Point(810, 120)
        Me.BtnAddClocking6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking6.Name = "BtnAddClocking6"
        Me.BtnAddClocking6.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking6.TabIndex = 111
        Me.BtnAddClocking6.Text = "+"
        Me.BtnAddClocking6.UseVisualStyleBackColor = False
        'BtnAddClocking5
        Me.BtnAddClocking5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking5.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking5.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking5.DefaultButton = False
        Me.BtnAddClocking5.DmsDataControl = Nothing
        Me.BtnAddClocking5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking5.Location = New System.Drawing.Point(662, 120)
        Me.BtnAddClocking5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking5.Name = "BtnAddClocking5"
        Me.BtnAddClocking5.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking5.TabIndex = 110
        Me.BtnAddClocking5.Text = "+"
        Me.BtnAddClocking5.UseVisualStyleBackColor = False
        'BtnAddClocking4
        Me.BtnAddClocking4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking4.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking4.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking4.DefaultButton = False
        Me.BtnAddClocking4.DmsDataControl = Nothing
        Me.BtnAddClocking4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking4.Location = New System.Drawing.Point(514, 120)
        Me.BtnAddClocking4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking4.Name = "BtnAddClocking4"
        Me.BtnAddClocking4.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking4.TabIndex = 109
        Me.BtnAddClocking4.Text = "+"
        Me.BtnAddClocking4.UseVisualStyleBackColor = False
        'BtnAddClocking3
        Me.BtnAddClocking3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking3.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking3.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking3.DefaultButton = False
        Me.BtnAddClocking3.DmsDataControl = Nothing
        Me.BtnAddClocking3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking3.Location = New System.Drawing.Point(366, 120)
        Me.BtnAddClocking3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking3.Name = "BtnAddClocking3"
        Me.BtnAddClocking3.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking3.TabIndex = 108
        Me.BtnAddClocking3.Text = "+"
        Me.BtnAddClocking3.UseVisualStyleBackColor = False
        'BtnAddClocking2
        Me.BtnAddClocking2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking2.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking2.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking2.DefaultButton = False
        Me.BtnAddClocking2.DmsDataControl = Nothing
        Me.BtnAddClocking2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking2.Location = New System.Drawing.Point(218, 120)
        Me.BtnAddClocking2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking2.Name = "BtnAddClocking2"
        Me.BtnAddClocking2.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking2.TabIndex = 107
        Me.BtnAddClocking2.Text = "+"
        Me.BtnAddClocking2.UseVisualStyleBackColor = False
        'BtnAddClocking1
        Me.BtnAddClocking1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking1.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking1.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking1.DefaultButton = False
        Me.BtnAddClocking1.DmsDataControl = Nothing
        Me.BtnAddClocking1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking1.Location = New System.Drawing.Point(70, 120)
        Me.BtnAddClocking1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking1.Name = "BtnAddClocking1"
        Me.BtnAddClocking1.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking1.TabIndex = 106
        Me.BtnAddClocking1.Text = "+"
        Me.BtnAddClocking1.UseVisualStyleBackColor = False
        'frmClockCard
        Me.AcceptButton = Me.btnDisplay
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1714, 689)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnNextWeek)
        Me.Controls.Add(Me.btnPreWeek)
        Me.Controls.Add(Me.grpClockings)
        Me.Controls.Add(Me.btnUpdateTech)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnDeleteLine)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnAddNonProductive)
        Me.Controls.Add(Me.txtTechNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAddClockLine)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnUpdate)
        Me.IconOptions.Icon = CType(resources.GetObject("frmClockCard.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmClockCard.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmClockCard"
        Me.Text = "Clock Card [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.Controls.SetChildIndex(Me.btnAddClockLine, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtTechNo, 0)
        Me.Controls.SetChildIndex(Me.btnAddNonProductive, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteLine, 0)
        Me.Controls.SetChildIndex(Me.btnDisplay, 0)
        Me.Controls.SetChildIndex(Me.btnUpdateTech, 0)
        Me.Controls.SetChildIndex(Me.grpClockings, 0)
        Me.Controls.SetChildIndex(Me.btnPreWeek, 0)
        Me.Controls.SetChildIndex(Me.btnNextWeek, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabClock.ResumeLayout(False)
        Me.tabInvoice.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grpClockings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpClockings.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
