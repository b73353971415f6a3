Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'qgrdReport
        '
        Me.qgrdReport.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdReport.ImportAllowFixedLengthFile = False
        Me.qgrdReport.ImportAppendData = True
        Me.qgrdReport.ImportBypassRowsWithDuplicateData = False
        Me.qgrdReport.ImportColumns = 0
        Me.qgrdReport.ImportFileLocation = Nothing
        Me.qgrdReport.ImportFixedLengthFileFilter = ""
        Me.qgrdReport.ImportFixedLengthFileFilterCol = -1
        Me.qgrdReport.ImportMaximumRows = 10000
        Me.qgrdReport.ImportProcessEveryAcctLine = False
        Me.qgrdReport.ImportRemoveHeader = True
        Me.qgrdReport.ImportReturnFixedLengthFileRow = False
        Me.qgrdReport.InterceptTabs = True
        Me.qgrdReport.JustCalculateNoOfPages = False
        Me.qgrdReport.Location = New System.Drawing.Point(22, 378)
        Me.qgrdReport.Name = "qgrdReport"
        Me.qgrdReport.Persistence = False
        Me.qgrdReport.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdReport.ProcessBackTabKeyPressed = False
        Me.qgrdReport.RowHeadersVisible = False
        Me.qgrdReport.RowHeadersWidth = 25
        Me.qgrdReport.RowHeight = 22
        Me.qgrdReport.Size = New System.Drawing.Size(816, 198)
        Me.qgrdReport.SmartCombo = False
        Me.qgrdReport.TabIndex = 6
        Me.qgrdReport.WordWrap = True
        '
        'colRptName
        '
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle33.Format = "N0"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.colRptName.DefaultCellStyle = DataGridViewCellStyle33
        Me.colRptName.HeaderText = "Name"
        Me.colRptName.MaxInputLength = 8
        Me.colRptName.Name = "colRptName"
        Me.colRptName.ReadOnly = True
        Me.colRptName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRptName.Width = 60
        '
        'colRptDesc
        '
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.colRptDesc.DefaultCellStyle = DataGridViewCellStyle34
        Me.colRptDesc.HeaderText = "Description"
        Me.colRptDesc.MaxInputLength = 30
        Me.colRptDesc.Name = "colRptDesc"
        Me.colRptDesc.ReadOnly = True
        Me.colRptDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRptDesc.Width = 150
        '
        'colRptCheck
        '
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Format = "N0"
        DataGridViewCellStyle35.NullValue = False
        Me.colRptCheck.DefaultCellStyle = DataGridViewCellStyle35
        Me.colRptCheck.HeaderText = "Select"
        Me.colRptCheck.Name = "colRptCheck"
        Me.colRptCheck.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colRptCheck.Width = 40
        '
        'colRptTitle
        '
        Me.colRptTitle.HeaderText = "Report Title"
        Me.colRptTitle.MaxInputLength = 30
        Me.colRptTitle.Name = "colRptTitle"
        Me.colRptTitle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRptTitle.Width = 200
        '
        'colRptCSVFile
        '
        Me.colRptCSVFile.HeaderText = "CSV File"
        Me.colRptCSVFile.MaxInputLength = 3
        Me.colRptCSVFile.Name = "colRptCSVFile"
        Me.colRptCSVFile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRptCSVFile.Width = 75
        '
        'colRptCSVDesc
        '
        Me.colRptCSVDesc.HeaderText = "CSV Description"
        Me.colRptCSVDesc.MaxInputLength = 30
        Me.colRptCSVDesc.Name = "colRptCSVDesc"
        Me.colRptCSVDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRptCSVDesc.Width = 200
        '
        'qtxtThreshold
        '
        Me.qtxtThreshold.AllowNegativeNumbers = False
        Me.qtxtThreshold.AssociateLabel = Nothing
        Me.qtxtThreshold.AssociateLabelAutoSize = False
        Me.qtxtThreshold.AssociateLabelHighlightOnFocus = False
        Me.qtxtThreshold.AssociateLabelPadding = 0
        Me.qtxtThreshold.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qlpLeft
        Me.qtxtThreshold.AssociateLabelText = Nothing
        Me.qtxtThreshold.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThreshold.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThreshold.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThreshold.ChangeBackColorOnFocus = True
        Me.qtxtThreshold.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qtsMoney
        Me.qtxtThreshold.Editable = True
        Me.qtxtThreshold.EnforceLowerCase = False
        Me.qtxtThreshold.EnforceNormalCase = False
        Me.qtxtThreshold.EnforceUpperCase = False
        Me.qtxtThreshold.HasAssociateLabel = False
        Me.qtxtThreshold.Location = New System.Drawing.Point(113, 77)
        Me.qtxtThreshold.MaxLength = 6
        Me.qtxtThreshold.MoneyPrecision = 2
        Me.qtxtThreshold.Name = "qtxtThreshold"
        Me.qtxtThreshold.Size = New System.Drawing.Size(66, 20)
        Me.qtxtThreshold.TabIndex = 4
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(19, 80)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel2.TabIndex = 345
        Me.TeltanorLabel2.Text = "Threshold Hours:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qgrdClass
        '
        Me.qgrdClass.AllowAddNew = False
        Me.qgrdClass.AllowUserToAddRows = False
        Me.qgrdClass.AllowUserToDeleteRows = False
        Me.qgrdClass.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdClass.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.qgrdClass.AutoTabInReadOnlyCell = False
        Me.qgrdClass.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdClass.ChangeCellOnRightClick = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdClass.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.qgrdClass.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdClass.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdcolClass, Me.grdcolHoursDay, Me.grdcolLump})
        Me.qgrdClass.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.qgctNotSpecified
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdClass.DefaultCellStyle = DataGridViewCellStyle17
        Me.qgrdClass.Editable = True
        Me.qgrdClass.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdClass.FileSaveLocation = Nothing
        Me.qgrdClass.GlobalGLDSYSDistrict = Nothing
        Me.qgrdClass.GridBold = False
        Me.qgrdClass.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdClass.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdClass.GrowingCombo = False
        Me.qgrdClass.HeaderBold = False
        Me.qgrdClass.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdClass.ImportAllowFixedLengthFile = False
        Me.qgrdClass.ImportAppendData = True
        Me.qgrdClass.ImportBypassRowsWithDuplicateData = False
        Me.qgrdClass.ImportColumns = 0
        Me.qgrdClass.ImportFileLocation = Nothing
        Me.qgrdClass.ImportFixedLengthFileFilter = ""
        Me.qgrdClass.ImportFixedLengthFileFilterCol = -1
        Me.qgrdClass.ImportMaximumRows = 10000
        Me.qgrdClass.ImportProcessEveryAcctLine = False
        Me.qgrdClass.ImportRemoveHeader = True
        Me.qgrdClass.ImportReturnFixedLengthFileRow = False
        Me.qgrdClass.InterceptTabs = True
        Me.qgrdClass.JustCalculateNoOfPages = False
        Me.qgrdClass.Location = New System.Drawing.Point(22, 103)
        Me.qgrdClass.Name = "qgrdClass"
        Me.qgrdClass.Persistence = False
        Me.qgrdClass.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdClass.ProcessBackTabKeyPressed = False
        Me.qgrdClass.RowHeadersVisible = False
        Me.qgrdClass.RowHeadersWidth = 25
        Me.qgrdClass.RowHeight = 22
        Me.qgrdClass.Size = New System.Drawing.Size(241, 269)
        Me.qgrdClass.SmartCombo = False
        Me.qgrdClass.TabIndex = 5
        Me.qgrdClass.WordWrap = True
        '
        'grdcolClass
        '
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.grdcolClass.DefaultCellStyle = DataGridViewCellStyle18
        Me.grdcolClass.HeaderText = "Major Class"
        Me.grdcolClass.MaxInputLength = 2
        Me.grdcolClass.Name = "grdcolClass"
        Me.grdcolClass.Width = 85
        '
        'grdcolHoursDay
        '
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.grdcolHoursDay.DefaultCellStyle = DataGridViewCellStyle19
        Me.grdcolHoursDay.HeaderText = "Hours/Day"
        Me.grdcolHoursDay.MaxInputLength = 5
        Me.grdcolHoursDay.Name = "grdcolHoursDay"
        Me.grdcolHoursDay.Width = 60
        '
        'grdcolLump
        '
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.grdcolLump.DefaultCellStyle = DataGridViewCellStyle20
        Me.grdcolLump.HeaderText = "Lump Rule"
        Me.grdcolLump.MaxInputLength = 2
        Me.grdcolLump.Name = "grdcolLump"
        Me.grdcolLump.Width = 90
        '
        'ucACA100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucACA100"
        Me.Size = New System.Drawing.Size(885, 718)
        Me.tabctrlReports.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.grpExclude.ResumeLayout(False)
        Me.grpExclude.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        CType(Me.qgrdReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qgrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
