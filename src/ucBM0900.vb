' Declares a designer-generated partial user control holding fifteen deduction text boxes, one
' label and one button in WithEvents fields, so Handles clauses elsewhere in the class receive
' their events, plus two string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBM0900
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to any WithEvents field moves its Handles-declared handlers to that
    ''' control, so replacing a box keeps its events wired.
    ''' </summary>
    Friend WithEvents qtxtDeduction15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' Declared WithEvents like the text boxes, so a Handles clause can respond to its clicks.
    ''' </summary>
    Friend WithEvents qbttnDeductions As System.Windows.Forms.Button

    ''' <summary>
    ''' Friend lets any code in the same assembly read and write this string.
    ''' </summary>
    Friend retrieve As String
    ''' <summary>
    ''' Dim at class level means Private access, so only code in this class sees it.
    ''' </summary>
    Dim usersecBM0900 As String

#Region " ucBM0900 Variables"

#Region " This section will store all the Constants "

#End Region

#End Region

End Class
