Partial Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents qtbCntrlPaySub1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents qlblScheduleDisplayed As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrdPaySchedules As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qbttnPaySchedules As System.Windows.Forms.Button
    Friend WithEvents qbttnLoad As System.Windows.Forms.Button
    Friend WithEvents qgrdNtPayroll As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qgrpBxReport As System.Windows.Forms.GroupBox
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdtpPayDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbBxPayName As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblPayrollName As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblTitle2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx510Sort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblPay500Sort As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRetSys As System.Windows.Forms.Button
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button
    Friend WithEvents qbttnPayLocation As System.Windows.Forms.Button
    Friend WithEvents qbttnCtrlGp As System.Windows.Forms.Button
    Friend WithEvents qlblSSN As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxRet5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxRet4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxRet3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxRet2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxRet1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRetSystem As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxPayLocation5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayLocation4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayLocation3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayLocation2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBoxPayLocation1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblPayLocation As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
