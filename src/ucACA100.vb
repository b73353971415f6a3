' Declares the child controls and the field state of the ucACA100 user control, and has no methods
' of its own. The controls are mostly pay type inputs: eight From/To range text box pairs, twenty
' single exclusion text boxes, two buttons, two check boxes and twelve labels. Each control is
' declared WithEvents, so any method of the class can attach to its events with a Handles clause.
' Partial lets other declarations of ucACA100 in the same project add members to this same class.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.Net.Cache
Imports HRProLib.ProjectObjectEnums
Imports TELTANORSystem.GUI.Controls
Imports TELTANORNetDatabases
Imports TELTANORNetBaseCoreLib
Imports TELTANORNetBusinessLib
Imports QSSNETPPSLaunch
Imports TELTANORRestClients
Imports TELTANORRestClients.Entities

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucACA100
    Inherits System.Windows.Forms.UserControl

    '-***************************************************************************************
    '-                                   Version History
    '-                                   08/16/2016
    '-       Version          Date                        Modification
    '-         1.0        08/16/2016              Initial version
    '-
    '-        5.33.000    06/02/2017              Added qtxtPayTypeExc20 to Pay Type to exclude section
    '-        5.36.003    01/09/2018              Add Use Class and Honor Assigned Class checkboxes
    '-
    '-       18.09.001    12/20/2018              Exclude by Pay Type range
    '-       18.11.000    02/08/2019              Added checkbox to pull in employees who retired or deceased
    '-***************************************************************************************

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    ''' <summary>
    ''' The range boxes form eight From/To pairs matched by their number suffix (1 to 4 and 6 to 9),
    ''' and they are declared out of numeric order. Each pair holds two separate fields, so code
    ''' that reads a range has to read both of them.
    ''' </summary>
    Friend WithEvents qtxtPayTypeRangeTo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeRangeTo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeRangeTo7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeRangeTo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeRangeFrom6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeRangeFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' A standard Windows Forms Button is used here rather than one of the TELTANOR controls, and
    ''' the same is true of the other button below.
    ''' </summary>
    Friend WithEvents qbttnExcludePayTypeFrom As System.Windows.Forms.Button
    Friend WithEvents qtxtPayTypeRangeTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' Unlike the text boxes, these two check boxes carry no number suffix and stand alone.
    ''' </summary>
    Friend WithEvents qchkPayLineDate As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkSeparate As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    ''' <summary>
    ''' The exclusion boxes run from qtxtPayTypeExc1 to qtxtPayTypeExc20, one field each, declared
    ''' out of order. In Windows Forms, field order has no effect on layout or tab order, which come
    ''' from control properties instead.
    ''' </summary>
    Friend WithEvents qtxtPayTypeExc20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayTypeExc6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTypeExc1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    ''' <summary>
    ''' This is a second standard Button, beside qbttnExcludePayTypeFrom above.
    ''' </summary>
    Friend WithEvents qbttnPayTypeExclude As System.Windows.Forms.Button
    Friend WithEvents qtxtPayTypeExc2 As TELTANORSystem.GUI.Controls.TELTANORTextBox

    ''' <summary>
    ''' A class-level Dim with no access modifier is Private, and this String stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Dim source As String

    '-Account Class control to handle MF Fields

    Const CAccountLookup As Integer = 0
    ''' <summary>
    ''' A Const with no modifier in a class is Private, and it is also Shared. This one and
    ''' CAccountLookup have the distinct values 1 and 0, so they can tell two cases apart in
    ''' comparisons.
    ''' </summary>
    Const CAccount As Integer = 1
    ''' <summary>
    ''' Like the other String fields here, this starts as Nothing, not as an empty string, so reads
    ''' before any assignment must allow for Nothing.
    ''' </summary>
    Private _strDefaultAcct As String

    Private holdLDistrictName As String
    ''' <summary>
    ''' This field is Friend, not Private like the fields around it, so other code in the same
    ''' assembly can read or set it directly.
    ''' </summary>
    Friend _usersecACA900 As String

    ''' <summary>
    ''' This String field also starts as Nothing, so a reader has to handle Nothing until a value is
    ''' stored.
    ''' </summary>
    Private _strCallType As String
    ''' <summary>
    ''' These Integer fields start at 0, so a reader cannot tell a stored 0 apart from one that was
    ''' never set.
    ''' </summary>
    Private _intFilesFound As Integer
    Private _intRowCount As Integer
    Private _intColCount As Integer
    Private _intholdlogongdistpos As Integer

End Class
