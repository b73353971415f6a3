Partial Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    Friend WithEvents qlblLevel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLevel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPlan11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlstbx19 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx18 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx17 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx16 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx15 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx14 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx13 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx12 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx11 As System.Windows.Forms.ListBox
    Friend WithEvents qlstbx10 As System.Windows.Forms.ListBox
End Class
