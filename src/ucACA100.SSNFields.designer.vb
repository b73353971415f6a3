Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents qlstBxFields As System.Windows.Forms.ListBox
    Friend WithEvents grdMain As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tabSSN As System.Windows.Forms.TabPage
    Friend WithEvents qtxtThreshold As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrdClass As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents qtxtSSN20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
