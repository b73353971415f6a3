<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBEN310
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
      Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
      Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
      Me.qdtpPostDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
      Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
      Me.qdtpBenefitDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
      Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
      Me.SuspendLayout()
      '
      'TeltanorLabel4
      '
      Me.TeltanorLabel4.AutoSize = True
      Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel4.BorderWidth = 1.3!
      Me.TeltanorLabel4.Location = New System.Drawing.Point(130, 63)
      Me.TeltanorLabel4.Name = "TeltanorLabel4"
      Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel4.Size = New System.Drawing.Size(60, 13)
      Me.TeltanorLabel4.TabIndex = 72
      Me.TeltanorLabel4.Text = "Run Mode:"
      Me.TeltanorLabel4.WillDrawBorder = True
      '
      'qcmbMode
      '
      Me.qcmbMode.AssociateLabel = Nothing
      Me.qcmbMode.AssociateLabelAutoSize = False
      Me.qcmbMode.AssociateLabelHighlightOnFocus = False
      Me.qcmbMode.AssociateLabelPadding = 0
      Me.qcmbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftVerticallyCentered
      Me.qcmbMode.AssociateLabelText = Nothing
      Me.qcmbMode.BackColor = System.Drawing.Color.White
      Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
      Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.qcmbMode.Editable = True
      Me.qcmbMode.FormattingEnabled = True
      Me.qcmbMode.GrowOnGotFocus = False
      Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
      Me.qcmbMode.HasAssociateLabel = False
      Me.qcmbMode.IsMasterFile = False
      Me.qcmbMode.Location = New System.Drawing.Point(196, 60)
      Me.qcmbMode.Name = "qcmbMode"
      Me.qcmbMode.Size = New System.Drawing.Size(259, 21)
      Me.qcmbMode.TabIndex = 71
      '
      'qdtpPostDate
      '
      Me.qdtpPostDate.AssociateLabel = Nothing
      Me.qdtpPostDate.AssociateLabelAutoSize = False
      Me.qdtpPostDate.AssociateLabelHighlightOnFocus = False
      Me.qdtpPostDate.AssociateLabelPadding = 0
      Me.qdtpPostDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftVerticallyCentered
      Me.qdtpPostDate.AssociateLabelText = Nothing
      Me.qdtpPostDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
      Me.qdtpPostDate.ChangeBackColorOnFocus = True
      Me.qdtpPostDate.CustomFormat = "MM/dd/yyyy"
      Me.qdtpPostDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Allow
      Me.qdtpPostDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
      Me.qdtpPostDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.USAShort
      Me.qdtpPostDate.Editable = True
      Me.qdtpPostDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
      Me.qdtpPostDate.HasAssociateLabel = False
      Me.qdtpPostDate.Location = New System.Drawing.Point(196, 87)
      Me.qdtpPostDate.Name = "qdtpPostDate"
      Me.qdtpPostDate.Size = New System.Drawing.Size(105, 20)
      Me.qdtpPostDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTimeUpDown
      Me.qdtpPostDate.TabIndex = 73
      Me.qdtpPostDate.TabStop = False
      Me.qdtpPostDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
      '
      'TeltanorLabel2
      '
      Me.TeltanorLabel2.AutoSize = True
      Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel2.BorderWidth = 1.3!
      Me.TeltanorLabel2.Location = New System.Drawing.Point(133, 90)
      Me.TeltanorLabel2.Name = "TeltanorLabel2"
      Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel2.Size = New System.Drawing.Size(57, 13)
      Me.TeltanorLabel2.TabIndex = 74
      Me.TeltanorLabel2.Text = "Post Date:"
      Me.TeltanorLabel2.WillDrawBorder = True
      '
      'qdtpBenefitDate
      '
      Me.qdtpBenefitDate.AssociateLabel = Nothing
      Me.qdtpBenefitDate.AssociateLabelAutoSize = False
      Me.qdtpBenefitDate.AssociateLabelHighlightOnFocus = False
      Me.qdtpBenefitDate.AssociateLabelPadding = 0
      Me.qdtpBenefitDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftVerticallyCentered
      Me.qdtpBenefitDate.AssociateLabelText = Nothing
      Me.qdtpBenefitDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
      Me.qdtpBenefitDate.ChangeBackColorOnFocus = True
      Me.qdtpBenefitDate.CustomFormat = "MM/dd/yyyy"
      Me.qdtpBenefitDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Allow
      Me.qdtpBenefitDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
      Me.qdtpBenefitDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.USAShort
      Me.qdtpBenefitDate.Editable = True
      Me.qdtpBenefitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
      Me.qdtpBenefitDate.HasAssociateLabel = False
      Me.qdtpBenefitDate.Location = New System.Drawing.Point(196, 113)
      Me.qdtpBenefitDate.Name = "qdtpBenefitDate"
      Me.qdtpBenefitDate.Size = New System.Drawing.Size(105, 20)
      Me.qdtpBenefitDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTimeUpDown
      Me.qdtpBenefitDate.TabIndex = 75
      Me.qdtpBenefitDate.TabStop = False
      Me.qdtpBenefitDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
      '
      'TeltanorLabel1
      '
      Me.TeltanorLabel1.AutoSize = True
      Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel1.BorderWidth = 1.3!
      Me.TeltanorLabel1.Location = New System.Drawing.Point(121, 116)
      Me.TeltanorLabel1.Name = "TeltanorLabel1"
      Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel1.Size = New System.Drawing.Size(69, 13)
      Me.TeltanorLabel1.TabIndex = 76
      Me.TeltanorLabel1.Text = "Benefit Date:"
      Me.TeltanorLabel1.WillDrawBorder = True
      '
      'ucBEN310
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.Controls.Add(Me.qdtpBenefitDate)
      Me.Controls.Add(Me.TeltanorLabel1)
      Me.Controls.Add(Me.qdtpPostDate)
      Me.Controls.Add(Me.TeltanorLabel2)
      Me.Controls.Add(Me.TeltanorLabel4)
      Me.Controls.Add(Me.qcmbMode)
      Me.Name = "ucBEN310"
      Me.Size = New System.Drawing.Size(590, 223)
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
   Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
   Friend WithEvents qdtpPostDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
   Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
   Friend WithEvents qdtpBenefitDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
   Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
