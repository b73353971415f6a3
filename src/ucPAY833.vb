' Declares the controls and state of a Windows Forms user control as fields only. The controls are
' labels, combo boxes, text boxes and two date-time pickers from the QSSSystem control library,
' plus one standard button and one standard label. Alongside them sit private text, number and
' flag fields. The control fields are Friend WithEvents, so code anywhere in the assembly can
' reach them, and Handles clauses stay bound when a field receives a new control instance. None of
' the fields is assigned here, so each starts as Nothing, zero or False until other code sets it.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Dim at class level makes this a private field. Because it is typed as the IContainer
    ''' interface, it can hold any container implementation, and it is Nothing until set.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Assigning a different control to a WithEvents field detaches Handles-clause handlers from
    ''' the old control and attaches them to the new one, so replacing a field also moves its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents QssLabel12 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel13 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel10 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel26 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel9 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel25 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel8 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel19 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel18 As QSSSystem.GUI.Controls.QSSLabel

    ''' <summary>
    ''' Private state fields are interleaved with the control fields; with no initializers, their
    ''' order here has no effect on behavior.
    ''' </summary>
    Private source As String
    Friend WithEvents QssLabel42 As QSSSystem.GUI.Controls.QSSLabel
    Private holdLDistrictName As String
    ''' <summary>
    ''' An Integer field starts at 0 until assigned, so 0 cannot be told apart from a selection that
    ''' was never set.
    ''' </summary>
    Private holdDistDefaultSelection As Integer
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Private _IsSearching As Boolean
    Private _IsProcessing As Boolean
    ''' <summary>
    ''' Unlike the neighbouring state fields, this string is Friend, so any code in the assembly can
    ''' read or overwrite it.
    ''' </summary>
    Friend retrieve As String
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel20 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox1 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel21 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox2 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssComboBox3 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssTextBox1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel24 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox4 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssComboBox5 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel27 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel28 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel29 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox6 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssComboBox7 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel30 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel31 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox8 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel32 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox9 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssComboBox10 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel33 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox11 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel34 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssTextBox2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel35 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssTextBox3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel36 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel37 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssTextBox4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssComboBox12 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssTextBox7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox11 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox12 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssTextBox13 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel38 As QSSSystem.GUI.Controls.QSSLabel
    ''' <summary>
    ''' Both pickers are of the QSSDateTimePicker2 type; the trailing digit in each field name
    ''' numbers the fields and is unrelated to the digit in the type name.
    ''' </summary>
    Friend WithEvents QssDateTimePicker1 As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssDateTimePicker2 As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel39 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel40 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssComboBox13 As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel41 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel43 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel44 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel45 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel5 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel7 As QSSSystem.GUI.Controls.QSSLabel
    ''' <summary>
    ''' A standard Windows Forms Button rather than a QSSSystem control, declared WithEvents so
    ''' Click and other events can be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents qbttnPayType As System.Windows.Forms.Button
    ''' <summary>
    ''' A standard Windows Forms Label, separate from the QSSLabel fields around it.
    ''' </summary>
    Friend WithEvents lblBoiler As System.Windows.Forms.Label
    Friend WithEvents QssLabel11 As QSSSystem.GUI.Controls.QSSLabel
End Class
