<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSBFDTR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSBFDTR))
        Me.TeltanorLabel216 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'TeltanorLabel216
        '
        Me.TeltanorLabel216.AutoSize = True
        Me.TeltanorLabel216.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel216.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel216.BorderWidth = 1.3!
        Me.TeltanorLabel216.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorLabel216.Location = New System.Drawing.Point(59, 36)
        Me.TeltanorLabel216.Name = "TeltanorLabel216"
        Me.TeltanorLabel216.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel216.Size = New System.Drawing.Size(598, 216)
        Me.TeltanorLabel216.TabIndex = 23
        Me.TeltanorLabel216.Text = resources.GetString("TeltanorLabel216.Text")
        Me.TeltanorLabel216.WillDrawBorder = True
        '
        'qdateTo
        '
        Me.qdateTo.AssociateLabel = Nothing
        Me.qdateTo.AssociateLabelAutoSize = False
        Me.qdateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateTo.AssociateLabelPadding = 0
        Me.qdateTo.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateTo.AssociateLabelText = Nothing
        Me.qdateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTo.ChangeBackColorOnFocus = True
        Me.qdateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateTo.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateTo.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateTo.Editable = True
        Me.qdateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTo.HasAssociateLabel = False
        Me.qdateTo.Location = New System.Drawing.Point(380, 255)
        Me.qdateTo.Name = "qdateTo"
        Me.qdateTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateTo.TabIndex = 248
        Me.qdateTo.TabStop = False
        Me.qdateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateFrom
        '
        Me.qdateFrom.AssociateLabel = Nothing
        Me.qdateFrom.AssociateLabelAutoSize = False
        Me.qdateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateFrom.AssociateLabelPadding = 0
        Me.qdateFrom.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateFrom.AssociateLabelText = Nothing
        Me.qdateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateFrom.ChangeBackColorOnFocus = True
        Me.qdateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateFrom.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateFrom.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateFrom.Editable = True
        Me.qdateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateFrom.HasAssociateLabel = False
        Me.qdateFrom.Location = New System.Drawing.Point(242, 255)
        Me.qdateFrom.Name = "qdateFrom"
        Me.qdateFrom.Size = New System.Drawing.Size(94, 20)
        Me.qdateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateFrom.TabIndex = 247
        Me.qdateFrom.TabStop = False
        Me.qdateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(351, 259)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 250
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(206, 259)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel23.TabIndex = 249
        Me.TeltanorLabel23.Text = "From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'ucSBFDTR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdateTo)
        Me.Controls.Add(Me.qdateFrom)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.TeltanorLabel216)
        Me.Name = "ucSBFDTR"
        Me.Size = New System.Drawing.Size(750, 388)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel216 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
