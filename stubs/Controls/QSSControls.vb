' Stands in for the maker's control library: the QSS twins of its controls. Each is its TELTANOR
' twin under the QSS name, so the program converts between the two freely.

Namespace QSSSystem.GUI.Controls

    Public Class QSSTextBox
        Inherits TELTANORSystem.GUI.Controls.TELTANORTextBox
    End Class

    Public Class QSSLabel
        Inherits TELTANORSystem.GUI.Controls.TELTANORLabel
    End Class

    Public Class QSSComboBox
        Inherits TELTANORSystem.GUI.Controls.TELTANORComboBox
    End Class

    Public Class QSSCheckBox
        Inherits TELTANORSystem.GUI.Controls.TELTANORCheckBox
    End Class

    Public Class QSSDateTimePicker2
        Inherits TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    End Class

    Public Class QSSGridNET
        Inherits TELTANORSystem.GUI.Controls.TELTANORGridNET
    End Class

    Public Class QSSAccountClass
        Inherits TELTANORSystem.GUI.Controls.TELTANORAccountClass
    End Class

    Public Class QSSAccountClassEditingControl
        Inherits TELTANORSystem.GUI.Controls.TELTANORAccountClassEditingControl
    End Class

End Namespace
