Partial Class ucBM0850
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
    Friend WithEvents qcmbAllPlans As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPosCtlYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qchkUpdLockedEmployer As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcmbBxRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkUpdLockedEmployee As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkUpdLockedSalary As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkUpdLockedFTE As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qtxtVendor5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtMFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents qtxtRC5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
