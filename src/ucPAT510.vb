' Collects report parameters and packs them into one fixed-width request string. On load the
' cutoff date is cleared and the sort combo gets two fixed choices. ClearField puts each input
' back to its default. The shared Send builds a header from user values, padding and a program
' name, then appends GetData from the instance held in frmReport.PAT510. Every later field's
' position depends on the widths before it.
Imports System.Text

Public Class ucPAT510
    ''' <summary>
    ''' Backs qcmbSort. Its Key column gives the one-character sort code that GetData appends last.
    ''' </summary>
    Private _dtSort As New DataTable("Sort")
    Private dcCheckBox As New System.Windows.Forms.DataGridViewCheckBoxColumn

    Private Sub ucPaysub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'datetimepicker on screen needs to be set properly.
        Me.qdtpCutoffDate.ClearDate()

        Call LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        'Sort
        With _dtSort
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim rowDrSort As DataRow

            rowDrSort = .NewRow()
            rowDrSort.Item("Key") = "1"
            rowDrSort.Item("Description") = "Alpha"
            .Rows.Add(rowDrSort)

            rowDrSort = .NewRow()
            rowDrSort.Item("Key") = "2"
            rowDrSort.Item("Description") = "Location/Alpha"
            .Rows.Add(rowDrSort)
        End With
        With Me.qcmbSort
            .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                ' Setting SelectedIndex throws if the list is empty, and any exception is ignored
                ' here so loading continues.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
    End Sub

    Friend Sub ClearField()

        Me.qtxtBxRepTitle.Text = ""
        Me.UcMFReportCode1.ClearField()
        Me.UcMFWorkLocation1.ClearField()
        ' "1" is the Key of the Alpha row, so this restores the default sort.
        Me.qcmbSort.SelectedValue = "1"
        Me.qdtpCutoffDate.ClearDate()

    End Sub

#Region " Save Record Routine "

    ''' -------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Send the record in process to the COBOL DAC for output. 
    '''</summary>
    ''' <remarks>
    ''' </remarks>
    ''' -------------------------------------------------------------------------------------------
    Public Shared Sub Send(ByRef msgSend As String)

        'send record to DAC
        Dim DINO As String = "00"  ''timedata utility, so dino is always 00
        ' Each user value is left-padded with zeros to a fixed width, so a UserDiNo of "7" becomes
        ' "007". PadLeft does not cut longer values.
        Dim USER_DI As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim USER_YR As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim USER_LOCN As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim PROGRAM As String = "pat510st.!pjsch.!pact" + "         "
        Dim USER_INFO As String = ""
        Dim cnt As Integer
        ' This runs 37 times and gives a 37-space field.
        For cnt = 1 To 33 + 4
            USER_INFO = USER_INFO + " "
        Next


        ' GetData is a private instance method, so shared Send reaches it through
        ' frmReport.PAT510, which must hold the entered values.
        Dim Data As String = frmReport.PAT510.GetData()
        ' The header is 2+3+4+4+37 = 50 characters, followed by the padded program name and then
        ' the data.
        msgSend = DINO & USER_DI & USER_YR & USER_LOCN & USER_INFO & PROGRAM & Data

    End Sub

    Private Function GetData() As String

        Dim DACdata As New StringBuilder(4000)
        Dim ucPAT510 As ucPAT510

        ucPAT510 = frmReport.PAT510
        With ucPAT510

            'send title
            DACdata.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBxRepTitle.Text, 30, " "c, True)) ' (1 : 30)  30 char
            ''send enddate
            DACdata.Append(getMMDDCCYYStringFromDate(.qdtpCutoffDate.DateOnScreen))

            ''filler 1:2 spaces
            DACdata.Append(Space(2))

            ''send report code
            Dim strArraysRepCd(10) As String

            ''get obtained values from usercontrol of report code
            strArraysRepCd = .UcMFReportCode1.GetValues(True)
            Dim intCounter As Integer

            ' Indexes 0 to 9 require GetValues to return at least ten elements. Each is fitted to
            ' 2 characters, giving 20 in all.
            For intCounter = 0 To 9

                DACdata.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strArraysRepCd(intCounter).ToString, 2, " "c, True)) '2 char each value of report code
            Next

            '' - worklocation
            ''get obtained values from usercontrol of work location
            strArraysRepCd = .UcMFWorkLocation1.GetValues(True)

            ' Ten work locations of 4 characters each give 40 characters.
            For intCounter = 0 To 9

                DACdata.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strArraysRepCd(intCounter).ToString, 4, " "c, True)) '4 char each value of work location
            Next

            'qcmbsort
            DACdata.Append(.qcmbSort.SelectedValue.ToString) ' 1 char

        End With
        ' The result is the 30-character title, the date, 2 spaces, 20 report-code characters, 40
        ' location characters and one sort character.
        Return DACdata.ToString
    End Function

#End Region


End Class
