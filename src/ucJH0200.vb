Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

Public Class ucJH0200
    Friend retrieve As String = ""
    Private holdLDistrictName As String
    Private holdDistIndex As Integer

    Private Shared _SearchSocket As TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean
    'drop down list datasets
    Private _dsDropDownLists As New DataSet("DropDownList")
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Sort")
    Private _dtSortOn As DataTable = _dsDropDownLists.Tables.Add("SortOn")
    Private _dtSize As DataTable = _dsDropDownLists.Tables.Add("Size")
    Private _dtType As DataTable = _dsDropDownLists.Tables.Add("Type")


    Private Sub ucJH0200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The drop-down lists are filled before anything else touches the combo boxes. This is the
        ' only caller.
        LoadHardCodedDropDowns()
        
        ' The date boxes start empty so no date range is sent unless the user enters one.
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qdateChangeFrom.ClearDate()
        qdateChangeTo.ClearDate()

    End Sub
    '==============================================================================
    ' 02/22/07 (CY #5694) - Make Size a drop down.
    '                     - Add Record Type/Format Status drop down.
    ' 03/15/07 (CY #5090) - Move adding operator to column 1.
    '                     - Move date from boxes down one line.
    '                     - Database change in size column
    '==============================================================================
    Private Sub LoadHardCodedDropDowns()
        'create drop down tables and set up properties
        With _dtSort   'columns for hard coded drop down
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With
        Dim drNew As DataRow
        'add the values to the hard coded drop down tables
        drNew = _dtSort.NewRow
        drNew.Item("Key") = "A"
        drNew.Item("Description") = "Ascending"
        _dtSort.Rows.Add(drNew)

        drNew = _dtSort.NewRow
        drNew.Item("Key") = "D"
        drNew.Item("Description") = "Descending"
        _dtSort.Rows.Add(drNew)

        'bind data sources to the combo boxes
        With qcmbSortOrder
            .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"
            'default to first 
            Try
                ' If the first row cannot be selected, the error is ignored and the combo box is
                ' left with no selection.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        With _dtSortOn   'columns for hard coded drop down
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With
        'add the values to the hard coded drop down tables
        drNew = _dtSortOn.NewRow
        ' These keys are the codes sent to the server. Their order here sets the order in the
        ' list.
        drNew.Item("Key") = "1"
        drNew.Item("Description") = "Format ID"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "2"
        drNew.Item("Description") = "Format Name"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "3"
        drNew.Item("Description") = "Report Size"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "4"
        drNew.Item("Description") = "Adding Operator"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "5"
        drNew.Item("Description") = "Changing Operator"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "6"
        drNew.Item("Description") = "Date Added"
        _dtSortOn.Rows.Add(drNew)

        drNew = _dtSortOn.NewRow
        drNew.Item("Key") = "7"
        drNew.Item("Description") = "Date Changed"
        _dtSortOn.Rows.Add(drNew)

        'bind data sources to the combo boxes
        With qcmbSortOn
            .Clear()
            .DataSource = _dtSortOn
            .ValueMember = "Key"
            .DisplayMember = "Description"
            'default to first 
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
        With _dtSize   'columns for hard coded drop down
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With
        'add the values to the hard coded drop down tables
        drNew = _dtSize.NewRow
        ' This blank row is the default and stands for all sizes, matching the group box rule of
        ' leaving a field blank to select all.
        drNew.Item("Key") = " "
        drNew.Item("Description") = " "
        _dtSize.Rows.Add(drNew)

        drNew = _dtSize.NewRow
        drNew.Item("Key") = "1"
        drNew.Item("Description") = "80"
        _dtSize.Rows.Add(drNew)
        drNew = _dtSize.NewRow
        drNew.Item("Key") = "2"
        drNew.Item("Description") = "132"
        _dtSize.Rows.Add(drNew)

        'bind data sources to the combo boxes
        With qddSize
            .Clear()
            .DataSource = _dtSize
            .ValueMember = "Key"
            .DisplayMember = "Description"
            'default to first 
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
        With _dtType   'columns for hard coded drop down
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
        End With
        'add the values to the hard coded drop down tables
        drNew = _dtType.NewRow
        ' This blank row is the default and stands for both active and inactive formats.
        drNew.Item("Key") = " "
        drNew.Item("Description") = " "
        _dtType.Rows.Add(drNew)

        drNew = _dtType.NewRow
        drNew.Item("Key") = "1"
        drNew.Item("Description") = "Active Formats"
        _dtType.Rows.Add(drNew)
        drNew = _dtType.NewRow
        drNew.Item("Key") = "2"
        drNew.Item("Description") = "Inactive Formats"
        _dtType.Rows.Add(drNew)

        'bind data sources to the combo boxes
        With qcmbType
            .Clear()
            .DataSource = _dtType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            'default to first
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With
    End Sub
    '==============================================================================
    '   Description: Send - sends a message to the server  
    '   Parameters :
    '               By Ref   msgSend As String - The message to send to the server
    '   Returns    : Nothing
    '==============================================================================
    Public Shared Sub Send(ByRef msgSend As String)

        Dim msgFunctionCode As String
        Dim msgDiNo As String
        Dim msgYear As String
        Dim msgSite As String
        Dim msgProgramID As String
        Dim msgKey As String
        Dim msgData As String

        'Set up all data needed for the message to the server
        msgFunctionCode = "00"
        ' PadLeft only pads short values and never shortens long ones, so a longer user value
        ' widens the header.
        msgDiNo = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        msgYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        msgSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The trailing spaces belong to the field width; trimming them shifts the data block that
        ' follows.
        msgProgramID = "jh0200st.!pjsch.!pact         "
        msgKey = ""
        ' The key field is left blank: 37 spaces.
        For x As Integer = 1 To 37
            msgKey &= " "
        Next

        ' This reads the instance held on frmReport, not a passed control, because this method is
        ' Shared.
        msgData = frmReport.JH0200.GetData
        ' Key spaces come before the program ID even though the ID is set up first. The server
        ' reads by position, so the order here is the message layout: code 2, district 3, year 4,
        ' site 4, key 37, program ID, then the data block.
        msgSend = msgFunctionCode & msgDiNo & msgYear & msgSite & msgKey & msgProgramID & msgData

    End Sub
    ''' <summary>
    ''' Builds a 144-character block: title 30, sort field 1, sort order 1, five format IDs of 6
    ''' (30), size 1, type 1, five adding operators of 4 (20), five changing operators of 4 (20),
    ''' and four dates of 10 (40).
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.JH0200
            sb.Append(.qtxtBxRpTitle.Text.ToString.GetFixedLengthString(30, " "c, True))
            ' Only the key is sent, not the description. The field is one character wide, so sort
            ' keys must stay single characters.
            sb.Append(.qcmbSortOn.SelectedValue.ToString.GetFixedLengthString(1, " "c, True))
            sb.Append(.qcmbSortOrder.SelectedValue.ToString.GetFixedLengthString(1, " "c, True))
            ' The array declared here is replaced by GetValues. The loop reads indexes 0 to 4, so
            ' GetValues must return at least five entries; the designer sets Count = 5.
            Dim astrMFFormat(10) As String
            'Format ID(s)
            astrMFFormat = .UcMFFormat1.GetValues(True)
            ' passes the 5 format IDs and inserts them into string
            For i As Integer = 0 To 4
                ' Empty IDs are still padded to 6 so every later field keeps its offset.
                sb.Append(astrMFFormat(i).ToString.GetFixedLengthString(6, " "c, True))
            Next
            ' The blank first row sends a single space, which means no size filter. The server
            ' gets "1" or "2", not "80" or "132".
            sb.Append(.qddSize.SelectedValue.ToString.GetFixedLengthString(1, " "c, True))
            sb.Append(.qcmbType.SelectedValue.ToString.GetFixedLengthString(1, " "c, True))
            'Added By
            sb.Append(.qtxtAdd1.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtAdd2.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtAdd3.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtAdd4.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtAdd5.Text.ToString.GetFixedLengthString(4, " "c, True))
            'Changed By
            sb.Append(.qtxtChange1.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtChange2.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtChange3.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtChange4.Text.ToString.GetFixedLengthString(4, " "c, True))
            sb.Append(.qtxtChange5.Text.ToString.GetFixedLengthString(4, " "c, True))
            'Added date from/to
            If (.qdateDateFrom.DateOnScreen <> #1/1/1900#) Then 'if from box has a date convert date to string else fill with spaces
                ' 1/1/1900 is treated as "no date entered". Any other value is converted to a
                ' string and padded to 10.
                sb.Append(getMMDDCCYYStringFromDate(.qdateDateFrom.DateOnScreen).GetFixedLengthString(10, " "c, True))
            Else    'fill with spaces to ensure proper data string length
                ' A missing date still takes 10 spaces; without this, every following field would
                ' shift left.
                sb.Append(Space(10))
            End If
            If (.qdateDateTo.DateOnScreen <> #1/1/1900#) Then 'if to box has a date convert date to string else fill with spaces
                sb.Append(getMMDDCCYYStringFromDate(.qdateDateTo.DateOnScreen).GetFixedLengthString(10, " "c, True))
            Else    'if not fill with spaces to ensure proper data string length
                sb.Append(Space(10))
            End If
            'change date from /to
            If (.qdateChangeFrom.DateOnScreen <> #1/1/1900#) Then 'if from box has a date convert date to string else fill with spaces
                sb.Append(getMMDDCCYYStringFromDate(.qdateChangeFrom.DateOnScreen).GetFixedLengthString(10, " "c, True))
            Else    'if not fill with spaces to ensure proper data string length
                sb.Append(Space(10))
            End If
            If (.qdateChangeTo.DateOnScreen <> #1/1/1900#) Then 'if to box has a date convert date to string else fill with spaces
                sb.Append(getMMDDCCYYStringFromDate(.qdateChangeTo.DateOnScreen).GetFixedLengthString(10, " "c, True))
            Else    'if not fill with spaces to ensure proper data string length
                sb.Append(Space(10))
            End If
        End With
        Return sb.ToString
    End Function
    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        ' Index 0 resets sort to Ascending on Format ID, and size and type to their blank "all"
        ' rows. Each list must keep at least one row for this to work.
        qcmbSortOrder.SelectedIndex = 0
        qcmbSortOn.SelectedIndex = 0
        UcMFFormat1.ClearField()
        qcmbType.SelectedIndex = 0
        qddSize.SelectedIndex = 0
        qtxtAdd1.Text = ""
        qtxtAdd2.Text = ""
        qtxtAdd3.Text = ""
        qtxtAdd4.Text = ""
        qtxtAdd5.Text = ""
        qtxtChange1.Text = ""
        qtxtChange2.Text = ""
        qtxtChange3.Text = ""
        qtxtChange4.Text = ""
        qtxtChange5.Text = ""
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qdateChangeFrom.ClearDate()
        qdateChangeTo.ClearDate()
    End Sub
End Class
