Partial Class ucPCN300
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents qtxtWorkCal7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtWorkCal10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPaySchedule As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPaySched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbNewContract As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qdtpEffective As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
End Class
