Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents qtxtBU14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qchkInclTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qtxtPayType10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayType6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayType1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPayType As System.Windows.Forms.Button
    Friend WithEvents qtxtPayType2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel44 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button

End Class
