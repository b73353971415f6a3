''' <summary>
''' A form that shows the current employee in a status strip label.
''' </summary>
Public Interface IEmployeeStatusContainer
    ReadOnly Property EmployeeStatusStripLabel As System.Windows.Forms.ToolStripStatusLabel
End Interface
