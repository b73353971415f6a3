<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDED700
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
        Me.qcmbPrintCert = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.ucCert = New RalviDor.ucMFEmpType()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintClass = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.ucClassified = New RalviDor.ucMFEmpType()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintMgt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.ucManagement = New RalviDor.ucMFEmpType()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintRetiree = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.ucRetiree = New RalviDor.ucMFEmpType()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintCOBRA = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.ucCobra = New RalviDor.ucMFEmpType()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtNumBlank = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSSNEXTREF = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qchkSkipPrime = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkSkipZeroVD = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "Print Certificated:"
        '
        'qcmbPrintCert
        '
        Me.qcmbPrintCert.Location = New System.Drawing.Point(200, 16)
        Me.qcmbPrintCert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintCert.Name = "qcmbPrintCert"
        Me.qcmbPrintCert.Size = New System.Drawing.Size(80, 21)
        Me.qcmbPrintCert.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 47)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Certificated Employee Types:"
        '
        'ucCert
        '
        Me.ucCert.Location = New System.Drawing.Point(200, 44)
        Me.ucCert.Name = "ucCert"
        Me.ucCert.Size = New System.Drawing.Size(410, 26)
        Me.ucCert.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 80)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Print Classified:"
        '
        'qcmbPrintClass
        '
        Me.qcmbPrintClass.Location = New System.Drawing.Point(200, 77)
        Me.qcmbPrintClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintClass.Name = "qcmbPrintClass"
        Me.qcmbPrintClass.Size = New System.Drawing.Size(80, 21)
        Me.qcmbPrintClass.TabIndex = 2
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 108)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Classified Employee Types:"
        '
        'ucClassified
        '
        Me.ucClassified.Location = New System.Drawing.Point(200, 105)
        Me.ucClassified.Name = "ucClassified"
        Me.ucClassified.Size = New System.Drawing.Size(410, 26)
        Me.ucClassified.TabIndex = 3
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 141)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Print Management:"
        '
        'qcmbPrintMgt
        '
        Me.qcmbPrintMgt.Location = New System.Drawing.Point(200, 138)
        Me.qcmbPrintMgt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintMgt.Name = "qcmbPrintMgt"
        Me.qcmbPrintMgt.Size = New System.Drawing.Size(80, 21)
        Me.qcmbPrintMgt.TabIndex = 4
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 169)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Management Employee Types:"
        '
        'ucManagement
        '
        Me.ucManagement.Location = New System.Drawing.Point(200, 166)
        Me.ucManagement.Name = "ucManagement"
        Me.ucManagement.Size = New System.Drawing.Size(410, 26)
        Me.ucManagement.TabIndex = 5
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = False
        Me.TeltanorLabel7.Location = New System.Drawing.Point(14, 202)
        Me.TeltanorLabel7.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.Text = "Print Retirees:"
        '
        'qcmbPrintRetiree
        '
        Me.qcmbPrintRetiree.Location = New System.Drawing.Point(200, 199)
        Me.qcmbPrintRetiree.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintRetiree.Name = "qcmbPrintRetiree"
        Me.qcmbPrintRetiree.Size = New System.Drawing.Size(80, 21)
        Me.qcmbPrintRetiree.TabIndex = 6
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = False
        Me.TeltanorLabel8.Location = New System.Drawing.Point(14, 230)
        Me.TeltanorLabel8.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.Text = "Retiree Employee Types:"
        '
        'ucRetiree
        '
        Me.ucRetiree.Location = New System.Drawing.Point(200, 227)
        Me.ucRetiree.Name = "ucRetiree"
        Me.ucRetiree.Size = New System.Drawing.Size(410, 26)
        Me.ucRetiree.TabIndex = 7
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = False
        Me.TeltanorLabel9.Location = New System.Drawing.Point(14, 263)
        Me.TeltanorLabel9.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.Text = "Print COBRA:"
        '
        'qcmbPrintCOBRA
        '
        Me.qcmbPrintCOBRA.Location = New System.Drawing.Point(200, 260)
        Me.qcmbPrintCOBRA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintCOBRA.Name = "qcmbPrintCOBRA"
        Me.qcmbPrintCOBRA.Size = New System.Drawing.Size(80, 21)
        Me.qcmbPrintCOBRA.TabIndex = 8
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = False
        Me.TeltanorLabel10.Location = New System.Drawing.Point(14, 291)
        Me.TeltanorLabel10.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.Text = "COBRA Employee Types:"
        '
        'ucCobra
        '
        Me.ucCobra.Location = New System.Drawing.Point(200, 288)
        Me.ucCobra.Name = "ucCobra"
        Me.ucCobra.Size = New System.Drawing.Size(410, 26)
        Me.ucCobra.TabIndex = 9
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = False
        Me.TeltanorLabel11.Location = New System.Drawing.Point(14, 324)
        Me.TeltanorLabel11.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.Text = "Number of Blank Lines:"
        '
        'qtxtNumBlank
        '
        Me.qtxtNumBlank.Location = New System.Drawing.Point(200, 321)
        Me.qtxtNumBlank.MaxLength = 2
        Me.qtxtNumBlank.Name = "qtxtNumBlank"
        Me.qtxtNumBlank.Size = New System.Drawing.Size(28, 20)
        Me.qtxtNumBlank.TabIndex = 10
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = False
        Me.TeltanorLabel12.Location = New System.Drawing.Point(14, 351)
        Me.TeltanorLabel12.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.Text = "Sort Option:"
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.Location = New System.Drawing.Point(200, 348)
        Me.qcmbSortOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(200, 21)
        Me.qcmbSortOption.TabIndex = 11
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = False
        Me.TeltanorLabel13.Location = New System.Drawing.Point(14, 379)
        Me.TeltanorLabel13.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.Text = "Print SSN or EXTREF:"
        '
        'qcmbSSNEXTREF
        '
        Me.qcmbSSNEXTREF.Location = New System.Drawing.Point(200, 376)
        Me.qcmbSSNEXTREF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNEXTREF.Name = "qcmbSSNEXTREF"
        Me.qcmbSSNEXTREF.Size = New System.Drawing.Size(120, 21)
        Me.qcmbSSNEXTREF.TabIndex = 12
        '
        'qchkSkipPrime
        '
        Me.qchkSkipPrime.Location = New System.Drawing.Point(200, 404)
        Me.qchkSkipPrime.Text = "Skip employees without a prime assignment"
        Me.qchkSkipPrime.Name = "qchkSkipPrime"
        Me.qchkSkipPrime.Size = New System.Drawing.Size(300, 20)
        Me.qchkSkipPrime.TabIndex = 13
        '
        'qchkSkipZeroVD
        '
        Me.qchkSkipZeroVD.Location = New System.Drawing.Point(200, 431)
        Me.qchkSkipZeroVD.Text = "Skip voluntary deductions with zero amounts"
        Me.qchkSkipZeroVD.Name = "qchkSkipZeroVD"
        Me.qchkSkipZeroVD.Size = New System.Drawing.Size(300, 20)
        Me.qchkSkipZeroVD.TabIndex = 14
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = False
        Me.TeltanorLabel14.Location = New System.Drawing.Point(14, 461)
        Me.TeltanorLabel14.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.Text = "Output File Name:"
        '
        'qtxtFileName
        '
        Me.qtxtFileName.Location = New System.Drawing.Point(200, 458)
        Me.qtxtFileName.MaxLength = 30
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(200, 20)
        Me.qtxtFileName.TabIndex = 15
        '
        'ucDED700
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbPrintCert)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.ucCert)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbPrintClass)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.ucClassified)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qcmbPrintMgt)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.ucManagement)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbPrintRetiree)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.ucRetiree)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.qcmbPrintCOBRA)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.ucCobra)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtNumBlank)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qcmbSSNEXTREF)
        Me.Controls.Add(Me.qchkSkipPrime)
        Me.Controls.Add(Me.qchkSkipZeroVD)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.qtxtFileName)
        Me.Name = "ucDED700"
        Me.Size = New System.Drawing.Size(720, 501)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintCert As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ucCert As RalviDor.ucMFEmpType
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintClass As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ucClassified As RalviDor.ucMFEmpType
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintMgt As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ucManagement As RalviDor.ucMFEmpType
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintRetiree As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ucRetiree As RalviDor.ucMFEmpType
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintCOBRA As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ucCobra As RalviDor.ucMFEmpType
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtNumBlank As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSSNEXTREF As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qchkSkipPrime As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkSkipZeroVD As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
