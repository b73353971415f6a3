' Collects the parameters for the PAY652 report and turns them into one fixed-layout request
' string. Load fills the employee-selection combo with two hard-coded choices and resets the
' inputs. The shared Send builds a header from the current user's settings and appends the field
' string that GetData reads from the frmReport.PAY652 instance. ClearField resets the inputs, and
' one KeyPress handler limits the year, month and history-digit boxes to digits.
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucPAY652
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' On load the history digit defaults to "0", while ClearField later leaves it empty.
    ''' </summary>
    Private Sub ucBM0210_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        LoadHardCodedDropDowns()
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
        qtxtHistoryIDDigit.Text = "0"

    End Sub

    Private source As String

#Region " Preprocessing the drop downs "

    Dim _IsSearching As Boolean = False, _IsProcessing As Boolean = False
    Friend retrieve As String = ""
    ''' <summary>
    ''' Backs qcmbSelectEmp; the Key column is the value GetData sends as the first character of the
    ''' field string.
    ''' </summary>
    Private _dtSelect As New DataTable

    Private Sub LoadHardCodedDropDowns()
        Dim row As DataRow

        With _dtSelect
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))

            row = _dtSelect.NewRow()
            row("Key") = "T"
            row("Description") = "With TSA Activity"
            _dtSelect.Rows.Add(row)

            row = .NewRow()
            row("Key") = "A"
            row("Description") = "All (CTD gross > 0)"
            .Rows.Add(row)
        End With

        With qcmbSelectEmp
            .Clear()
            .DataSource = _dtSelect
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Any exception from setting the default is swallowed, so the combo keeps whatever
            ' selection binding gave it.
            Try
                .SelectedValue = "T"
            Catch ex As Exception

            End Try
        End With
    End Sub

#End Region

    '******************************************************************************
    ' Sub         : PAY652 - Send
    '
    ' Purpose     : Subroutine to send / capture data / create an "output" fi
    '
    ' Called from : 
    '
    ' Calls to    : 
    '
    ' Parameters  : message sent to HOST
    '
    ' Returns     : nothing
    '
    '******************************************************************************
    Public Shared Sub Send(ByRef msgSend As String)
        Dim temp As Integer
        Dim reportRun, diNum, fyear, fsite, program, space1 As String
        Dim x As String

        'Initialize variables
        reportRun = "00"
        ' Leading-zero padding, so a UserDiNo of "7" becomes "007"; PadLeft never shortens a
        ' longer value.
        diNum = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        fyear = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        fsite = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        program = "pay652st.!pjsch.!pact         " 'fixed value

        ' Setup Buffer
        space1 = ""
        ' Runs 54 - 17 = 37 times, giving a filler of 37 spaces.
        For temp = 1 To 54 - 17
            space1 = space1 & " "
        Next temp

        'Retrieves report fields
        x = frmReport.PAY652.GetData()


        ' Layout is 2-char run code, 3-char number, 4-char year, 4-char site, 37 spaces, the
        ' 30-char program token, then the GetData fields.
        msgSend = reportRun & diNum & fyear & fsite & space1 & program & x

    End Sub

    '******************************************************************************
    ' Function    : GetData
    '
    ' Purpose     : This function will get the data entry fields inside the screen
    '
    ' Called from : Send()
    '
    ' Calls to    : 
    '
    ' Parameters  : None
    '
    ' Returns     : data string
    '
    '******************************************************************************
    Private Function GetData() As String
        Dim uc As ucPAY652
        Dim retrieve As New System.Text.StringBuilder(4000)


        With retrieve

            ' Combo and text values come from the frmReport.PAY652 instance, while the dates come
            ' from this instance; when called through Send they are the same control.
            uc = frmReport.PAY652

            'SELECT EMPLOYEES
            .Append(uc.qcmbSelectEmp.SelectedValue.ToString)

            'START DATE 
            .Append(getMMDDCCYYStringFromDate(qdateFrom.DateOnScreen))

            ' Two spaces follow each date, as part of the field layout.
            .Append(Space(2))

            'END DATE

            .Append(getMMDDCCYYStringFromDate(qdateTo.DateOnScreen))

            ' Year and month are then given length 2 with "0" fill, and the history digit length 1
            ' with a space fill.
            .Append(Space(2))

            'YY
            .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(uc.qtxtYY.Text.ToString(), 2, "0"c, False))

            'MM
            .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(uc.qtxtMM.Text.ToString(), 2, "0"c, False))

            'HISTORY ID DIGIT
            .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(uc.qtxtHistoryIDDigit.Text.ToString(), 1, " "c, False))

        End With

        uc = Nothing

        ' Combines the employee key, both dates and the padded year, month and digit into the
        ' field string.
        GetData = retrieve.ToString()

    End Function

    '******************************************************************************
    ' Procedure:    ClearField()
    '
    ' Purpose:      Clears the fields of the screen
    '
    '******************************************************************************
    Public Sub ClearField()

        ' Sets the combo back to "T", the same default Load selects.
        qcmbSelectEmp.SelectedValue = "T"
        qdateTo.ClearDate()
        qdateFrom.ClearDate()
        qtxtMM.Text = ""
        qtxtYY.Text = ""
        qtxtHistoryIDDigit.Text = ""

    End Sub

    Private Sub qtxtHistoryID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtHistoryIDDigit.KeyPress, qtxtMM.KeyPress, qtxtYY.KeyPress

        ' Backspace and other control keys pass through; any other non-digit is replaced with
        ' Chr(0), which cancels the keystroke, so "a" is dropped and "5" is kept.
        If Not e.KeyChar = Chr(8) Then
            If Not Char.IsControl(e.KeyChar) Then
                If e.KeyChar < "0" Or e.KeyChar > "9" Then
                    e.KeyChar = Chr(0)
                End If
            End If
        End If

    End Sub

End Class
