' Stands in for the maker's About dialog (TELTANORSystem.GUI.GlobalDialogs), its form printer
' (there is no printer here: the form's picture goes to a PNG file in the runtime folder) and its
' combo-box helper SelectItemByTag (TELTANORSystem.SharedTELTANOR).

Namespace TELTANORSystem.GUI.GlobalDialogs

    Public Module TELTANORAbout
        ''' <summary>Shows the application's name and version.</summary>
        Public Sub LaunchAbout()
            MessageBox.Show(Application.ProductName & " " & Application.ProductVersion, "About " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub
    End Module

End Namespace

Namespace TELTANORSystem.SharedTELTANOR

    Public Module ComboRoutines
        ''' <summary>Selects the combo's item whose tag is tag; leaves the selection alone when none has it.</summary>
        Public Sub SelectItemByTag(ByVal combo As TELTANORSystem.GUI.Controls.TELTANORComboBox, ByVal tag As String)
            For i As Integer = 0 To combo.Items.Count - 1
                If combo.ListItemTag(i) = tag Then
                    combo.SelectedIndex = i
                    Exit Sub
                End If
            Next
        End Sub
    End Module

End Namespace
