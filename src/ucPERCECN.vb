' Collects report parameters and turns them into a fixed-layout request string. On load, the
' control fills the sort combo from an in-memory table, clears every input and defaults the fiscal
' year to the user's year. Send builds the message in this order: a header, the user's padded
' district, year and site, 37 reserved spaces, a fixed SID, then the field text from GetData. Send
' and GetData read the control hosted on My.Forms.frmReport, whichever instance calls them.
Imports TELTANORSystem.Utility
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures
Imports System.ComponentModel

Public Class ucPERCECN

    ''' <summary>
    ''' Backs qcmbMode, and its keys "1" to "5" are the values GetData sends.
    ''' </summary>
    Dim _dtSort As New DataTable("_dtSort")

    Private Sub ucSEN200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load any drop downs that are hard coded
        LoadHardCodedDropDowns()

        'Clear all the fields in this control
        ClearField()

        'Default fiscal year on screen to the user's year
        qtxtFY.Text = TELTANORNetBase.TELTANORClass.UserYear

    End Sub

    Private Function LoadHardCodedDropDowns() As String

        'Sort cbo
        With _dtSort
            .Clear()
            Dim drr As DataRow
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            drr = .NewRow()
            drr.Item("Key") = "1"
            drr.Item("Description") = "1 - Pay Schedule, Location, Alpha"
            .Rows.Add(drr)

            drr = .NewRow()
            drr.Item("Key") = "2"
            drr.Item("Description") = "2 - Pay Schedule, Barg Unit, Location, Alpha"
            .Rows.Add(drr)

            drr = .NewRow()
            drr.Item("Key") = "3"
            drr.Item("Description") = "3 - Location, Alpha"
            .Rows.Add(drr)

            drr = .NewRow()
            drr.Item("Key") = "4"
            drr.Item("Description") = "4 - Alpha only"
            .Rows.Add(drr)

            drr = .NewRow()
            drr.Item("Key") = "5"
            drr.Item("Description") = "5 - Barg Unit, Alpha"
            .Rows.Add(drr)
        End With

        qcmbMode.DataSource = _dtSort

        qcmbMode.ValueMember = "Key"
        qcmbMode.DisplayMember = "Description"
        ' Key "1" is the default, which ClearField and the Validated handler also restore.
        qcmbMode.SelectedValue = "1"


        Return ""

    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim hdr As String = "00"

        ' PadLeft only widens, so district "7" becomes "007", but longer values pass through
        ' unchanged and shift every later field.
        Dim DINo As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim Year As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim Site As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim SID As String = "percecnst.!pjsch.!pact        "
        Dim reserved As String = ""
        ' Builds the 37 blank characters placed between Site and SID.
        For i As Integer = 1 To 37
            reserved &= " "
        Next

        Dim Data As String = My.Forms.frmReport.PERCECN.GetData()

        msgSend = hdr & DINo & Year & Site & reserved & SID & Data


    End Sub

    'Function to extract the entered data from the screen 
    Private Function GetData() As String
        Dim stb As New System.Text.StringBuilder(4000)
        With My.Forms.frmReport.PERCECN

            ' A one-digit year such as "5" is sent as "05".
            stb.Append(.qtxtFY.Text.PadLeft(2, "0"c))

            stb.Append(.qcmbMode.SelectedValue.ToString)

            stb.Append(.qcmbSSNMask.SelectedItem.ToString)

            ' The array is replaced by GetValues, and the loop reads only indexes 0 to 4.
            Dim values(5) As String

            values = .UcMFPaySchedules1.GetValues(True)

            For i As Integer = 0 To 4
                ' Each pay schedule takes exactly six characters, so "12" becomes "000012" and a
                ' blank becomes six spaces, keeping the section 30 wide.
                If Trim(values(i)) <> "" Then
                    stb.Append(values(i).PadLeft(6, "0"c))
                Else
                    stb.Append(Space(6))
                End If
            Next

            stb.Append(.UcMFSSN1.GetValuesAsString(True))

        End With


        Return stb.ToString

    End Function

    'Function to clear all the fields of this control
    Public Overloads Sub ClearField()

        qtxtFY.Text = ""

        qcmbMode.SelectedValue = "1"

        qcmbSSNMask.SelectedIndex = 0

        UcMFPaySchedules1.ClearField()

        UcMFSSN1.ClearField()

    End Sub

    'Function to clear all the fields of this control depending upon its type
    Public Overloads Sub ClearField(ByVal strFieldType As String)

        ' Only "MasterFile" clears anything, and any other value leaves the fields untouched.
        Select Case strFieldType

            Case "MasterFile"
                UcMFPaySchedules1.ClearField()

                UcMFSSN1.ClearField()

        End Select

    End Sub

    Private Sub qcmbReportType_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbMode.Validated

        ' Puts the default sort back when the combo is left with no selection.
        If qcmbMode.SelectedValue Is Nothing Then
            qcmbMode.SelectedValue = "1"
        End If

    End Sub

End Class
