' Declares the fields of the ucpaf300 user control: labels, combo boxes, text boxes, date pickers,
' buttons, a tab control with one page, and two nested user controls, plus a string and a shared
' field. The class is Partial, so these members merge with every other Partial declaration of
' ucpaf300 into one class, and code there uses them by name. Each control field is Friend
' WithEvents, so any Handles clause naming one of them binds to whatever object the field holds at
' that moment. Nothing here creates a control; each field stays Nothing until it is assigned.
Imports QSSNETBase
Imports QSSNETShared
Imports TELTANORNetDatabases
Imports TELTANORSystem.GUI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucpaf300
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered TeltanorLabel fields skip numbers (4, 20, 21, 23 and so on), so a label's
    ''' number says nothing about its place or role on screen. Find its purpose from the code that
    ''' sets its properties.
    ''' </summary>
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' TeltanorComboBox1 to TeltanorComboBox13 are thirteen separate fields, not an array. Code
    ''' that treats them as a group must name each one or look each one up, so adding or removing a
    ''' combo box means updating every such place.
    ''' </summary>
    Friend WithEvents TeltanorComboBox1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorComboBox3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' TeltanorTextBox1 to TeltanorTextBox13 are also declared one by one. Because each is
    ''' WithEvents, assigning a new text box to one of these fields moves its Handles-bound handlers
    ''' off the old instance and onto the new one.
    ''' </summary>
    Friend WithEvents TeltanorTextBox1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorComboBox5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorComboBox7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorComboBox10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox11 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorTextBox2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorTextBox3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel37 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorTextBox4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorComboBox12 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorTextBox7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' Button1 to Button6 and the two qbttn buttons are stock Windows Forms buttons. The other
    ''' inputs and labels come from TELTANORSystem.GUI.Controls, so styling or behaviour added by
    ''' that library does not apply to these buttons.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Field declaration order has no effect on layout or tab order. TeltanorLabel38 sitting
    ''' between Button1 and Button2 here places it nowhere on screen; its position comes only from
    ''' its own property settings.
    ''' </summary>
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' All date pickers on this control are declared as TELTANORDateTimePicker2. Code that reads
    ''' them can handle them alike only while they keep that one type.
    ''' </summary>
    Friend WithEvents TeltanorDateTimePicker1 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorDateTimePicker2 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorComboBox13 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' The tab page is a field separate from the tab control. It appears only once it is added to
    ''' the TabPages collection of tabctrlReports, and controls meant to show on it must be added to
    ''' the page's own Controls collection, not to the user control's.
    ''' </summary>
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The ten qtxtPaySched fields are declared in descending order, from 10 down to 1, but that
    ''' order means nothing at run time. Code that walks them in sequence must list them explicitly
    ''' in the order it needs.
    ''' </summary>
    Friend WithEvents qtxtPaySched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPaySched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' A handler bound with Handles qbttnPaySchedule.Click depends on this exact field name, so
    ''' renaming the field needs the matching Handles clause renamed too, or the click stops being
    ''' handled.
    ''' </summary>
    Friend WithEvents qbttnPaySchedule As System.Windows.Forms.Button
    ''' <summary>
    ''' These qtxtSalSched text boxes are declared among labels and a date picker. As with the
    ''' qtxtPaySched set, grouping them needs explicit naming in code, not declaration position.
    ''' </summary>
    Friend WithEvents qtxtSalSched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSalSched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorDateTimePicker5 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' qtbCaption has the same TELTANORTextBox type as the qtxt fields despite its different
    ''' prefix, so it can be read the same way they are.
    ''' </summary>
    Friend WithEvents qtbCaption As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' These two fields hold nested user controls whose types are named without qualification. They
    ''' resolve through the Imports above or the RalviDor namespace, so moving either type to
    ''' another namespace needs a matching Imports or a qualified name here.
    ''' </summary>
    Friend WithEvents UcMFJobCode1 As ucMFJobCode
    ''' <summary>
    ''' Both nested user controls are WithEvents, so any events they expose can be handled in this
    ''' class with Handles clauses, just as for the built-in controls above.
    ''' </summary>
    Friend WithEvents UcMFBargainingUnit1 As ucMFBargainingUnit

    REM Control Fields (CamelCasedNames):
    REM qcmbRunType,qcbReport,qtxtPaySched1,qtxtPaySched2,qtxtPaySched3
    REM qtxtPaySched4,qtxtPaySched5,qtxtPaySched6,qtxtPaySched7,qtxtPaySched8
    REM qtxtPaySched9,qtxtPaySched10,qtxtSalSched1,qtxtSalSched2,qtxtSalSched3
    REM qtxtSalSched4,qtxtSalSched5,qtxtSalSched6,qtxtSalSched7,qtxtSalSched8
    REM qtxtSalSched9,qtxtSalSched10,qcbUpdatePositionRecords,qdateEffectiveDate

    Friend retrieve As String

    ''' <summary>
    ''' Because this field is Shared, there is one value for the type, not one per instance. Every
    ''' ucpaf300 reads and writes the same _PAF300, and the value outlives any single control until
    ''' code replaces it or the application domain unloads.
    ''' </summary>
    Private Shared _PAF300 As Declarations.USERSEC_PAF300

End Class
