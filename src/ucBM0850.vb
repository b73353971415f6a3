' Designer-generated partial user control that declares a grid of input fields: five numbered text
' boxes each for benefit status, package code, package level, plan and level, plus a from/to plan
' pair, alongside buttons and labels. All of these are Friend WithEvents fields, so other code in
' the class can attach handlers through Handles clauses. The constructor runs InitializeComponent,
' and Dispose releases the components container before deferring to the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBM0850
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on the explicit disposal path; when disposing is False,
        ' as from a finalizer, other managed objects may already be gone and are left alone. The
        ' Nothing check covers a control whose container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the UserControl always gets to release its own
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new instance to any of these fields unhooks Handles-based
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    ''' <summary>
    ''' The numbered boxes run from 1 to 5 within each group, and the numbering is the only thing
    ''' that ties a box to its row.
    ''' </summary>
    Friend WithEvents qtxtBenefitStatus5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPackageLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPackageLevel As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPackageCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' qtxtPlanFrom and qtxtPlanTo are declared as a pair separate from the five numbered plan
    ''' boxes.
    ''' </summary>
    Friend WithEvents qtxtPlanTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel42 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanRange As System.Windows.Forms.Button
    Friend WithEvents qtxtLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnLevelCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPlanCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel


    ''' <summary>
    ''' The initializer runs when the instance is created, before the constructor body, so a read
    ''' before any other assignment returns an empty string rather than Nothing.
    ''' </summary>
    Friend retrieve As String = ""


#Region "Form Initializing"
    ''' <summary>
    ''' Field initializers such as retrieve run after the implicit base constructor call and before
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


#End Region
End Class
