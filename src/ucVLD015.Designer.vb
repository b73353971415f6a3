<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVLD015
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
        Me.qtxtBenHistFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtProcMonth = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtProcYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycleB = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMoB = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYearB = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCycle9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYear9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtDedProcFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDedProcTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "History File:"
        '
        'qtxtBenHistFile
        '
        Me.qtxtBenHistFile.Location = New System.Drawing.Point(200, 16)
        Me.qtxtBenHistFile.MaxLength = 6
        Me.qtxtBenHistFile.Name = "qtxtBenHistFile"
        Me.qtxtBenHistFile.Size = New System.Drawing.Size(100, 20)
        Me.qtxtBenHistFile.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 46)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Processing Month / Year:"
        '
        'qtxtProcMonth
        '
        Me.qtxtProcMonth.Location = New System.Drawing.Point(200, 43)
        Me.qtxtProcMonth.MaxLength = 2
        Me.qtxtProcMonth.Name = "qtxtProcMonth"
        Me.qtxtProcMonth.Size = New System.Drawing.Size(28, 20)
        Me.qtxtProcMonth.TabIndex = 1
        '
        'qtxtProcYear
        '
        Me.qtxtProcYear.Location = New System.Drawing.Point(234, 43)
        Me.qtxtProcYear.MaxLength = 2
        Me.qtxtProcYear.Name = "qtxtProcYear"
        Me.qtxtProcYear.Size = New System.Drawing.Size(28, 20)
        Me.qtxtProcYear.TabIndex = 2
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 73)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Group B Cycle / Month / Year:"
        '
        'qtxtCycleB
        '
        Me.qtxtCycleB.Location = New System.Drawing.Point(200, 70)
        Me.qtxtCycleB.MaxLength = 2
        Me.qtxtCycleB.Name = "qtxtCycleB"
        Me.qtxtCycleB.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycleB.TabIndex = 3
        '
        'qtxtMoB
        '
        Me.qtxtMoB.Location = New System.Drawing.Point(234, 70)
        Me.qtxtMoB.MaxLength = 2
        Me.qtxtMoB.Name = "qtxtMoB"
        Me.qtxtMoB.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMoB.TabIndex = 4
        '
        'qtxtYearB
        '
        Me.qtxtYearB.Location = New System.Drawing.Point(268, 70)
        Me.qtxtYearB.MaxLength = 2
        Me.qtxtYearB.Name = "qtxtYearB"
        Me.qtxtYearB.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYearB.TabIndex = 5
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 100)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Cycle / Month / Year 0:"
        '
        'qtxtCycle0
        '
        Me.qtxtCycle0.Location = New System.Drawing.Point(200, 97)
        Me.qtxtCycle0.MaxLength = 2
        Me.qtxtCycle0.Name = "qtxtCycle0"
        Me.qtxtCycle0.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle0.TabIndex = 6
        '
        'qtxtMo0
        '
        Me.qtxtMo0.Location = New System.Drawing.Point(234, 97)
        Me.qtxtMo0.MaxLength = 2
        Me.qtxtMo0.Name = "qtxtMo0"
        Me.qtxtMo0.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo0.TabIndex = 7
        '
        'qtxtYear0
        '
        Me.qtxtYear0.Location = New System.Drawing.Point(268, 97)
        Me.qtxtYear0.MaxLength = 2
        Me.qtxtYear0.Name = "qtxtYear0"
        Me.qtxtYear0.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear0.TabIndex = 8
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 127)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Cycle / Month / Year 1:"
        '
        'qtxtCycle1
        '
        Me.qtxtCycle1.Location = New System.Drawing.Point(200, 124)
        Me.qtxtCycle1.MaxLength = 2
        Me.qtxtCycle1.Name = "qtxtCycle1"
        Me.qtxtCycle1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle1.TabIndex = 9
        '
        'qtxtMo1
        '
        Me.qtxtMo1.Location = New System.Drawing.Point(234, 124)
        Me.qtxtMo1.MaxLength = 2
        Me.qtxtMo1.Name = "qtxtMo1"
        Me.qtxtMo1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo1.TabIndex = 10
        '
        'qtxtYear1
        '
        Me.qtxtYear1.Location = New System.Drawing.Point(268, 124)
        Me.qtxtYear1.MaxLength = 2
        Me.qtxtYear1.Name = "qtxtYear1"
        Me.qtxtYear1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear1.TabIndex = 11
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 154)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Cycle / Month / Year 2:"
        '
        'qtxtCycle2
        '
        Me.qtxtCycle2.Location = New System.Drawing.Point(200, 151)
        Me.qtxtCycle2.MaxLength = 2
        Me.qtxtCycle2.Name = "qtxtCycle2"
        Me.qtxtCycle2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle2.TabIndex = 12
        '
        'qtxtMo2
        '
        Me.qtxtMo2.Location = New System.Drawing.Point(234, 151)
        Me.qtxtMo2.MaxLength = 2
        Me.qtxtMo2.Name = "qtxtMo2"
        Me.qtxtMo2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo2.TabIndex = 13
        '
        'qtxtYear2
        '
        Me.qtxtYear2.Location = New System.Drawing.Point(268, 151)
        Me.qtxtYear2.MaxLength = 2
        Me.qtxtYear2.Name = "qtxtYear2"
        Me.qtxtYear2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear2.TabIndex = 14
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = False
        Me.TeltanorLabel7.Location = New System.Drawing.Point(14, 181)
        Me.TeltanorLabel7.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.Text = "Cycle / Month / Year 3:"
        '
        'qtxtCycle3
        '
        Me.qtxtCycle3.Location = New System.Drawing.Point(200, 178)
        Me.qtxtCycle3.MaxLength = 2
        Me.qtxtCycle3.Name = "qtxtCycle3"
        Me.qtxtCycle3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle3.TabIndex = 15
        '
        'qtxtMo3
        '
        Me.qtxtMo3.Location = New System.Drawing.Point(234, 178)
        Me.qtxtMo3.MaxLength = 2
        Me.qtxtMo3.Name = "qtxtMo3"
        Me.qtxtMo3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo3.TabIndex = 16
        '
        'qtxtYear3
        '
        Me.qtxtYear3.Location = New System.Drawing.Point(268, 178)
        Me.qtxtYear3.MaxLength = 2
        Me.qtxtYear3.Name = "qtxtYear3"
        Me.qtxtYear3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear3.TabIndex = 17
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = False
        Me.TeltanorLabel8.Location = New System.Drawing.Point(14, 208)
        Me.TeltanorLabel8.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.Text = "Cycle / Month / Year 4:"
        '
        'qtxtCycle4
        '
        Me.qtxtCycle4.Location = New System.Drawing.Point(200, 205)
        Me.qtxtCycle4.MaxLength = 2
        Me.qtxtCycle4.Name = "qtxtCycle4"
        Me.qtxtCycle4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle4.TabIndex = 18
        '
        'qtxtMo4
        '
        Me.qtxtMo4.Location = New System.Drawing.Point(234, 205)
        Me.qtxtMo4.MaxLength = 2
        Me.qtxtMo4.Name = "qtxtMo4"
        Me.qtxtMo4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo4.TabIndex = 19
        '
        'qtxtYear4
        '
        Me.qtxtYear4.Location = New System.Drawing.Point(268, 205)
        Me.qtxtYear4.MaxLength = 2
        Me.qtxtYear4.Name = "qtxtYear4"
        Me.qtxtYear4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear4.TabIndex = 20
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = False
        Me.TeltanorLabel9.Location = New System.Drawing.Point(14, 235)
        Me.TeltanorLabel9.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.Text = "Cycle / Month / Year 5:"
        '
        'qtxtCycle5
        '
        Me.qtxtCycle5.Location = New System.Drawing.Point(200, 232)
        Me.qtxtCycle5.MaxLength = 2
        Me.qtxtCycle5.Name = "qtxtCycle5"
        Me.qtxtCycle5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle5.TabIndex = 21
        '
        'qtxtMo5
        '
        Me.qtxtMo5.Location = New System.Drawing.Point(234, 232)
        Me.qtxtMo5.MaxLength = 2
        Me.qtxtMo5.Name = "qtxtMo5"
        Me.qtxtMo5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo5.TabIndex = 22
        '
        'qtxtYear5
        '
        Me.qtxtYear5.Location = New System.Drawing.Point(268, 232)
        Me.qtxtYear5.MaxLength = 2
        Me.qtxtYear5.Name = "qtxtYear5"
        Me.qtxtYear5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear5.TabIndex = 23
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = False
        Me.TeltanorLabel10.Location = New System.Drawing.Point(14, 262)
        Me.TeltanorLabel10.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.Text = "Cycle / Month / Year 6:"
        '
        'qtxtCycle6
        '
        Me.qtxtCycle6.Location = New System.Drawing.Point(200, 259)
        Me.qtxtCycle6.MaxLength = 2
        Me.qtxtCycle6.Name = "qtxtCycle6"
        Me.qtxtCycle6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle6.TabIndex = 24
        '
        'qtxtMo6
        '
        Me.qtxtMo6.Location = New System.Drawing.Point(234, 259)
        Me.qtxtMo6.MaxLength = 2
        Me.qtxtMo6.Name = "qtxtMo6"
        Me.qtxtMo6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo6.TabIndex = 25
        '
        'qtxtYear6
        '
        Me.qtxtYear6.Location = New System.Drawing.Point(268, 259)
        Me.qtxtYear6.MaxLength = 2
        Me.qtxtYear6.Name = "qtxtYear6"
        Me.qtxtYear6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear6.TabIndex = 26
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = False
        Me.TeltanorLabel11.Location = New System.Drawing.Point(14, 289)
        Me.TeltanorLabel11.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.Text = "Cycle / Month / Year 7:"
        '
        'qtxtCycle7
        '
        Me.qtxtCycle7.Location = New System.Drawing.Point(200, 286)
        Me.qtxtCycle7.MaxLength = 2
        Me.qtxtCycle7.Name = "qtxtCycle7"
        Me.qtxtCycle7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle7.TabIndex = 27
        '
        'qtxtMo7
        '
        Me.qtxtMo7.Location = New System.Drawing.Point(234, 286)
        Me.qtxtMo7.MaxLength = 2
        Me.qtxtMo7.Name = "qtxtMo7"
        Me.qtxtMo7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo7.TabIndex = 28
        '
        'qtxtYear7
        '
        Me.qtxtYear7.Location = New System.Drawing.Point(268, 286)
        Me.qtxtYear7.MaxLength = 2
        Me.qtxtYear7.Name = "qtxtYear7"
        Me.qtxtYear7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear7.TabIndex = 29
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = False
        Me.TeltanorLabel12.Location = New System.Drawing.Point(14, 316)
        Me.TeltanorLabel12.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.Text = "Cycle / Month / Year 8:"
        '
        'qtxtCycle8
        '
        Me.qtxtCycle8.Location = New System.Drawing.Point(200, 313)
        Me.qtxtCycle8.MaxLength = 2
        Me.qtxtCycle8.Name = "qtxtCycle8"
        Me.qtxtCycle8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle8.TabIndex = 30
        '
        'qtxtMo8
        '
        Me.qtxtMo8.Location = New System.Drawing.Point(234, 313)
        Me.qtxtMo8.MaxLength = 2
        Me.qtxtMo8.Name = "qtxtMo8"
        Me.qtxtMo8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo8.TabIndex = 31
        '
        'qtxtYear8
        '
        Me.qtxtYear8.Location = New System.Drawing.Point(268, 313)
        Me.qtxtYear8.MaxLength = 2
        Me.qtxtYear8.Name = "qtxtYear8"
        Me.qtxtYear8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear8.TabIndex = 32
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = False
        Me.TeltanorLabel13.Location = New System.Drawing.Point(14, 343)
        Me.TeltanorLabel13.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.Text = "Cycle / Month / Year 9:"
        '
        'qtxtCycle9
        '
        Me.qtxtCycle9.Location = New System.Drawing.Point(200, 340)
        Me.qtxtCycle9.MaxLength = 2
        Me.qtxtCycle9.Name = "qtxtCycle9"
        Me.qtxtCycle9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtCycle9.TabIndex = 33
        '
        'qtxtMo9
        '
        Me.qtxtMo9.Location = New System.Drawing.Point(234, 340)
        Me.qtxtMo9.MaxLength = 2
        Me.qtxtMo9.Name = "qtxtMo9"
        Me.qtxtMo9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtMo9.TabIndex = 34
        '
        'qtxtYear9
        '
        Me.qtxtYear9.Location = New System.Drawing.Point(268, 340)
        Me.qtxtYear9.MaxLength = 2
        Me.qtxtYear9.Name = "qtxtYear9"
        Me.qtxtYear9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear9.TabIndex = 35
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = False
        Me.TeltanorLabel14.Location = New System.Drawing.Point(14, 370)
        Me.TeltanorLabel14.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.Text = "Report Title:"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(200, 367)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRpTitle.TabIndex = 36
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = False
        Me.TeltanorLabel15.Location = New System.Drawing.Point(14, 397)
        Me.TeltanorLabel15.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.Text = "Deduction Cycle From / To:"
        '
        'qtxtDedProcFrom
        '
        Me.qtxtDedProcFrom.Location = New System.Drawing.Point(200, 394)
        Me.qtxtDedProcFrom.MaxLength = 2
        Me.qtxtDedProcFrom.Name = "qtxtDedProcFrom"
        Me.qtxtDedProcFrom.Size = New System.Drawing.Size(28, 20)
        Me.qtxtDedProcFrom.TabIndex = 37
        '
        'qtxtDedProcTo
        '
        Me.qtxtDedProcTo.Location = New System.Drawing.Point(234, 394)
        Me.qtxtDedProcTo.MaxLength = 2
        Me.qtxtDedProcTo.Name = "qtxtDedProcTo"
        Me.qtxtDedProcTo.Size = New System.Drawing.Size(28, 20)
        Me.qtxtDedProcTo.TabIndex = 38
        '
        'ucVLD015
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBenHistFile)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtProcMonth)
        Me.Controls.Add(Me.qtxtProcYear)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtCycleB)
        Me.Controls.Add(Me.qtxtMoB)
        Me.Controls.Add(Me.qtxtYearB)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtCycle0)
        Me.Controls.Add(Me.qtxtMo0)
        Me.Controls.Add(Me.qtxtYear0)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtCycle1)
        Me.Controls.Add(Me.qtxtMo1)
        Me.Controls.Add(Me.qtxtYear1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtCycle2)
        Me.Controls.Add(Me.qtxtMo2)
        Me.Controls.Add(Me.qtxtYear2)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qtxtCycle3)
        Me.Controls.Add(Me.qtxtMo3)
        Me.Controls.Add(Me.qtxtYear3)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qtxtCycle4)
        Me.Controls.Add(Me.qtxtMo4)
        Me.Controls.Add(Me.qtxtYear4)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.qtxtCycle5)
        Me.Controls.Add(Me.qtxtMo5)
        Me.Controls.Add(Me.qtxtYear5)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.qtxtCycle6)
        Me.Controls.Add(Me.qtxtMo6)
        Me.Controls.Add(Me.qtxtYear6)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtCycle7)
        Me.Controls.Add(Me.qtxtMo7)
        Me.Controls.Add(Me.qtxtYear7)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qtxtCycle8)
        Me.Controls.Add(Me.qtxtMo8)
        Me.Controls.Add(Me.qtxtYear8)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qtxtCycle9)
        Me.Controls.Add(Me.qtxtMo9)
        Me.Controls.Add(Me.qtxtYear9)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel15)
        Me.Controls.Add(Me.qtxtDedProcFrom)
        Me.Controls.Add(Me.qtxtDedProcTo)
        Me.Name = "ucVLD015"
        Me.Size = New System.Drawing.Size(720, 437)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBenHistFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtProcMonth As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtProcYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycleB As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMoB As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYearB As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCycle9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDedProcFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDedProcTo As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
