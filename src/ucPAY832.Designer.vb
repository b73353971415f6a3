<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY832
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
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDatePaidFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateDatePaidTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEffectiveYearFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEffectiveQuarterFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEffectiveYearTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEffectiveQuarterTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFPayCode1 = New RalviDor.ucMFPayCode()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSummaryType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "For District:"
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.Location = New System.Drawing.Point(200, 16)
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 47)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Report Title:"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(200, 44)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 74)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Date Paid From / To:"
        '
        'qdateDatePaidFrom
        '
        Me.qdateDatePaidFrom.Location = New System.Drawing.Point(200, 71)
        Me.qdateDatePaidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateDatePaidFrom.Name = "qdateDatePaidFrom"
        Me.qdateDatePaidFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdateDatePaidFrom.TabIndex = 2
        '
        'qdateDatePaidTo
        '
        Me.qdateDatePaidTo.Location = New System.Drawing.Point(306, 71)
        Me.qdateDatePaidTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateDatePaidTo.Name = "qdateDatePaidTo"
        Me.qdateDatePaidTo.Size = New System.Drawing.Size(100, 20)
        Me.qdateDatePaidTo.TabIndex = 3
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 101)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Effective Year / Quarter From:"
        '
        'qtxtEffectiveYearFrom
        '
        Me.qtxtEffectiveYearFrom.Location = New System.Drawing.Point(200, 98)
        Me.qtxtEffectiveYearFrom.MaxLength = 4
        Me.qtxtEffectiveYearFrom.Name = "qtxtEffectiveYearFrom"
        Me.qtxtEffectiveYearFrom.Size = New System.Drawing.Size(40, 20)
        Me.qtxtEffectiveYearFrom.TabIndex = 4
        '
        'qtxtEffectiveQuarterFrom
        '
        Me.qtxtEffectiveQuarterFrom.Location = New System.Drawing.Point(246, 98)
        Me.qtxtEffectiveQuarterFrom.MaxLength = 1
        Me.qtxtEffectiveQuarterFrom.Name = "qtxtEffectiveQuarterFrom"
        Me.qtxtEffectiveQuarterFrom.Size = New System.Drawing.Size(20, 20)
        Me.qtxtEffectiveQuarterFrom.TabIndex = 5
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 128)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Effective Year / Quarter To:"
        '
        'qtxtEffectiveYearTo
        '
        Me.qtxtEffectiveYearTo.Location = New System.Drawing.Point(200, 125)
        Me.qtxtEffectiveYearTo.MaxLength = 4
        Me.qtxtEffectiveYearTo.Name = "qtxtEffectiveYearTo"
        Me.qtxtEffectiveYearTo.Size = New System.Drawing.Size(40, 20)
        Me.qtxtEffectiveYearTo.TabIndex = 6
        '
        'qtxtEffectiveQuarterTo
        '
        Me.qtxtEffectiveQuarterTo.Location = New System.Drawing.Point(246, 125)
        Me.qtxtEffectiveQuarterTo.MaxLength = 1
        Me.qtxtEffectiveQuarterTo.Name = "qtxtEffectiveQuarterTo"
        Me.qtxtEffectiveQuarterTo.Size = New System.Drawing.Size(20, 20)
        Me.qtxtEffectiveQuarterTo.TabIndex = 7
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 155)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Pay Codes:"
        '
        'UcMFPayCode1
        '
        Me.UcMFPayCode1.Location = New System.Drawing.Point(200, 152)
        Me.UcMFPayCode1.Name = "UcMFPayCode1"
        Me.UcMFPayCode1.Size = New System.Drawing.Size(410, 26)
        Me.UcMFPayCode1.TabIndex = 8
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = False
        Me.TeltanorLabel7.Location = New System.Drawing.Point(14, 188)
        Me.TeltanorLabel7.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.Text = "Summary Type:"
        '
        'qcmbSummaryType
        '
        Me.qcmbSummaryType.Location = New System.Drawing.Point(200, 185)
        Me.qcmbSummaryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSummaryType.Name = "qcmbSummaryType"
        Me.qcmbSummaryType.Size = New System.Drawing.Size(200, 21)
        Me.qcmbSummaryType.TabIndex = 9
        '
        'ucPAY832
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qdateDatePaidFrom)
        Me.Controls.Add(Me.qdateDatePaidTo)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtEffectiveYearFrom)
        Me.Controls.Add(Me.qtxtEffectiveQuarterFrom)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtEffectiveYearTo)
        Me.Controls.Add(Me.qtxtEffectiveQuarterTo)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.UcMFPayCode1)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbSummaryType)
        Me.Name = "ucPAY832"
        Me.Size = New System.Drawing.Size(720, 229)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDatePaidFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateDatePaidTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEffectiveYearFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtEffectiveQuarterFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEffectiveYearTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtEffectiveQuarterTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPayCode1 As RalviDor.ucMFPayCode
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSummaryType As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
