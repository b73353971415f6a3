Partial Class ucReprint
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.qcmbBx320_1.Editable = True
        Me.qcmbBx320_1.FormattingEnabled = True
        Me.qcmbBx320_1.GrowOnGotFocus = False
        Me.qcmbBx320_1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNone
        Me.qcmbBx320_1.HasAssociateLabel = False
        Me.qcmbBx320_1.IsMasterFile = False
        Me.qcmbBx320_1.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx320_1.Location = New System.Drawing.Point(111, 60)
        Me.qcmbBx320_1.MaxDropDownItems = 25
        Me.qcmbBx320_1.Name = "qcmbBx320_1"
        Me.qcmbBx320_1.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx320_1.TabIndex = 2
        'qlbl320_1
        Me.qlbl320_1.BorderColor = System.Drawing.Color.Blue
        Me.qlbl320_1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl320_1.BorderWidth = 1.3!
        Me.qlbl320_1.Location = New System.Drawing.Point(5, 63)
        Me.qlbl320_1.Name = "qlbl320_1"
        Me.qlbl320_1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl320_1.Size = New System.Drawing.Size(100, 13)
        Me.qlbl320_1.TabIndex = 10
        Me.qlbl320_1.Text = "Label1"
        Me.qlbl320_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl320_1.WillDrawBorder = True
        'TeltanorLabel8
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(3, 37)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(123, 13)
        Me.TeltanorLabel8.TabIndex = 7
        Me.TeltanorLabel8.Text = "Include Payroll Transfers"
        Me.TeltanorLabel8.WillDrawBorder = True
        'TeltanorLabel7
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel7.Location = New System.Drawing.Point(207, 16)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(165, 13)
        Me.TeltanorLabel7.TabIndex = 6
        Me.TeltanorLabel7.Text = "Employer-Paid Benefit Distribution"
        Me.TeltanorLabel7.WillDrawBorder = True
        'TeltanorLabel6
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel6.Location = New System.Drawing.Point(207, 16)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(162, 13)
        Me.TeltanorLabel6.TabIndex = 5
        Me.TeltanorLabel6.Text = "Payroll Labor Summary by Object"
        Me.TeltanorLabel6.WillDrawBorder = True
        'qcmbBx282
        Me.qcmbBx282.AssociateLabel = Nothing
        Me.qcmbBx282.AssociateLabelAutoSize = False
        Me.qcmbBx282.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx282.AssociateLabelPadding = 0
        Me.qcmbBx282.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcmbBx282.AssociateLabelText = Nothing
        Me.qcmbBx282.BackColor = System.Drawing.Color.White
        Me.qcmbBx282.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx282.Editable = True
        Me.qcmbBx282.FormattingEnabled = True
        Me.qcmbBx282.GrowOnGotFocus = False
        Me.qcmbBx282.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNone
        Me.qcmbBx282.HasAssociateLabel = False
        Me.qcmbBx282.IsMasterFile = False
        Me.qcmbBx282.Items.AddRange(New Object() {"Select", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.qcmbBx282.Location = New System.Drawing.Point(143, 41)
        Me.qcmbBx282.Name = "qcmbBx282"
        Me.qcmbBx282.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx282.TabIndex = 0
        'TeltanorLabel3
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(28, 44)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel3.TabIndex = 1
        Me.TeltanorLabel3.Text = "Report Detail Level"
        Me.TeltanorLabel3.WillDrawBorder = True
        'TeltanorLabel5
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel5.Location = New System.Drawing.Point(207, 16)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(162, 13)
        Me.TeltanorLabel5.TabIndex = 4
        Me.TeltanorLabel5.Text = "Payroll Labor Summary by Object"
        Me.TeltanorLabel5.WillDrawBorder = True
        'qcmbBx280
        Me.qcmbBx280.AssociateLabel = Nothing
        Me.qcmbBx280.AssociateLabelAutoSize = False
        Me.qcmbBx280.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx280.AssociateLabelPadding = 0
        Me.qcmbBx280.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcmbBx280.AssociateLabelText = Nothing
        Me.qcmbBx280.BackColor = System.Drawing.Color.White
        Me.qcmbBx280.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx280.Editable = True
        Me.qcmbBx280.FormattingEnabled = True
        Me.qcmbBx280.GrowOnGotFocus = False
        Me.qcmbBx280.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNone
        Me.qcmbBx280.HasAssociateLabel = False
        Me.qcmbBx280.IsMasterFile = False
        Me.qcmbBx280.Items.AddRange(New Object() {"Select", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.qcmbBx280.Location = New System.Drawing.Point(143, 42)
        Me.qcmbBx280.Name = "qcmbBx280"
        Me.qcmbBx280.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx280.TabIndex = 0
        'TeltanorLabel2
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(28, 45)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel2.TabIndex = 1
        Me.TeltanorLabel2.Text = "Report Detail Level"
        Me.TeltanorLabel2.WillDrawBorder = True
        'TeltanorLabel4
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel4.Location = New System.Drawing.Point(207, 16)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(123, 13)
        Me.TeltanorLabel4.TabIndex = 3
        Me.TeltanorLabel4.Text = "Payroll Labor Distribution"
        Me.TeltanorLabel4.WillDrawBorder = True
        'TeltanorLabel1
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(52, 43)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(74, 13)
        Me.TeltanorLabel1.TabIndex = 0
        Me.TeltanorLabel1.Text = "Summary Only"
        Me.TeltanorLabel1.WillDrawBorder = True
        'qlblTitle4
        Me.qlblTitle4.AutoSize = True
        Me.qlblTitle4.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle4.BorderWidth = 1.3!
        Me.qlblTitle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle4.Location = New System.Drawing.Point(218, 23)
        Me.qlblTitle4.Name = "qlblTitle4"
        Me.qlblTitle4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle4.Size = New System.Drawing.Size(162, 13)
        Me.qlblTitle4.TabIndex = 1
        Me.qlblTitle4.Text = "Additional Report Selection"
        Me.qlblTitle4.WillDrawBorder = True
        'ucReprint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCntrlReprint)
        Me.Name = "ucReprint"
        Me.Size = New System.Drawing.Size(653, 629)
        Me.qtbCntrlReprint.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.qgrpBxOption.ResumeLayout(False)
        Me.qgrpBxOption.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.qgrpBxPAY615.ResumeLayout(False)
        Me.qgrpBxPAY615.PerformLayout()
        Me.qgrpBxPay322.ResumeLayout(False)
        Me.qgrpBxPay322.PerformLayout()
        Me.qgrpBxPay510.ResumeLayout(False)
        Me.qgrpBxPay510.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.qgrpBxPay320.ResumeLayout(False)
        Me.qgrpBxPay320.PerformLayout()
        Me.qgrpBxPay282.ResumeLayout(False)
        Me.qgrpBxPay282.PerformLayout()
        Me.qgrpBxPay280.ResumeLayout(False)
        Me.qgrpBxPay280.PerformLayout()
        Me.qgrpBxPay270.ResumeLayout(False)
        Me.qgrpBxPay270.PerformLayout()
        CType(Me.qgrdNtPayrollList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
