Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFDistrict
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.qcmbSSNDi1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblEmployer
        '
        Me.lblEmployer.Location = New System.Drawing.Point(22, 6)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(91, 13)
        Me.lblEmployer.TabIndex = 96
        Me.lblEmployer.Text = "District:"
        Me.lblEmployer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcmbSSNDi1
        '
        Me.qcmbSSNDi1.AssociateLabel = Nothing
        Me.qcmbSSNDi1.AssociateLabelAutoSize = False
        Me.qcmbSSNDi1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi1.AssociateLabelPadding = 0
        Me.qcmbSSNDi1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi1.AssociateLabelText = Nothing
        Me.qcmbSSNDi1.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi1.Editable = True
        Me.qcmbSSNDi1.FormattingEnabled = True
        Me.qcmbSSNDi1.GrowOnGotFocus = False
        Me.qcmbSSNDi1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi1.HasAssociateLabel = False
        Me.qcmbSSNDi1.IsMasterFile = False
        Me.qcmbSSNDi1.Location = New System.Drawing.Point(119, 3)
        Me.qcmbSSNDi1.Name = "qcmbSSNDi1"
        Me.qcmbSSNDi1.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi1.Sorted = True
        Me.qcmbSSNDi1.TabIndex = 0
        '
        'qcmbSSNDi2
        '
        Me.qcmbSSNDi2.AssociateLabel = Nothing
        Me.qcmbSSNDi2.AssociateLabelAutoSize = False
        Me.qcmbSSNDi2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi2.AssociateLabelPadding = 0
        Me.qcmbSSNDi2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi2.AssociateLabelText = Nothing
        Me.qcmbSSNDi2.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi2.Editable = True
        Me.qcmbSSNDi2.FormattingEnabled = True
        Me.qcmbSSNDi2.GrowOnGotFocus = False
        Me.qcmbSSNDi2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi2.HasAssociateLabel = False
        Me.qcmbSSNDi2.IsMasterFile = False
        Me.qcmbSSNDi2.Location = New System.Drawing.Point(165, 3)
        Me.qcmbSSNDi2.Name = "qcmbSSNDi2"
        Me.qcmbSSNDi2.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi2.Sorted = True
        Me.qcmbSSNDi2.TabIndex = 1
        '
        'qcmbSSNDi3
        '
        Me.qcmbSSNDi3.AssociateLabel = Nothing
        Me.qcmbSSNDi3.AssociateLabelAutoSize = False
        Me.qcmbSSNDi3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi3.AssociateLabelPadding = 0
        Me.qcmbSSNDi3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi3.AssociateLabelText = Nothing
        Me.qcmbSSNDi3.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi3.Editable = True
        Me.qcmbSSNDi3.FormattingEnabled = True
        Me.qcmbSSNDi3.GrowOnGotFocus = False
        Me.qcmbSSNDi3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi3.HasAssociateLabel = False
        Me.qcmbSSNDi3.IsMasterFile = False
        Me.qcmbSSNDi3.Location = New System.Drawing.Point(211, 3)
        Me.qcmbSSNDi3.Name = "qcmbSSNDi3"
        Me.qcmbSSNDi3.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi3.Sorted = True
        Me.qcmbSSNDi3.TabIndex = 2
        '
        'qcmbSSNDi4
        '
        Me.qcmbSSNDi4.AssociateLabel = Nothing
        Me.qcmbSSNDi4.AssociateLabelAutoSize = False
        Me.qcmbSSNDi4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi4.AssociateLabelPadding = 0
        Me.qcmbSSNDi4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi4.AssociateLabelText = Nothing
        Me.qcmbSSNDi4.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi4.Editable = True
        Me.qcmbSSNDi4.FormattingEnabled = True
        Me.qcmbSSNDi4.GrowOnGotFocus = False
        Me.qcmbSSNDi4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi4.HasAssociateLabel = False
        Me.qcmbSSNDi4.IsMasterFile = False
        Me.qcmbSSNDi4.Location = New System.Drawing.Point(257, 3)
        Me.qcmbSSNDi4.Name = "qcmbSSNDi4"
        Me.qcmbSSNDi4.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi4.Sorted = True
        Me.qcmbSSNDi4.TabIndex = 3
        '
        'qcmbSSNDi5
        '
        Me.qcmbSSNDi5.AssociateLabel = Nothing
        Me.qcmbSSNDi5.AssociateLabelAutoSize = False
        Me.qcmbSSNDi5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi5.AssociateLabelPadding = 0
        Me.qcmbSSNDi5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi5.AssociateLabelText = Nothing
        Me.qcmbSSNDi5.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi5.Editable = True
        Me.qcmbSSNDi5.FormattingEnabled = True
        Me.qcmbSSNDi5.GrowOnGotFocus = False
        Me.qcmbSSNDi5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi5.HasAssociateLabel = False
        Me.qcmbSSNDi5.IsMasterFile = False
        Me.qcmbSSNDi5.Location = New System.Drawing.Point(305, 3)
        Me.qcmbSSNDi5.Name = "qcmbSSNDi5"
        Me.qcmbSSNDi5.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi5.Sorted = True
        Me.qcmbSSNDi5.TabIndex = 4
        '
        'qcmbSSNDi10
        '
        Me.qcmbSSNDi10.AssociateLabel = Nothing
        Me.qcmbSSNDi10.AssociateLabelAutoSize = False
        Me.qcmbSSNDi10.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi10.AssociateLabelPadding = 0
        Me.qcmbSSNDi10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi10.AssociateLabelText = Nothing
        Me.qcmbSSNDi10.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi10.Editable = True
        Me.qcmbSSNDi10.FormattingEnabled = True
        Me.qcmbSSNDi10.GrowOnGotFocus = False
        Me.qcmbSSNDi10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi10.HasAssociateLabel = False
        Me.qcmbSSNDi10.IsMasterFile = False
        Me.qcmbSSNDi10.Location = New System.Drawing.Point(537, 3)
        Me.qcmbSSNDi10.Name = "qcmbSSNDi10"
        Me.qcmbSSNDi10.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi10.Sorted = True
        Me.qcmbSSNDi10.TabIndex = 9
        '
        'qcmbSSNDi9
        '
        Me.qcmbSSNDi9.AssociateLabel = Nothing
        Me.qcmbSSNDi9.AssociateLabelAutoSize = False
        Me.qcmbSSNDi9.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi9.AssociateLabelPadding = 0
        Me.qcmbSSNDi9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi9.AssociateLabelText = Nothing
        Me.qcmbSSNDi9.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi9.Editable = True
        Me.qcmbSSNDi9.FormattingEnabled = True
        Me.qcmbSSNDi9.GrowOnGotFocus = False
        Me.qcmbSSNDi9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi9.HasAssociateLabel = False
        Me.qcmbSSNDi9.IsMasterFile = False
        Me.qcmbSSNDi9.Location = New System.Drawing.Point(489, 3)
        Me.qcmbSSNDi9.Name = "qcmbSSNDi9"
        Me.qcmbSSNDi9.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi9.Sorted = True
        Me.qcmbSSNDi9.TabIndex = 8
        '
        'qcmbSSNDi8
        '
        Me.qcmbSSNDi8.AssociateLabel = Nothing
        Me.qcmbSSNDi8.AssociateLabelAutoSize = False
        Me.qcmbSSNDi8.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi8.AssociateLabelPadding = 0
        Me.qcmbSSNDi8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi8.AssociateLabelText = Nothing
        Me.qcmbSSNDi8.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi8.Editable = True
        Me.qcmbSSNDi8.FormattingEnabled = True
        Me.qcmbSSNDi8.GrowOnGotFocus = False
        Me.qcmbSSNDi8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi8.HasAssociateLabel = False
        Me.qcmbSSNDi8.IsMasterFile = False
        Me.qcmbSSNDi8.Location = New System.Drawing.Point(443, 3)
        Me.qcmbSSNDi8.Name = "qcmbSSNDi8"
        Me.qcmbSSNDi8.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi8.Sorted = True
        Me.qcmbSSNDi8.TabIndex = 7
        '
        'qcmbSSNDi7
        '
        Me.qcmbSSNDi7.AssociateLabel = Nothing
        Me.qcmbSSNDi7.AssociateLabelAutoSize = False
        Me.qcmbSSNDi7.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi7.AssociateLabelPadding = 0
        Me.qcmbSSNDi7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi7.AssociateLabelText = Nothing
        Me.qcmbSSNDi7.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi7.Editable = True
        Me.qcmbSSNDi7.FormattingEnabled = True
        Me.qcmbSSNDi7.GrowOnGotFocus = False
        Me.qcmbSSNDi7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi7.HasAssociateLabel = False
        Me.qcmbSSNDi7.IsMasterFile = False
        Me.qcmbSSNDi7.Location = New System.Drawing.Point(397, 3)
        Me.qcmbSSNDi7.Name = "qcmbSSNDi7"
        Me.qcmbSSNDi7.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi7.Sorted = True
        Me.qcmbSSNDi7.TabIndex = 6
        '
        'qcmbSSNDi6
        '
        Me.qcmbSSNDi6.AssociateLabel = Nothing
        Me.qcmbSSNDi6.AssociateLabelAutoSize = False
        Me.qcmbSSNDi6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi6.AssociateLabelPadding = 0
        Me.qcmbSSNDi6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi6.AssociateLabelText = Nothing
        Me.qcmbSSNDi6.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi6.Editable = True
        Me.qcmbSSNDi6.FormattingEnabled = True
        Me.qcmbSSNDi6.GrowOnGotFocus = False
        Me.qcmbSSNDi6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbSSNDi6.HasAssociateLabel = False
        Me.qcmbSSNDi6.IsMasterFile = False
        Me.qcmbSSNDi6.Location = New System.Drawing.Point(351, 3)
        Me.qcmbSSNDi6.Name = "qcmbSSNDi6"
        Me.qcmbSSNDi6.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi6.Sorted = True
        Me.qcmbSSNDi6.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(583, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Leave Blank for All"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucMFDistrict
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qcmbSSNDi10)
        Me.Controls.Add(Me.qcmbSSNDi9)
        Me.Controls.Add(Me.qcmbSSNDi8)
        Me.Controls.Add(Me.qcmbSSNDi7)
        Me.Controls.Add(Me.qcmbSSNDi6)
        Me.Controls.Add(Me.qcmbSSNDi5)
        Me.Controls.Add(Me.qcmbSSNDi4)
        Me.Controls.Add(Me.qcmbSSNDi3)
        Me.Controls.Add(Me.qcmbSSNDi2)
        Me.Controls.Add(Me.qcmbSSNDi1)
        Me.Controls.Add(Me.lblEmployer)
        Me.Name = "ucMFDistrict"
        Me.Size = New System.Drawing.Size(762, 26)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblEmployer As Label
    Friend WithEvents qcmbSSNDi1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As Label
End Class
