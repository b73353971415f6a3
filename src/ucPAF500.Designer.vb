<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAF500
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
        Me.qdateCutoff = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateBoard = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbRunType = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qdateCutoff
        '
        Me.qdateCutoff.AssociateLabel = Nothing
        Me.qdateCutoff.AssociateLabelAutoSize = False
        Me.qdateCutoff.AssociateLabelHighlightOnFocus = False
        Me.qdateCutoff.AssociateLabelPadding = 0
        Me.qdateCutoff.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateCutoff.AssociateLabelText = Nothing
        Me.qdateCutoff.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateCutoff.ChangeBackColorOnFocus = True
        Me.qdateCutoff.CustomFormat = "MM/dd/yyyy"
        Me.qdateCutoff.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDateWhenInitialized
        Me.qdateCutoff.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateCutoff.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY1
        Me.qdateCutoff.Editable = True
        Me.qdateCutoff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateCutoff.HasAssociateLabel = False
        Me.qdateCutoff.Location = New System.Drawing.Point(126, 42)
        Me.qdateCutoff.Name = "qdateCutoff"
        Me.qdateCutoff.Size = New System.Drawing.Size(98, 20)
        Me.qdateCutoff.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateCutoff.TabIndex = 97
        Me.qdateCutoff.TabStop = False
        Me.qdateCutoff.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(55, 46)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel23.TabIndex = 98
        Me.TeltanorLabel23.Text = "Cut-off date:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qdateBoard
        '
        Me.qdateBoard.AssociateLabel = Nothing
        Me.qdateBoard.AssociateLabelAutoSize = False
        Me.qdateBoard.AssociateLabelHighlightOnFocus = False
        Me.qdateBoard.AssociateLabelPadding = 0
        Me.qdateBoard.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateBoard.AssociateLabelText = Nothing
        Me.qdateBoard.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateBoard.ChangeBackColorOnFocus = True
        Me.qdateBoard.CustomFormat = "MM/dd/yyyy"
        Me.qdateBoard.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDateWhenInitialized
        Me.qdateBoard.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateBoard.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY1
        Me.qdateBoard.Editable = True
        Me.qdateBoard.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateBoard.HasAssociateLabel = False
        Me.qdateBoard.Location = New System.Drawing.Point(126, 68)
        Me.qdateBoard.Name = "qdateBoard"
        Me.qdateBoard.Size = New System.Drawing.Size(98, 20)
        Me.qdateBoard.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateBoard.TabIndex = 99
        Me.qdateBoard.TabStop = False
        Me.qdateBoard.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(55, 72)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel1.TabIndex = 100
        Me.TeltanorLabel1.Text = "Board date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbRunType
        '
        Me.qcmbRunType.AssociateLabel = Nothing
        Me.qcmbRunType.AssociateLabelAutoSize = False
        Me.qcmbRunType.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunType.AssociateLabelPadding = 0
        Me.qcmbRunType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRunType.AssociateLabelText = Nothing
        Me.qcmbRunType.BackColor = System.Drawing.Color.White
        Me.qcmbRunType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRunType.Editable = True
        Me.qcmbRunType.FormattingEnabled = True
        Me.qcmbRunType.GrowOnGotFocus = False
        Me.qcmbRunType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbRunType.HasAssociateLabel = False
        Me.qcmbRunType.IsMasterFile = False
        Me.qcmbRunType.Location = New System.Drawing.Point(126, 94)
        Me.qcmbRunType.Name = "qcmbRunType"
        Me.qcmbRunType.Size = New System.Drawing.Size(205, 21)
        Me.qcmbRunType.TabIndex = 119
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(60, 97)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel30.TabIndex = 120
        Me.TeltanorLabel30.Text = "Run Type:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'ucPAF500
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbRunType)
        Me.Controls.Add(Me.TeltanorLabel30)
        Me.Controls.Add(Me.qdateBoard)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdateCutoff)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucPAF500"
        Me.Size = New System.Drawing.Size(454, 221)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdateCutoff As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateBoard As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRunType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
