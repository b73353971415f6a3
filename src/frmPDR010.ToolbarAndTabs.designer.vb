Partial Class frmPDR010
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopyRules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteRow As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnGetRules As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tbSystemID As System.Windows.Forms.TabPage
    Friend WithEvents qgrdID As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tbPrograms As System.Windows.Forms.TabPage
    Friend WithEvents qgrdPrograms As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tbRules As System.Windows.Forms.TabPage
    Friend WithEvents qgrdRules As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qcmbSystemID As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qcmbSystemIDRS As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qcmbProgram As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents UcMFRuleSet1 As ucMFRuleSet
    Friend WithEvents tsmSaveAndNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbSaveAndNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qcmbProgramCopy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qcmbSystemIDRSCopy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents qcmbRuleSet As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents tsmGetRules As System.Windows.Forms.ToolStripMenuItem
End Class
