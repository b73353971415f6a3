Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents qcmbRangeType8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbRangeType1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtClassFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtClassTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrdReport As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlstBxLump As System.Windows.Forms.ListBox
    Friend WithEvents grdcolClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdcolHoursDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdcolLump As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRptName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRptDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRptCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colRptTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRptCSVFile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRptCSVDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbEmployeeList As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFAccountFields1 As RalviDor.ucMFAccountFields
    Friend WithEvents qchkHonorClass As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcmbUseClass As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents grpExclude As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeRangeTo10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
