' A Windows Forms user control that groups custom labels, text boxes and combo boxes, all held as
' WithEvents fields. The constructor calls InitializeComponent, and that call builds and lays out
' those controls. Dispose first frees the component container and then defers to the base control.
' Other code in the assembly can read and assign both the controls and the retrieve string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucVLD011
	Inherits System.Windows.Forms.UserControl

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Friend WithEvents lets other parts of this partial class attach handlers with Handles
	''' clauses, and lets other code in the same assembly reach each label directly.
	''' </summary>
	Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
	''' <summary>
	''' These text and combo box fields stay Nothing until InitializeComponent assigns them, so
	''' touching them before construction finishes would throw a null reference.
	''' </summary>
	Friend WithEvents qtxtCycle6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtYear8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtMo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtCycle8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtYear9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtMo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtCycle9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtCycleP As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qlbl1 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtProcYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qtxtProcMonth As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
	''' <summary>
	''' Because the field is WithEvents, assigning a new instance moves any Handles-based handlers
	''' onto that instance.
	''' </summary>
	Friend WithEvents qcmbLoadEmployerVD As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qcmbLoadEmployeeVD As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents qtxtBenHistFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel

	''' <summary>
	''' Field initializers run before the constructor body, so this value is already set when
	''' InitializeComponent runs and when any event it raises fires.
	''' </summary>
	Friend retrieve As String = ""

	''' <summary>
	''' InitializeComponent has to run here. Without it, every control field above stays Nothing and
	''' nothing appears on the surface.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	'UserControl overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' The Finally block makes the base Dispose run even if freeing the container throws.
		Try
			' When disposing is False, the call comes from finalization, and managed objects are
			' not touched. The null check covers the case where no container was ever created.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			' The base UserControl disposes its child controls and releases its window handle,
			' which is why it must run last.
			MyBase.Dispose(disposing)
		End Try
	End Sub

End Class
