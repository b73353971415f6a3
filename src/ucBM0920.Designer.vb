<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0920
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbUpdateMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEmployeeAmt = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbEmployeeAmt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEmployerAmt = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbEmployerAmt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "Report Title:"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(200, 16)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 46)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Run Mode:"
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(200, 43)
        Me.qcmbBxRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(320, 21)
        Me.qcmbBxRunMode.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 74)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Update Mode:"
        '
        'qcmbUpdateMode
        '
        Me.qcmbUpdateMode.Location = New System.Drawing.Point(200, 71)
        Me.qcmbUpdateMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbUpdateMode.Name = "qcmbUpdateMode"
        Me.qcmbUpdateMode.Size = New System.Drawing.Size(200, 21)
        Me.qcmbUpdateMode.TabIndex = 2
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 102)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Effective Date:"
        '
        'qdateStart
        '
        Me.qdateStart.Location = New System.Drawing.Point(200, 99)
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(100, 20)
        Me.qdateStart.TabIndex = 3
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 129)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Copy this Plan / To this Plan:"
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(200, 126)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlanFrom.TabIndex = 4
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.Location = New System.Drawing.Point(256, 126)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlanTo.TabIndex = 5
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 156)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Plan / Level / Vendor 1:"
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.Location = New System.Drawing.Point(200, 153)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlan1.TabIndex = 6
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.Location = New System.Drawing.Point(256, 153)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(50, 20)
        Me.qtxtLevel1.TabIndex = 7
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.Location = New System.Drawing.Point(312, 153)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(70, 20)
        Me.qtxtVendor1.TabIndex = 8
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = False
        Me.TeltanorLabel7.Location = New System.Drawing.Point(14, 183)
        Me.TeltanorLabel7.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.Text = "Plan / Level / Vendor 2:"
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.Location = New System.Drawing.Point(200, 180)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlan2.TabIndex = 9
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.Location = New System.Drawing.Point(256, 180)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(50, 20)
        Me.qtxtLevel2.TabIndex = 10
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.Location = New System.Drawing.Point(312, 180)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(70, 20)
        Me.qtxtVendor2.TabIndex = 11
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = False
        Me.TeltanorLabel8.Location = New System.Drawing.Point(14, 210)
        Me.TeltanorLabel8.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.Text = "Plan / Level / Vendor 3:"
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.Location = New System.Drawing.Point(200, 207)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlan3.TabIndex = 12
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.Location = New System.Drawing.Point(256, 207)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(50, 20)
        Me.qtxtLevel3.TabIndex = 13
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.Location = New System.Drawing.Point(312, 207)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(70, 20)
        Me.qtxtVendor3.TabIndex = 14
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = False
        Me.TeltanorLabel9.Location = New System.Drawing.Point(14, 237)
        Me.TeltanorLabel9.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.Text = "Plan / Level / Vendor 4:"
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.Location = New System.Drawing.Point(200, 234)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlan4.TabIndex = 15
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.Location = New System.Drawing.Point(256, 234)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(50, 20)
        Me.qtxtLevel4.TabIndex = 16
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.Location = New System.Drawing.Point(312, 234)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(70, 20)
        Me.qtxtVendor4.TabIndex = 17
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = False
        Me.TeltanorLabel10.Location = New System.Drawing.Point(14, 264)
        Me.TeltanorLabel10.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.Text = "Plan / Level / Vendor 5:"
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.Location = New System.Drawing.Point(200, 261)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(50, 20)
        Me.qtxtPlan5.TabIndex = 18
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.Location = New System.Drawing.Point(256, 261)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(50, 20)
        Me.qtxtLevel5.TabIndex = 19
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.Location = New System.Drawing.Point(312, 261)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(70, 20)
        Me.qtxtVendor5.TabIndex = 20
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = False
        Me.TeltanorLabel11.Location = New System.Drawing.Point(14, 291)
        Me.TeltanorLabel11.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.Text = "Employee Amount:"
        '
        'qtxtEmployeeAmt
        '
        Me.qtxtEmployeeAmt.Location = New System.Drawing.Point(200, 288)
        Me.qtxtEmployeeAmt.MaxLength = 9
        Me.qtxtEmployeeAmt.Name = "qtxtEmployeeAmt"
        Me.qtxtEmployeeAmt.Size = New System.Drawing.Size(90, 20)
        Me.qtxtEmployeeAmt.TabIndex = 21
        '
        'qcmbEmployeeAmt
        '
        Me.qcmbEmployeeAmt.Location = New System.Drawing.Point(296, 288)
        Me.qcmbEmployeeAmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbEmployeeAmt.Name = "qcmbEmployeeAmt"
        Me.qcmbEmployeeAmt.Size = New System.Drawing.Size(120, 21)
        Me.qcmbEmployeeAmt.TabIndex = 22
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = False
        Me.TeltanorLabel12.Location = New System.Drawing.Point(14, 319)
        Me.TeltanorLabel12.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.Text = "Employer Amount:"
        '
        'qtxtEmployerAmt
        '
        Me.qtxtEmployerAmt.Location = New System.Drawing.Point(200, 316)
        Me.qtxtEmployerAmt.MaxLength = 9
        Me.qtxtEmployerAmt.Name = "qtxtEmployerAmt"
        Me.qtxtEmployerAmt.Size = New System.Drawing.Size(90, 20)
        Me.qtxtEmployerAmt.TabIndex = 23
        '
        'qcmbEmployerAmt
        '
        Me.qcmbEmployerAmt.Location = New System.Drawing.Point(296, 316)
        Me.qcmbEmployerAmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbEmployerAmt.Name = "qcmbEmployerAmt"
        Me.qcmbEmployerAmt.Size = New System.Drawing.Size(120, 21)
        Me.qcmbEmployerAmt.TabIndex = 24
        '
        'ucBM0920
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qcmbBxRunMode)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbUpdateMode)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qdateStart)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtPlanFrom)
        Me.Controls.Add(Me.qtxtPlanTo)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtPlan1)
        Me.Controls.Add(Me.qtxtLevel1)
        Me.Controls.Add(Me.qtxtVendor1)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qtxtPlan2)
        Me.Controls.Add(Me.qtxtLevel2)
        Me.Controls.Add(Me.qtxtVendor2)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qtxtPlan3)
        Me.Controls.Add(Me.qtxtLevel3)
        Me.Controls.Add(Me.qtxtVendor3)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.qtxtPlan4)
        Me.Controls.Add(Me.qtxtLevel4)
        Me.Controls.Add(Me.qtxtVendor4)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.qtxtPlan5)
        Me.Controls.Add(Me.qtxtLevel5)
        Me.Controls.Add(Me.qtxtVendor5)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtEmployeeAmt)
        Me.Controls.Add(Me.qcmbEmployeeAmt)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qtxtEmployerAmt)
        Me.Controls.Add(Me.qcmbEmployerAmt)
        Me.Name = "ucBM0920"
        Me.Size = New System.Drawing.Size(720, 360)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbUpdateMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEmployeeAmt As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbEmployeeAmt As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEmployerAmt As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbEmployerAmt As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
