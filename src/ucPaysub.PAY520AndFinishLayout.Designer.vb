Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.qlblCtrlGrp.BorderColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCtrlGrp.BorderWidth = CType(1.3!, Single)
        Me.qlblCtrlGrp.Location = New System.Drawing.Point(34, 68)
        Me.qlblCtrlGrp.Name = "qlblCtrlGrp"
        Me.qlblCtrlGrp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.Size = New System.Drawing.Size(72, 13)
        Me.qlblCtrlGrp.TabIndex = 6
        Me.qlblCtrlGrp.Text = "Control Group"
        Me.qlblCtrlGrp.WillDrawBorder = True
        '
        'qtxtBoxNameTo
        '
        Me.qtxtBoxNameTo.AllowNegativeNumbers = False
        Me.qtxtBoxNameTo.AssociateLabel = Nothing
        Me.qtxtBoxNameTo.AssociateLabelAutoSize = False
        Me.qtxtBoxNameTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameTo.AssociateLabelPadding = 0
        Me.qtxtBoxNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxNameTo.AssociateLabelText = Nothing
        Me.qtxtBoxNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameTo.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Uppercase
        Me.qtxtBoxNameTo.Editable = True
        Me.qtxtBoxNameTo.EnforceLowerCase = False
        Me.qtxtBoxNameTo.EnforceNormalCase = False
        Me.qtxtBoxNameTo.EnforceUpperCase = True
        Me.qtxtBoxNameTo.HasAssociateLabel = False
        Me.qtxtBoxNameTo.Location = New System.Drawing.Point(436, 39)
        Me.qtxtBoxNameTo.MoneyPrecision = 2
        Me.qtxtBoxNameTo.Name = "qtxtBoxNameTo"
        Me.qtxtBoxNameTo.Size = New System.Drawing.Size(126, 20)
        Me.qtxtBoxNameTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxNameTo.StripTabsFromClipboardText = True
        Me.qtxtBoxNameTo.TabIndex = 5
        '
        'qlblNameTo
        '
        Me.qlblNameTo.AutoSize = True
        Me.qlblNameTo.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameTo.BorderWidth = CType(1.3!, Single)
        Me.qlblNameTo.Location = New System.Drawing.Point(356, 42)
        Me.qlblNameTo.Name = "qlblNameTo"
        Me.qlblNameTo.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameTo.Size = New System.Drawing.Size(74, 13)
        Me.qlblNameTo.TabIndex = 4
        Me.qlblNameTo.Text = "Last Name To"
        Me.qlblNameTo.WillDrawBorder = True
        '
        'qtxtBoxNameFrom
        '
        Me.qtxtBoxNameFrom.AllowNegativeNumbers = False
        Me.qtxtBoxNameFrom.AssociateLabel = Nothing
        Me.qtxtBoxNameFrom.AssociateLabelAutoSize = False
        Me.qtxtBoxNameFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameFrom.AssociateLabelPadding = 0
        Me.qtxtBoxNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxNameFrom.AssociateLabelText = Nothing
        Me.qtxtBoxNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameFrom.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Uppercase
        Me.qtxtBoxNameFrom.Editable = True
        Me.qtxtBoxNameFrom.EnforceLowerCase = False
        Me.qtxtBoxNameFrom.EnforceNormalCase = False
        Me.qtxtBoxNameFrom.EnforceUpperCase = True
        Me.qtxtBoxNameFrom.HasAssociateLabel = False
        Me.qtxtBoxNameFrom.Location = New System.Drawing.Point(112, 39)
        Me.qtxtBoxNameFrom.MoneyPrecision = 2
        Me.qtxtBoxNameFrom.Name = "qtxtBoxNameFrom"
        Me.qtxtBoxNameFrom.Size = New System.Drawing.Size(118, 20)
        Me.qtxtBoxNameFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxNameFrom.StripTabsFromClipboardText = True
        Me.qtxtBoxNameFrom.TabIndex = 3
        '
        'qlblNameFrom
        '
        Me.qlblNameFrom.AutoSize = True
        Me.qlblNameFrom.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameFrom.BorderWidth = CType(1.3!, Single)
        Me.qlblNameFrom.Location = New System.Drawing.Point(22, 42)
        Me.qlblNameFrom.Name = "qlblNameFrom"
        Me.qlblNameFrom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.Size = New System.Drawing.Size(84, 13)
        Me.qlblNameFrom.TabIndex = 2
        Me.qlblNameFrom.Text = "Last Name From"
        Me.qlblNameFrom.WillDrawBorder = True
        '
        'qlblMaxPay
        '
        Me.qlblMaxPay.AutoSize = True
        Me.qlblMaxPay.BorderColor = System.Drawing.Color.Blue
        Me.qlblMaxPay.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblMaxPay.BorderWidth = CType(1.3!, Single)
        Me.qlblMaxPay.Location = New System.Drawing.Point(38, 16)
        Me.qlblMaxPay.Name = "qlblMaxPay"
        Me.qlblMaxPay.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblMaxPay.Size = New System.Drawing.Size(68, 13)
        Me.qlblMaxPay.TabIndex = 1
        Me.qlblMaxPay.Text = "Max Net Pay"
        Me.qlblMaxPay.WillDrawBorder = True
        '
        'qtxtBoxMaxPay
        '
        Me.qtxtBoxMaxPay.AllowNegativeNumbers = False
        Me.qtxtBoxMaxPay.AssociateLabel = Nothing
        Me.qtxtBoxMaxPay.AssociateLabelAutoSize = False
        Me.qtxtBoxMaxPay.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxMaxPay.AssociateLabelPadding = 0
        Me.qtxtBoxMaxPay.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxMaxPay.AssociateLabelText = Nothing
        Me.qtxtBoxMaxPay.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxMaxPay.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxMaxPay.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxMaxPay.ChangeBackColorOnFocus = True
        Me.qtxtBoxMaxPay.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.qtxtBoxMaxPay.Editable = True
        Me.qtxtBoxMaxPay.EnforceLowerCase = False
        Me.qtxtBoxMaxPay.EnforceNormalCase = False
        Me.qtxtBoxMaxPay.EnforceUpperCase = False
        Me.qtxtBoxMaxPay.HasAssociateLabel = False
        Me.qtxtBoxMaxPay.Location = New System.Drawing.Point(112, 13)
        Me.qtxtBoxMaxPay.MaxLength = 12
        Me.qtxtBoxMaxPay.MoneyPrecision = 2
        Me.qtxtBoxMaxPay.Name = "qtxtBoxMaxPay"
        Me.qtxtBoxMaxPay.Size = New System.Drawing.Size(118, 20)
        Me.qtxtBoxMaxPay.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxMaxPay.StripTabsFromClipboardText = True
        Me.qtxtBoxMaxPay.TabIndex = 0
        Me.qtxtBoxMaxPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qlblTitle4
        '
        Me.qlblTitle4.AutoSize = True
        Me.qlblTitle4.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle4.BorderWidth = CType(1.3!, Single)
        Me.qlblTitle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle4.Location = New System.Drawing.Point(269, 23)
        Me.qlblTitle4.Name = "qlblTitle4"
        Me.qlblTitle4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle4.Size = New System.Drawing.Size(187, 13)
        Me.qlblTitle4.TabIndex = 0
        Me.qlblTitle4.Text = "Request Payroll Pre-list Reports"
        Me.qlblTitle4.WillDrawBorder = True
        '
        'UcMFScreens1
        '
        Me.UcMFScreens1.Location = New System.Drawing.Point(223, 189)
        Me.UcMFScreens1.Name = "UcMFScreens1"
        Me.UcMFScreens1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFScreens1.TabIndex = 62
        '
        'qcmbBx520Detail
        '
        Me.qcmbBx520Detail.AssociateLabel = Nothing
        Me.qcmbBx520Detail.AssociateLabelAutoSize = False
        Me.qcmbBx520Detail.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx520Detail.AssociateLabelPadding = 0
        Me.qcmbBx520Detail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBx520Detail.AssociateLabelText = Nothing
        Me.qcmbBx520Detail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx520Detail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx520Detail.BackColor = System.Drawing.Color.White
        Me.qcmbBx520Detail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx520Detail.Editable = True
        Me.qcmbBx520Detail.FormattingEnabled = True
        Me.qcmbBx520Detail.GrowOnGotFocus = False
        Me.qcmbBx520Detail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBx520Detail.HasAssociateLabel = False
        Me.qcmbBx520Detail.IsMasterFile = False
        Me.qcmbBx520Detail.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx520Detail.Location = New System.Drawing.Point(119, 46)
        Me.qcmbBx520Detail.Name = "qcmbBx520Detail"
        Me.qcmbBx520Detail.Size = New System.Drawing.Size(216, 21)
        Me.qcmbBx520Detail.TabIndex = 72
        '
        'TeltanorLabel46
        '
        Me.TeltanorLabel46.AutoSize = True
        Me.TeltanorLabel46.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel46.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel46.Location = New System.Drawing.Point(76, 49)
        Me.TeltanorLabel46.Name = "TeltanorLabel46"
        Me.TeltanorLabel46.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.Size = New System.Drawing.Size(37, 13)
        Me.TeltanorLabel46.TabIndex = 71
        Me.TeltanorLabel46.Text = "Detail:"
        Me.TeltanorLabel46.WillDrawBorder = True
        '
        'qcmbBx520Print
        '
        Me.qcmbBx520Print.AssociateLabel = Nothing
        Me.qcmbBx520Print.AssociateLabelAutoSize = False
        Me.qcmbBx520Print.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx520Print.AssociateLabelPadding = 0
        Me.qcmbBx520Print.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBx520Print.AssociateLabelText = Nothing
        Me.qcmbBx520Print.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx520Print.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx520Print.BackColor = System.Drawing.Color.White
        Me.qcmbBx520Print.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx520Print.Editable = True
        Me.qcmbBx520Print.FormattingEnabled = True
        Me.qcmbBx520Print.GrowOnGotFocus = False
        Me.qcmbBx520Print.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBx520Print.HasAssociateLabel = False
        Me.qcmbBx520Print.IsMasterFile = False
        Me.qcmbBx520Print.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx520Print.Location = New System.Drawing.Point(487, 46)
        Me.qcmbBx520Print.Name = "qcmbBx520Print"
        Me.qcmbBx520Print.Size = New System.Drawing.Size(104, 21)
        Me.qcmbBx520Print.TabIndex = 74
        '
        'TeltanorLabel47
        '
        Me.TeltanorLabel47.AutoSize = True
        Me.TeltanorLabel47.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel47.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel47.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel47.Location = New System.Drawing.Point(368, 49)
        Me.TeltanorLabel47.Name = "TeltanorLabel47"
        Me.TeltanorLabel47.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel47.Size = New System.Drawing.Size(113, 13)
        Me.TeltanorLabel47.TabIndex = 73
        Me.TeltanorLabel47.Text = "Print Deduction Detail:"
        Me.TeltanorLabel47.WillDrawBorder = True
        '
        'qcmbBx520Unbalanced
        '
        Me.qcmbBx520Unbalanced.AssociateLabel = Nothing
        Me.qcmbBx520Unbalanced.AssociateLabelAutoSize = False
        Me.qcmbBx520Unbalanced.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx520Unbalanced.AssociateLabelPadding = 0
        Me.qcmbBx520Unbalanced.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBx520Unbalanced.AssociateLabelText = Nothing
        Me.qcmbBx520Unbalanced.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx520Unbalanced.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx520Unbalanced.BackColor = System.Drawing.Color.White
        Me.qcmbBx520Unbalanced.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx520Unbalanced.Editable = True
        Me.qcmbBx520Unbalanced.FormattingEnabled = True
        Me.qcmbBx520Unbalanced.GrowOnGotFocus = False
        Me.qcmbBx520Unbalanced.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBx520Unbalanced.HasAssociateLabel = False
        Me.qcmbBx520Unbalanced.IsMasterFile = False
        Me.qcmbBx520Unbalanced.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx520Unbalanced.Location = New System.Drawing.Point(118, 73)
        Me.qcmbBx520Unbalanced.Name = "qcmbBx520Unbalanced"
        Me.qcmbBx520Unbalanced.Size = New System.Drawing.Size(216, 21)
        Me.qcmbBx520Unbalanced.TabIndex = 76
        '
        'TeltanorLabel48
        '
        Me.TeltanorLabel48.AutoSize = True
        Me.TeltanorLabel48.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel48.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel48.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel48.Location = New System.Drawing.Point(20, 76)
        Me.TeltanorLabel48.Name = "TeltanorLabel48"
        Me.TeltanorLabel48.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel48.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel48.TabIndex = 75
        Me.TeltanorLabel48.Text = "Unbalanced Only:"
        Me.TeltanorLabel48.WillDrawBorder = True
        '
        'qcmbBx520CreateFIle
        '
        Me.qcmbBx520CreateFIle.AssociateLabel = Nothing
        Me.qcmbBx520CreateFIle.AssociateLabelAutoSize = False
        Me.qcmbBx520CreateFIle.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx520CreateFIle.AssociateLabelPadding = 0
        Me.qcmbBx520CreateFIle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBx520CreateFIle.AssociateLabelText = Nothing
        Me.qcmbBx520CreateFIle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx520CreateFIle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx520CreateFIle.BackColor = System.Drawing.Color.White
        Me.qcmbBx520CreateFIle.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx520CreateFIle.Editable = True
        Me.qcmbBx520CreateFIle.FormattingEnabled = True
        Me.qcmbBx520CreateFIle.GrowOnGotFocus = False
        Me.qcmbBx520CreateFIle.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBx520CreateFIle.HasAssociateLabel = False
        Me.qcmbBx520CreateFIle.IsMasterFile = False
        Me.qcmbBx520CreateFIle.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx520CreateFIle.Location = New System.Drawing.Point(487, 73)
        Me.qcmbBx520CreateFIle.Name = "qcmbBx520CreateFIle"
        Me.qcmbBx520CreateFIle.Size = New System.Drawing.Size(104, 21)
        Me.qcmbBx520CreateFIle.TabIndex = 78
        '
        'TeltanorLabel49
        '
        Me.TeltanorLabel49.AutoSize = True
        Me.TeltanorLabel49.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel49.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel49.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel49.Location = New System.Drawing.Point(362, 76)
        Me.TeltanorLabel49.Name = "TeltanorLabel49"
        Me.TeltanorLabel49.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel49.Size = New System.Drawing.Size(119, 13)
        Me.TeltanorLabel49.TabIndex = 77
        Me.TeltanorLabel49.Text = "Create CSV Output File:"
        Me.TeltanorLabel49.WillDrawBorder = True
        '
        'ucPaysub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCntrlPaySub1)
        Me.Name = "ucPaysub"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.qtbCntrlPaySub1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.qgrdNtDistrict, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxAction.ResumeLayout(False)
        Me.qgrpBxAction.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.qgrdPaySchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qgrdNtPayroll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxReport.ResumeLayout(False)
        Me.qgrpBxReport.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.qgrpBxReport3.ResumeLayout(False)
        Me.qgrpBxReport3.PerformLayout()
        CType(Me.qgrdNtLstRpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.qgrpBxPAY520.ResumeLayout(False)
        Me.qgrpBxPAY520.PerformLayout()
        Me.qgrpBxPAY232.ResumeLayout(False)
        Me.qgrpBxPAY600.ResumeLayout(False)
        Me.qgrpBxPAY600.PerformLayout()
        Me.qgrpBxPAY500.ResumeLayout(False)
        Me.qgrpBxPAY500.PerformLayout()
        Me.qgrpBxSnapshot.ResumeLayout(False)
        Me.qgrpBxSnapshot.PerformLayout()
        Me.qgrpBxPAY615.ResumeLayout(False)
        Me.qgrpBxPAY615.PerformLayout()
        Me.qgrpBxRCA320.ResumeLayout(False)
        Me.qgrpBxRCA320.PerformLayout()
        Me.qgrpBxRCA310.ResumeLayout(False)
        Me.qgrpBxRCA310.PerformLayout()
        Me.qgrpBxRCA500.ResumeLayout(False)
        Me.qgrpBxRCA500.PerformLayout()
        Me.qgrpBxPAY510.ResumeLayout(False)
        Me.qgrpBxPAY510.PerformLayout()
        Me.qgrpBoxOption.ResumeLayout(False)
        Me.qgrpBoxOption.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
