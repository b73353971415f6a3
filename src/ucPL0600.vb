Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations


Public Class ucPL0600
    Dim _dtMode As New DataTable("Sort")
    Private dcCheckBox As New System.Windows.Forms.DataGridViewCheckBoxColumn


#Region " Report parameter code "

    ''' <summary>
    ''' populate parm array to send string
    ''' </summary>
    ''' <param name="msgSend">string to send</param>
    ''' <remarks></remarks>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim transactionCode As String = "00"   'TranSubCode - dont change this line 
        Dim clientDiNo As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo).PadLeft(3, "0")
        Dim clientyear As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear).PadLeft(4, "0")
        Dim clientSite As String = (TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite).PadLeft(4, "0")
        'MessageKey for SQL Server Report Definition file: 
        '  Field  Len Name             
        '      1    32 Report Name       
        '     33     6 Program File Name 
        '     39    16 Screen Name       
        'The  report definition layout parameter must match the order and length of the .SCR file
        Dim msgKey As String = "pl0610st.!pjsch.!pact         "
        'Pad out the parameter string to match the .SCR definition
        Dim reportParm As String = ""
        For i = 1 To 37
            reportParm &= " "
        Next
        'Get current parameter data GetData() contains the specific code for this class and the .SCR file definition for the report parameter screen
        Dim msgData As String = My.Forms.frmReport.PL0600.GetData
        ' The server reads this message by position: 2-char code, 3-char DiNo, 4-char year, 4-char
        ' site, 37 blanks, key, then data. PadLeft never truncates, so a longer value shifts every
        ' later field.
        msgSend = transactionCode & clientDiNo & clientyear & clientSite & reportParm & msgKey & msgData
    End Sub


    ''' <summary>
    ''' Fill message to be sent to Server from data in the controls
    ''' </summary>
    ''' <returns>string containing filled message</returns>
    ''' <remarks></remarks>
    Private Function GetData() As String

        'Using a string builder make the string from the user entered values
        Dim strB As System.Text.StringBuilder
        strB = New System.Text.StringBuilder(4000)
        ' Values come from the PL0600 instance on frmReport, not from Me.
        With My.Forms.frmReport.PL0600
            ' The title is fixed at 30 chars, matching the textbox MaxLength.
            strB.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            ' The key is one character, "1" or "2". A Nothing selection throws here, so the "2"
            ' default set on load and on clear matters.
            strB.Append(.qcboRun.SelectedValue.ToString)
            strB.Append(getMMDDCCYYStringFromDate(.qdateDateFrom.DateOnScreen))
            strB.Append(getMMDDCCYYStringFromDate(.qdateDateTo.DateOnScreen))

            Dim paySchedules(10) As String
            paySchedules = .UcMFPaySchedules1.GetValues(True)
            ' Exactly ten schedules of 6 chars each (60 chars) are sent. GetValues must return at
            ' least ten non-null entries, or this loop throws.
            For n As Integer = 0 To 9
                strB.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(paySchedules(n).ToString, 6, " "c, True))
            Next
        End With
        'Return concatenated string
        Return (strB.ToString)
    End Function


#End Region


#Region " General event code "

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With _dtMode
            .Clear()
            ' Clear removes rows only, so a second call would throw on the duplicate columns.
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim dr As DataRow
            dr = .NewRow
            dr.Item("Key") = "1"
            dr.Item("Description") = "Update/Report"
            .Rows.Add(dr)
            dr = .NewRow
            dr.Item("Key") = "2"
            dr.Item("Description") = "Report Only"
            .Rows.Add(dr)
        End With
        ' Now make datasources for controls
        With qcboRun
            .Clear()
            .DataSource = _dtMode
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "2"
        End With
    End Sub

#End Region


    Friend Sub ClearField()
        modGlobal.ClearControls2(Me.Controls)
        ' Restores Report Only after the generic clear.
        qcboRun.SelectedValue = "2"
    End Sub

End Class
