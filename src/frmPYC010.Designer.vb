Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Data
Imports TELTANORSystem.GUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tbCycle As System.Windows.Forms.TabPage
    Friend WithEvents tbRules As System.Windows.Forms.TabPage
    Friend WithEvents tbPayrollList As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGetRules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnGetRules As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents qgrdCycles As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qgrdRules As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents qgrdPayrolls As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents txtdummy As System.Windows.Forms.TextBox
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbDeleteRow As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbRepCycle1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbPayName1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents rdSelection1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdSelection2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbRepCycle2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbPayName2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents rbPayrollRepCycle As System.Windows.Forms.RadioButton
    Friend WithEvents rbPayrollPayName As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaveID As System.Windows.Forms.RadioButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents qcmbSaveID As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem

#Region "Constants"
    Private intRowCount As Integer
    Private intSaveIDLength As Integer

#End Region

#Region "Declarations"
    Private usersecPYC010 As String






    Private Shared _SearchSocket As TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    Private Shared _UpdateFailed As Boolean
    Private Shared _DeleteFailedReason As String
    Private _IsDirty As Boolean
    Private _SSManager As TELTANORStatusStripManager

    Public Event RowChanged As System.Data.DataRowChangeEventHandler

#End Region

End Class
