<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSBFUPL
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
        Me.qlblStatus = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbLoadOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblSort = New System.Windows.Forms.Label
        Me.UcMFTranCode1 = New ucMFTranCode
        Me.UcMFBatch1 = New ucMFBatch
        Me.SuspendLayout()
        '
        'qlblStatus
        '
        Me.qlblStatus.AutoSize = True
        Me.qlblStatus.BorderColor = System.Drawing.Color.Blue
        Me.qlblStatus.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblStatus.BorderWidth = 1.3!
        Me.qlblStatus.Location = New System.Drawing.Point(281, 47)
        Me.qlblStatus.Name = "qlblStatus"
        Me.qlblStatus.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblStatus.Size = New System.Drawing.Size(72, 13)
        Me.qlblStatus.TabIndex = 205
        Me.qlblStatus.Text = "Batch status: "
        Me.qlblStatus.WillDrawBorder = True
        '
        'qdateTo
        '
        Me.qdateTo.AssociateLabel = Nothing
        Me.qdateTo.AssociateLabelAutoSize = False
        Me.qdateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateTo.AssociateLabelPadding = 0
        Me.qdateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateTo.AssociateLabelText = Nothing
        Me.qdateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTo.ChangeBackColorOnFocus = True
        Me.qdateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY_Slash
        Me.qdateTo.Editable = True
        Me.qdateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTo.HasAssociateLabel = False
        Me.qdateTo.Location = New System.Drawing.Point(359, 102)
        Me.qdateTo.Name = "qdateTo"
        Me.qdateTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
        Me.qdateTo.TabIndex = 3
        Me.qdateTo.TabStop = False
        Me.qdateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateFrom
        '
        Me.qdateFrom.AssociateLabel = Nothing
        Me.qdateFrom.AssociateLabelAutoSize = False
        Me.qdateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateFrom.AssociateLabelPadding = 0
        Me.qdateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateFrom.AssociateLabelText = Nothing
        Me.qdateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateFrom.ChangeBackColorOnFocus = True
        Me.qdateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY_Slash
        Me.qdateFrom.Editable = True
        Me.qdateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateFrom.HasAssociateLabel = False
        Me.qdateFrom.Location = New System.Drawing.Point(221, 102)
        Me.qdateFrom.Name = "qdateFrom"
        Me.qdateFrom.Size = New System.Drawing.Size(94, 20)
        Me.qdateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
        Me.qdateFrom.TabIndex = 2
        Me.qdateFrom.TabStop = False
        Me.qdateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(330, 106)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel3.TabIndex = 254
        Me.TeltanorLabel3.Text = "To:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(185, 106)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel23.TabIndex = 253
        Me.TeltanorLabel23.Text = "From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(136, 137)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(224, 13)
        Me.TeltanorLabel4.TabIndex = 255
        Me.TeltanorLabel4.Text = "You are about to update the Payroll database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbLoadOption
        '
        Me.qcmbLoadOption.AssociateLabel = Nothing
        Me.qcmbLoadOption.AssociateLabelAutoSize = False
        Me.qcmbLoadOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbLoadOption.AssociateLabelPadding = 0
        Me.qcmbLoadOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbLoadOption.AssociateLabelText = Nothing
        Me.qcmbLoadOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbLoadOption.BackColor = System.Drawing.Color.White
        Me.qcmbLoadOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLoadOption.Editable = True
        Me.qcmbLoadOption.FormattingEnabled = True
        Me.qcmbLoadOption.GrowOnGotFocus = False
        Me.qcmbLoadOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbLoadOption.HasAssociateLabel = False
        Me.qcmbLoadOption.IsMasterFile = False
        Me.qcmbLoadOption.Location = New System.Drawing.Point(303, 153)
        Me.qcmbLoadOption.Name = "qcmbLoadOption"
        Me.qcmbLoadOption.Size = New System.Drawing.Size(57, 21)
        Me.qcmbLoadOption.TabIndex = 4
        '
        'lblSort
        '
        Me.lblSort.AutoSize = True
        Me.lblSort.Location = New System.Drawing.Point(170, 156)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Size = New System.Drawing.Size(127, 13)
        Me.lblSort.TabIndex = 450
        Me.lblSort.Text = "Do you wish to continue?"
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UcMFTranCode1
        '
        Me.UcMFTranCode1.Count = 1
        Me.UcMFTranCode1.Location = New System.Drawing.Point(104, 70)
        Me.UcMFTranCode1.Name = "UcMFTranCode1"
        Me.UcMFTranCode1.Size = New System.Drawing.Size(171, 26)
        Me.UcMFTranCode1.TabIndex = 1
        '
        'UcMFBatch1
        '
        Me.UcMFBatch1.Count = 1
        Me.UcMFBatch1.Location = New System.Drawing.Point(104, 40)
        Me.UcMFBatch1.Name = "UcMFBatch1"
        Me.UcMFBatch1.Size = New System.Drawing.Size(171, 26)
        Me.UcMFBatch1.TabIndex = 0
        '
        'ucSBFUPL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcMFTranCode1)
        Me.Controls.Add(Me.UcMFBatch1)
        Me.Controls.Add(Me.qcmbLoadOption)
        Me.Controls.Add(Me.lblSort)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qdateTo)
        Me.Controls.Add(Me.qdateFrom)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qlblStatus)
        Me.Name = "ucSBFUPL"
        Me.Size = New System.Drawing.Size(549, 255)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblStatus As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbLoadOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblSort As System.Windows.Forms.Label
    Friend WithEvents UcMFBatch1 As RalviDor.ucMFBatch
    Friend WithEvents UcMFTranCode1 As RalviDor.ucMFTranCode
End Class
