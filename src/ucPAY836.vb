' Builds report parameters from a district list, a title box and a two-digit year, and turns them
' into one fixed-layout request string. On load the district list is filled and the resulting
' selection is remembered so ClearField can restore it. Send builds a header from the user's
' district, year and site, then appends the panel fields read through GetData on the form's PAY836
' instance. That instance must be loaded with a district selected before Send runs.
Imports QSSSystem
Imports QSSSystem.QSSNetBase
Imports QSSSystem.GUI.Controls

Public Class ucPAY836

    Private source As String
    ''' <summary>
    ''' Name of the user's own district, found while scanning the dictionary; it labels the fallback
    ''' entries and stays Nothing when that district is not in the dictionary.
    ''' </summary>
    Private holdLDistrictName As String


    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Friend retrieve As String = ""
    ''' <summary>
    ''' Index selected once the list is built on load; ClearField puts it back.
    ''' </summary>
    Dim intDistDef As Integer

    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDistrictDropdown()

        ' In the pay836ld variant the district chosen below stays fixed, so the user cannot change
        ' it.
        If frmReport.selTree = "pay836ld" Then
            qcmbDistrict.Enabled = False
        End If

        ' Must run after LoadDistrictDropdown so it captures the user's district rather than an
        ' empty selection.
        intDistDef = qcmbDistrict.SelectedIndex

    End Sub

    Private Sub LoadDistrictDropdown()
        Dim distString As String = Nothing
        Dim textVariable As New System.Text.StringBuilder
        Dim loadDefault As Boolean = False

        With qcmbDistrict

            'Clears the districts from the dropdown so we do not populate more than once
            .Items.Clear()

            ' Each value is cast to DISTRICT, so a value of another type would throw here.
            For Each r As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._DistrictDictionary

                If DirectCast(r.Value, Databases.PERPAY.DISTRICT).No = QSSClass.UserDiNo Then
                    holdLDistrictName = DirectCast(r.Value, Databases.PERPAY.DISTRICT).Name
                End If
                'Added check for security
                If IsDistrictAllowed(DirectCast(r.Value, Databases.PERPAY.DISTRICT).No) Then

                    'Creates a new value here and appends it to the dropdown
                    distString = DirectCast(r.Value, Databases.PERPAY.DISTRICT).No & " - " & DirectCast(r.Value, Databases.PERPAY.DISTRICT).Name
                    If Not .Items.Contains(distString) Then
                        ' Records that a real district 00 was listed, so the synthetic "00 - All
                        ' Districts" entry is not added a second time.
                        If DirectCast(r.Value, Databases.PERPAY.DISTRICT).No = "00" Then loadDefault = True
                        .Items.Add(distString)
                    End If
                End If
            Next
            ' When no district passes the security check, the user's own district is still listed
            ' so something can be selected.
            If .Items.Count = 0 Then
                .Items.Add(QSSClass.UserDiNo & " - " & holdLDistrictName)
            End If
            If Not loadDefault Then
                distString = "00 - All Districts"
                .Items.Add(distString)
            End If

            Dim foundDist As Integer = -1
            'Selects the user's district in the combobox
            For i As Integer = 0 To .Items.Count - 1
                ' The text before " - " of each entry is the district number, as built in "No -
                ' Name".
                If CStr(.Items.Item(i)).StartsWith(QSSClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    ' Leaving here skips the fallback below once the user's district is selected.
                    .SelectedIndex = i
                    foundDist = i
                    Exit Sub
                End If
            Next
            'if we load an EA license, do not default to First available district
            If foundDist < 0 Then
                ' The user's district was filtered out or missing, so it is appended and then
                ' selected by the loop that follows.
                .Items.Add(QSSClass.UserDiNo & " - " & holdLDistrictName)

                'Shouldn't be needed
                For i As Integer = 0 To .Items.Count - 1
                    If CStr(.Items.Item(i)).StartsWith(QSSClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = i
                        foundDist = i
                        Exit Sub
                    End If
                Next
            End If

        End With

    End Sub
    ''' <summary>
    ''' Produces month, day, then year, padding month and day to two digits; month 3 and day 5 give
    ''' "0305" followed by the full year.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String

        Dim sCOBDate As String = ""
        If myDate.Month.ToString.Length < 2 Then
            sCOBDate &= "0" & myDate.Month.ToString
        Else
            sCOBDate &= myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            sCOBDate &= "0" & myDate.Day.ToString

        Else
            sCOBDate &= myDate.Day.ToString
        End If

        sCOBDate &= myDate.Year.ToString

        Return sCOBDate
    End Function

    Private Sub qtxtYearr_KeyDown(sender As Object, e As KeyEventArgs) Handles qtxtYear.KeyDown

        ' Lets through only Backspace, Space, Delete, the Left and Right arrows and the digit keys
        ' on both the top row and the keypad; any other key, letters included, is dropped by
        ' SuppressKeyPress.
        If (e.KeyCode <> Keys.Back) And (e.KeyCode <> Keys.Space) And _
         (e.KeyCode <> Keys.Delete) And _
         (e.KeyCode <> Keys.Left) And _
         (e.KeyCode <> Keys.Right) And _
         (e.KeyCode <> Keys.NumPad0) And _
         (e.KeyCode <> Keys.NumPad1) And _
         (e.KeyCode <> Keys.NumPad2) And _
         (e.KeyCode <> Keys.NumPad3) And _
         (e.KeyCode <> Keys.NumPad4) And _
         (e.KeyCode <> Keys.NumPad5) And _
         (e.KeyCode <> Keys.NumPad6) And _
         (e.KeyCode <> Keys.NumPad7) And _
    (e.KeyCode <> Keys.NumPad8) And _
    (e.KeyCode <> Keys.NumPad9) And _
    (e.KeyCode <> Keys.D0) And _
    (e.KeyCode <> Keys.D1) And _
    (e.KeyCode <> Keys.D2) And _
    (e.KeyCode <> Keys.D3) And _
    (e.KeyCode <> Keys.D4) And _
    (e.KeyCode <> Keys.D5) And _
    (e.KeyCode <> Keys.D6) And _
    (e.KeyCode <> Keys.D7) And _
    (e.KeyCode <> Keys.D8) And _
    (e.KeyCode <> Keys.D9) Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Function GetData() As String

        Dim MessageSB As New Text.StringBuilder(4000)
        ' Needs a selected item of at least two characters, otherwise this throws; the first two
        ' characters are the district number, so "00 - All Districts" sends "00". The widths
        ' passed are 2, 30 and 2.
        MessageSB.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.PAY836.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True)) 'D
        MessageSB.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.PAY836.qtxtBxRepTitle3.Text, 30, " "c, True)) 'D
        ' A one-digit year such as "5" is padded to "05".
        MessageSB.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.PAY836.qtxtYear.Text.ToString.PadLeft(2, "0"c), 2, "0"c, True)) 'D
        Return MessageSB.ToString
    End Function

    ''' <summary>
    ''' Returns through msgSend a 13-character header, made of "00", the district padded to 3
    ''' digits, and the year and site each padded to 4, then 37 spaces, the report selector and the
    ''' GetData fields. District "7" becomes "007".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim sDelimiter As String = "00"
        Dim modifiers As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim Year As String = QSSClass.UserYear.PadLeft(4, "0"c)
        Dim Site As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim selRpt As String = "pay836st.!pjsch.!pact         "
        ' Read through the form's default PAY836 instance, since a Shared method has no instance
        ' of its own.
        Dim data As String = My.Forms.frmReport.PAY836.GetData
        msgSend = (sDelimiter & modifiers & Year & Site) _
                & Space(37) _
                & selRpt _
                & data

    End Sub

    Public Sub ClearField()
        modGlobal.ClearControls2(Controls)
        ' Sets the district index again after the clear so the combo shows the load-time
        ' selection.
        qcmbDistrict.SelectedIndex = intDistDef
    End Sub

End Class
