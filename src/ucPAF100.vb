' Collects the options for a report request and turns them into one fixed-width request message.
' On load, the control blanks its two date pickers and fills its combo boxes from in-memory
' tables: a Yes/No ignore-print list, six sort-order lists and six SSN mask lists, where the last
' five of each kind are copies of the first. The shared Send method asks the instance held in
' frmReport.PAF100 for GetData. GetData joins the date range, ten SSN boxes, five PAF codes and
' the combo values into a block of fixed-width fields. Send puts the user's numbers, padding and a
' message id in front of that block. The action button opens a master file selector scoped by
' frmReport.selTree, and ClearField empties the inputs and restores the ignore-print default.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Class ucPAF100
    
    Private source As String
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Friend retrieve As String = ""

    ''' <summary>
    ''' Holds the drop-down source tables, each created and added to this set as the field
    ''' initializers run. Sort2 to Sort6 and SSNMask2 to SSNMask6 are later replaced by copies, and
    ''' those copies are not members of this set.
    ''' </summary>
    Private _dsDropDownLists As System.Data.DataSet = New System.Data.DataSet("DropDownList")
    ''' <summary>
    ''' Source for qcmbIgnorePrintFlag, with keys Y and N.
    ''' </summary>
    Private _dtIgnorePrint As System.Data.DataTable = _dsDropDownLists.Tables.Add("IgnorePrint")
    Private _dtSort1 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort1")
    Private _dtSort2 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort2")
    Private _dtSort3 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort3")
    Private _dtSort4 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort4")
    Private _dtSort5 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort5")
    Private _dtSort6 As System.Data.DataTable = _dsDropDownLists.Tables.Add("Sort6")
    Private _dtSSNMask1 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask1")
    Private _dtSSNMask2 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask2")
    Private _dtSSNMask3 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask3")
    Private _dtSSNMask4 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask4")
    Private _dtSSNMask5 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask5")
    Private _dtSSNMask6 As System.Data.DataTable = _dsDropDownLists.Tables.Add("SSNMask6")

    Public Sub New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub ucPAF100_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both dates start empty, so nothing is preset for the range until the user picks it.
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()

        ' The drop-down lists are filled before anything reads SelectedValue from the combos.
        LoadHardCodedDropDowns()

        'Get new icon 
        Me.qbttnPAFAction.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap


    End Sub

    ''' <summary>
    ''' Builds each list table and then binds it to its combo, with Key as the value GetData sends
    ''' and Description as the shown text. Columns are added without a check, so this must run
    ''' against tables that have no columns yet, as on Load. A second call would add Key again, and
    ''' the collection rejects a duplicate name.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        With _dtIgnorePrint
            .Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dr As DataRow
            dr = .NewRow
            dr("Key") = "Y"
            dr("Description") = "Yes"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "N"
            dr("Description") = "No"
            .Rows.Add(dr)

        End With

        ' Bound after both rows exist, so setting the index below finds row 1.
        With qcmbIgnorePrintFlag

            .Clear()
            .DataSource = _dtIgnorePrint
            .ValueMember = "Key"
            .DisplayMember = "Description"

            ' Index 1 is the N row, so the default is No. Any exception from setting the index is
            ' swallowed so the rest of the loading still runs.
            Try
                .SelectedIndex = 1
            Catch ex As Exception

            End Try

        End With

        ' Sort keys are two-character codes sent exactly as listed. Only 01 to 05 carry a
        ' described order, and 06 to 10 are shown as not assigned.
        With _dtSort1
            .Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dr As DataRow
            dr = .NewRow
            ' The blank key is the no-sort choice, and GetData still gives it two characters in
            ' the message.
            dr("Key") = ""
            dr("Description") = " "
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "01"
            dr("Description") = "Name, SSN"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "02"
            dr("Description") = "SSN"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "03"
            dr("Description") = "Location, Name, SSN"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "04"
            dr("Description") = "Zipcode"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "05"
            dr("Description") = "Report Code, Name, SSN"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "06"
            dr("Description") = "* Not Assigned *"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "07"
            dr("Description") = "* Not Assigned *"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "08"
            dr("Description") = "* Not Assigned *"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "09"
            dr("Description") = "* Not Assigned *"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "10"
            dr("Description") = "* Not Assigned *"
            .Rows.Add(dr)

        End With
        ' Each other sort combo gets its own copy with the same rows. Combos bound to one shared
        ' table share a current position, so picking an order in one would move all six.
        _dtSort2 = _dtSort1.Copy
        _dtSort3 = _dtSort1.Copy
        _dtSort4 = _dtSort1.Copy
        _dtSort5 = _dtSort1.Copy
        _dtSort6 = _dtSort1.Copy

        With qcmbSort1

            .Clear()
            .DataSource = _dtSort1
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                ' Index 0 is the blank row, so every sort combo starts unset.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With


        With qcmbSort2

            .Clear()
            .DataSource = _dtSort2
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSort3

            .Clear()
            .DataSource = _dtSort3
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSort4

            .Clear()
            .DataSource = _dtSort4
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSort5

            .Clear()
            .DataSource = _dtSort5
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSort6

            .Clear()
            .DataSource = _dtSort6
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With _dtSSNMask1
            .Clear()

            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim dr As DataRow
            dr = .NewRow
            ' Mask keys are blank, the digits 0 to 9, L and R, and GetData sends the chosen key as
            ' a single character.
            dr("Key") = ""
            dr("Description") = " "
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "0"
            dr("Description") = "0"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "1"
            dr("Description") = "1"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "2"
            dr("Description") = "2"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "3"
            dr("Description") = "3"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "4"
            dr("Description") = "4"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "5"
            dr("Description") = "5"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "6"
            dr("Description") = "6"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "7"
            dr("Description") = "7"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "8"
            dr("Description") = "8"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "9"
            dr("Description") = "9"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "L"
            dr("Description") = "L"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Key") = "R"
            dr("Description") = "R"
            .Rows.Add(dr)

        End With
        ' Separate copies keep the six mask selections independent, as with the sort tables.
        _dtSSNMask2 = _dtSSNMask1.Copy
        _dtSSNMask3 = _dtSSNMask1.Copy
        _dtSSNMask4 = _dtSSNMask1.Copy
        _dtSSNMask5 = _dtSSNMask1.Copy
        _dtSSNMask6 = _dtSSNMask1.Copy

        ' All six mask combos start on the blank row, the same as the sort combos.
        With qcmbSsnMask1

            .Clear()
            .DataSource = _dtSSNMask1
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With


        With qcmbSsnMask2

            .Clear()
            .DataSource = _dtSSNMask2
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSsnMask3

            .Clear()
            .DataSource = _dtSSNMask3
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSsnMask4

            .Clear()
            .DataSource = _dtSSNMask4
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        With qcmbSsnMask5

            .Clear()
            .DataSource = _dtSSNMask5
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With


        With qcmbSsnMask6

            .Clear()
            .DataSource = _dtSSNMask6
            .ValueMember = "Key"
            .DisplayMember = "Description"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

    End Sub
    

    ''' <summary>
    ''' Opens the selector without blocking, passing the first six characters of frmReport.selTree,
    ''' so selTree must hold at least six characters or Substring throws. The selector is handed
    ''' frmReport through _frmReport.
    ''' </summary>
    Private Sub qbttnPAFAction_Click(sender As Object, e As EventArgs) Handles qbttnPAFAction.Click
        Dim selForm As frmMasterFileSelect
        selForm = New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "paf actions", "")
        selForm._frmReport = frmReport
        selForm.Show()
    End Sub

    ''' <summary>
    ''' Zero-pads the month and day to two digits, then appends the year unchanged. For month 3 and
    ''' day 7 this gives "0307" followed by the year digits. The year is not padded, so a year below
    ''' 1000 gives fewer than eight characters.
    ''' </summary>
    Private Shared Function GetDate(myDate As DateTime) As String

        Dim tempDate As String = ""
        If myDate.Month.ToString.Length < 2 Then
            tempDate &= "0" & myDate.Month.ToString
        Else
            tempDate &= myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            tempDate &= "0" & myDate.Day.ToString
        Else
            tempDate &= myDate.Day.ToString
        End If

        tempDate &= myDate.Year.ToString

        Return tempDate
    End Function

    ''' <summary>
    ''' Reads every value from the instance in frmReport.PAF100, not from Me. The fields go in a
    ''' fixed order at fixed widths: two dates of 8, each followed by a 2-space gap (20), ten SSNs
    ''' of 9 (90), five PAF codes of 4 (20), the ignore-print flag (1), then six sort and mask pairs
    ''' of 2+1 (18). That totals 149 characters when each field comes out at its requested width.
    ''' Changing any width or the order moves every later field for the receiver.
    ''' </summary>
    Private Function GetData() As String
        Dim dataStr As New System.Text.StringBuilder(4000)
        With dataStr
            'DateFrom
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAF100.qdateDateFrom.Value), 8, " ", True))
            'a09X1
            .Append(Space(2))
            'DateTo
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAF100.qdateDateTo.Value), 8, " ", True))
            'a09X1
            .Append(Space(2))

            'SSN1
            If frmReport.PAF100.mskSSN1.Text.Length > 0 Then
                ' A filled SSN box goes through GetFixedLengthString at width 9 with a space
                ' filler, like the other fields.
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN1.Text, 9, " ", True))
            Else
                ' An empty SSN box is sent as nine zeros, the same width as a filled one, so the
                ' later offsets stay put.
                .Append("000000000")
            End If
            'SSN2
            If frmReport.PAF100.mskSSN2.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN2.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN3
            If frmReport.PAF100.mskSSN3.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN3.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN4
            If frmReport.PAF100.mskSSN4.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN4.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN5
            If frmReport.PAF100.mskSSN5.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN5.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN6
            If frmReport.PAF100.mskSSN6.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN6.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN7
            If frmReport.PAF100.mskSSN7.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN7.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN8
            If frmReport.PAF100.mskSSN8.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN8.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN9
            If frmReport.PAF100.mskSSN9.Text.Length > 0 Then
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN9.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'SSN10
            If frmReport.PAF100.mskSSN10.Text.Length > 0 Then
                ' SSN10 closes the 90-character SSN block. The PAF codes after it are upper-cased
                ' before sizing to 4, and the combo values are trimmed before sizing to 1 or 2.
                .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.mskSSN10.Text, 9, " ", True))
            Else
                .Append("000000000")
            End If
            'PAF1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qtxtPAF1.Text.ToUpper, 4, " ", True))
            'PAF2
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qtxtPAF2.Text.ToUpper, 4, " ", True))
            'PAF3
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qtxtPAF3.Text.ToUpper, 4, " ", True))
            'PAF4
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qtxtPAF4.Text.ToUpper, 4, " ", True))
            'PAF5
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qtxtPAF5.Text.ToUpper, 4, " ", True))
            'a01X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbIgnorePrintFlag.SelectedValue.ToString.Trim, 1, " ", True))
            'a02X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort1.SelectedValue.ToString.Trim, 2, " ", True))
            'a03X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask1.SelectedValue.ToString.Trim, 1, " ", True))
            'a04X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort2.SelectedValue.ToString.Trim, 2, " ", True))
            'a05X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask2.SelectedValue.ToString.Trim, 1, " ", True))
            'a06X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort3.SelectedValue.ToString.Trim, 2, " ", True))
            'a07X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask3.SelectedValue.ToString.Trim, 1, " ", True))
            'a08X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort4.SelectedValue.ToString.Trim, 2, " ", True))
            'a09X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask4.SelectedValue.ToString.Trim, 1, " ", True))
            'a10X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort5.SelectedValue.ToString.Trim, 2, " ", True))
            'a11X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask5.SelectedValue.ToString.Trim, 1, " ", True))
            'a12X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSort6.SelectedValue.ToString.Trim, 2, " ", True))
            'a13X1
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAF100.qcmbSsnMask6.SelectedValue.ToString.Trim, 1, " ", True))
        End With
        ' This block is what Send appends directly after the message id.
        Return dataStr.ToString()
    End Function
    ''' <summary>
    ''' Shared, so it has no instance of its own: it gets the data from frmReport.PAF100 and hands
    ''' the whole message back through the ByRef msgSend. The header is "00", then the user's three
    ''' numbers left-padded with zeros to widths 3, 4 and 4, then 37 spaces and the message id. A
    ''' UserDiNo of 7 becomes "007". PadLeft never shortens a value, so a longer number widens the
    ''' header and shifts everything after it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sNum As String = "00"
        Dim diNum As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim yearNum As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0")
        Dim siteNum As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
        Dim msgID As String = "paf100st.!pjsch.!pact         "

        Dim strData As String = frmReport.PAF100.GetData
        ' With each number at its width, the message id starts at offset 50 (2+3+4+4+37) and the
        ' data block follows it with no separator.
        msgSend = sNum & diNum & yearNum & siteNum & Space(37) & msgID & strData


    End Sub

    ''' <summary>
    ''' Empties the controls in both group boxes, then puts the ignore-print combo back on index 1
    ''' (No). A cleared form therefore still sends N for that flag.
    ''' </summary>
    Public Sub ClearField()
        ClearControls2(qgrpBxOption.Controls)
        ClearControls2(GroupBox1.Controls)
        qcmbIgnorePrintFlag.SelectedIndex = 1
    End Sub

End Class
