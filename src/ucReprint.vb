' Declares part of a Windows Forms user control: the labels, text boxes, combo boxes and one check
' box it hosts, and the counters, string arrays and flags that hold its state. Because the class
' is partial, its other parts can use these fields directly. The controls are declared WithEvents,
' so event handlers elsewhere in the class can bind to them with Handles clauses. The state fields
' start at their type defaults, so any code that reads them relies on something assigning them
' first.
Imports TELTANORSystem.GUI.Controls
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucReprint
	Inherits System.Windows.Forms.UserControl

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Because these fields are WithEvents, assigning a new control instance to one of them
	''' detaches Handles-bound handlers from the old instance and attaches them to the new one.
	''' </summary>
	Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtBxSer615T As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtBxSer615F As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkInterpretDate As System.Windows.Forms.CheckBox
    Friend WithEvents qcmbBx322_30 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBx322_28 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx322_29 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBx322_27 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx322_26 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx322_25 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx320_30 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBx320_28 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx320_29 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBx320_27 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx320_26 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBx320_25 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel

	''' <summary>
	''' Both counters start at zero, and as Private fields only code in this class can change them.
	''' </summary>
	Private count As Integer
	Private count2 As Integer
	''' <summary>
	''' Declared Friend, so code elsewhere in the same assembly can read or set this size directly.
	''' </summary>
	Friend rptsize As Integer
	''' <summary>
	''' Each array is Nothing until it is sized or assigned, so indexing one before that throws a
	''' NullReferenceException.
	''' </summary>
	Private rpt() As String
	Private rptIndex() As String
	Private rptId() As String
	Private rptDecp() As String
	Private rptList() As String
	Private rptIdServer() As String
	Private rptDefaultFlag() As String
	Private rptDefaultDistFlag() As String
	Private rptPyFlag() As String
	Private rptBnFlag() As String
	''' <summary>
	''' Unlike the Private arrays around it, this array is Friend and so is reachable from the rest
	''' of the assembly.
	''' </summary>
	Friend rptListShown() As String
	Private rptDefaultFlagShown() As String
	''' <summary>
	''' These flags start False, and because they are Friend, other code in the same assembly can
	''' set them.
	''' </summary>
	Friend selectPay270 As Boolean
	Friend selectPay280 As Boolean
	Friend selectPay282 As Boolean
	Friend selectPay320 As Boolean
	Friend selectPay322 As Boolean
	Friend selectPay510 As Boolean
	Friend selectPay615 As Boolean
	Friend existsPay615 As Boolean
	''' <summary>
	''' Starts at zero until assigned.
	''' </summary>
	Friend fromPage As Integer
	''' <summary>
	''' These Private flags stay False until code in this class sets them.
	''' </summary>
	Private booPYRREQUsersecFound As Boolean
	Private booBNRREQUsersecFound As Boolean

End Class
