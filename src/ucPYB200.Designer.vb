<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPYB200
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
        Me.qtxtBxRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtBatchFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtBatchTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateTransactionFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateTransactionTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrdSites = New System.Windows.Forms.DataGridView()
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
        'qtxtBxRepTitle3
        '
        Me.qtxtBxRepTitle3.Location = New System.Drawing.Point(200, 16)
        Me.qtxtBxRepTitle3.MaxLength = 30
        Me.qtxtBxRepTitle3.Name = "qtxtBxRepTitle3"
        Me.qtxtBxRepTitle3.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRepTitle3.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 46)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Fiscal Year:"
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.Location = New System.Drawing.Point(200, 43)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBxYr.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 73)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Sort:"
        '
        'qcmbSort
        '
        Me.qcmbSort.Location = New System.Drawing.Point(200, 70)
        Me.qcmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(200, 21)
        Me.qcmbSort.TabIndex = 2
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 101)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Batch From / To:"
        '
        'txtBatchFrom
        '
        Me.txtBatchFrom.Location = New System.Drawing.Point(200, 98)
        Me.txtBatchFrom.MaxLength = 4
        Me.txtBatchFrom.Name = "txtBatchFrom"
        Me.txtBatchFrom.Size = New System.Drawing.Size(50, 20)
        Me.txtBatchFrom.TabIndex = 3
        '
        'txtBatchTo
        '
        Me.txtBatchTo.Location = New System.Drawing.Point(256, 98)
        Me.txtBatchTo.MaxLength = 4
        Me.txtBatchTo.Name = "txtBatchTo"
        Me.txtBatchTo.Size = New System.Drawing.Size(50, 20)
        Me.txtBatchTo.TabIndex = 4
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 128)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Transaction Date From / To:"
        '
        'qdateTransactionFrom
        '
        Me.qdateTransactionFrom.Location = New System.Drawing.Point(200, 125)
        Me.qdateTransactionFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateTransactionFrom.Name = "qdateTransactionFrom"
        Me.qdateTransactionFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdateTransactionFrom.TabIndex = 5
        '
        'qdateTransactionTo
        '
        Me.qdateTransactionTo.Location = New System.Drawing.Point(306, 125)
        Me.qdateTransactionTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateTransactionTo.Name = "qdateTransactionTo"
        Me.qdateTransactionTo.Size = New System.Drawing.Size(100, 20)
        Me.qdateTransactionTo.TabIndex = 6
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 155)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Transaction Codes:"
        '
        'qtxtCode1
        '
        Me.qtxtCode1.Location = New System.Drawing.Point(200, 152)
        Me.qtxtCode1.MaxLength = 2
        Me.qtxtCode1.Name = "qtxtCode1"
        Me.qtxtCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode1.TabIndex = 7
        '
        'qtxtCode2
        '
        Me.qtxtCode2.Location = New System.Drawing.Point(236, 152)
        Me.qtxtCode2.MaxLength = 2
        Me.qtxtCode2.Name = "qtxtCode2"
        Me.qtxtCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode2.TabIndex = 8
        '
        'qtxtCode3
        '
        Me.qtxtCode3.Location = New System.Drawing.Point(272, 152)
        Me.qtxtCode3.MaxLength = 2
        Me.qtxtCode3.Name = "qtxtCode3"
        Me.qtxtCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode3.TabIndex = 9
        '
        'qtxtCode4
        '
        Me.qtxtCode4.Location = New System.Drawing.Point(308, 152)
        Me.qtxtCode4.MaxLength = 2
        Me.qtxtCode4.Name = "qtxtCode4"
        Me.qtxtCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode4.TabIndex = 10
        '
        'qtxtCode5
        '
        Me.qtxtCode5.Location = New System.Drawing.Point(344, 152)
        Me.qtxtCode5.MaxLength = 2
        Me.qtxtCode5.Name = "qtxtCode5"
        Me.qtxtCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode5.TabIndex = 11
        '
        'qtxtCode6
        '
        Me.qtxtCode6.Location = New System.Drawing.Point(380, 152)
        Me.qtxtCode6.MaxLength = 2
        Me.qtxtCode6.Name = "qtxtCode6"
        Me.qtxtCode6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode6.TabIndex = 12
        '
        'qtxtCode7
        '
        Me.qtxtCode7.Location = New System.Drawing.Point(416, 152)
        Me.qtxtCode7.MaxLength = 2
        Me.qtxtCode7.Name = "qtxtCode7"
        Me.qtxtCode7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode7.TabIndex = 13
        '
        'qtxtCode8
        '
        Me.qtxtCode8.Location = New System.Drawing.Point(452, 152)
        Me.qtxtCode8.MaxLength = 2
        Me.qtxtCode8.Name = "qtxtCode8"
        Me.qtxtCode8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode8.TabIndex = 14
        '
        'qtxtCode9
        '
        Me.qtxtCode9.Location = New System.Drawing.Point(488, 152)
        Me.qtxtCode9.MaxLength = 2
        Me.qtxtCode9.Name = "qtxtCode9"
        Me.qtxtCode9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode9.TabIndex = 15
        '
        'qtxtCode10
        '
        Me.qtxtCode10.Location = New System.Drawing.Point(524, 152)
        Me.qtxtCode10.MaxLength = 2
        Me.qtxtCode10.Name = "qtxtCode10"
        Me.qtxtCode10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode10.TabIndex = 16
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = False
        Me.TeltanorLabel7.Location = New System.Drawing.Point(14, 182)
        Me.TeltanorLabel7.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.Text = "Transactions:"
        '
        'qcmbOption
        '
        Me.qcmbOption.Location = New System.Drawing.Point(200, 179)
        Me.qcmbOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbOption.Name = "qcmbOption"
        Me.qcmbOption.Size = New System.Drawing.Size(200, 21)
        Me.qcmbOption.TabIndex = 17
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = False
        Me.TeltanorLabel8.Location = New System.Drawing.Point(14, 210)
        Me.TeltanorLabel8.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.Text = "Sites:"
        '
        'qgrdSites
        '
        Me.qgrdSites.Location = New System.Drawing.Point(200, 207)
        Me.qgrdSites.AllowUserToAddRows = False
        Me.qgrdSites.AllowUserToDeleteRows = False
        Me.qgrdSites.RowHeadersVisible = False
        Me.qgrdSites.ColumnHeadersVisible = False
        Me.qgrdSites.Name = "qgrdSites"
        Me.qgrdSites.Size = New System.Drawing.Size(547, 135)
        Me.qgrdSites.TabIndex = 18
        '
        'ucPYB200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBxRepTitle3)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtBxYr)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbSort)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.txtBatchFrom)
        Me.Controls.Add(Me.txtBatchTo)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qdateTransactionFrom)
        Me.Controls.Add(Me.qdateTransactionTo)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtCode1)
        Me.Controls.Add(Me.qtxtCode2)
        Me.Controls.Add(Me.qtxtCode3)
        Me.Controls.Add(Me.qtxtCode4)
        Me.Controls.Add(Me.qtxtCode5)
        Me.Controls.Add(Me.qtxtCode6)
        Me.Controls.Add(Me.qtxtCode7)
        Me.Controls.Add(Me.qtxtCode8)
        Me.Controls.Add(Me.qtxtCode9)
        Me.Controls.Add(Me.qtxtCode10)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbOption)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qgrdSites)
        Me.Name = "ucPYB200"
        Me.Size = New System.Drawing.Size(720, 365)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtBatchFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtBatchTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTransactionFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateTransactionTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrdSites As System.Windows.Forms.DataGridView

End Class
