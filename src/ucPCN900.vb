' Collects parameters for a report request and packs them into one fixed-width message string. The
' control's inputs are a title, a two-character year, a one-character run code, ten contract
' types, ten pay codes, ten control groups and five SSNs. GetData fits each input to a fixed width
' and joins them in a set order. Send, which is Shared, puts a header of user, year and site
' values in front of that text and returns the whole message through its ByRef argument. Both
' methods read the controls of the frmReport.PCN900 instance, not those of Me, so that instance
' must exist and be filled in first.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports TELTANORSystem.GUI.Controls
Imports System.Text


Public Class ucPCN900


    Friend retrieve As String = ""

    ''' <summary>
    ''' Gives the three lookup buttons the same 16-pixel chart-of-accounts icon.
    ''' </summary>
    Private Sub ucPCN900_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qbtnContractType.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnControlGroup.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

    End Sub

    ''' <summary>
    ''' Builds the data section as fixed-width fields, so each value's position depends only on the
    ''' field order below. The widths add up to 158 characters (30 + 2 + 1 + 20 + 20 + 40 + 45),
    ''' well under the builder's starting capacity.
    ''' </summary>
    Private Function GetData() As String
        Dim sSQL As New StringBuilder(2000) 'length is increased by default
        Dim i As Integer
        '
        sSQL.Append(CoreRoutines.GetFixedLengthString(frmReport.PCN900.qtxtReportTitle.Text, 30, " "c, True))
        ' Strings.Left keeps at most the given count of characters, so a longer entry is cut off
        ' rather than moving later fields. For example, "2024" becomes "20".
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtYear.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qcboRun.Text, 1), 1, " "c, True))

        ' Ten contract-type slots of 2 characters each. An empty box still takes up its 2
        ' characters, which keeps the later fields in place.
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType1.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType2.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType3.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType4.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType5.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType6.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType7.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType8.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType9.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtContType10.Text, 2), 2, " "c, True))

        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode1.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode2.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode3.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode4.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode5.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode6.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode7.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode8.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode9.Text, 2), 2, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtPayCode10.Text, 2), 2, " "c, True))

        ' Ten control-group slots of 4 characters each, 40 characters in all.
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp1.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp2.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp3.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp4.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp5.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp6.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp7.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp8.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp9.Text, 4), 4, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.qtxtCtrlGrp10.Text, 4), 4, " "c, True))

        ' Takes the Text of each masked SSN box, cut and fitted to 9 characters, so five SSNs fill
        ' 45 characters.
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.mskSSN1.Text, 9), 9, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.mskSSN2.Text, 9), 9, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.mskSSN3.Text, 9), 9, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.mskSSN4.Text, 9), 9, " "c, True))
        sSQL.Append(CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN900.mskSSN5.Text, 9), 9, " "c, True))


        Return sSQL.ToString
    End Function

    ''' <summary>
    ''' Builds the full outgoing message and puts it in msgSend. The parts, in order, are packet
    ''' type, user number, year, site, a run of blanks, the fixed section name, and the GetData
    ''' output.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sPacketType As String = "00"
        Dim DINO As String
        Dim YR As String
        Dim Sitecode As String
        Dim dataSet As String
        Dim dataSec As String = "pcn900st.!pjsch.!pact         "
        Dim fdata As String
        Dim z As Integer

        ' PadLeft only adds zeros on the left, so "7" becomes "007"; a value longer than 3
        ' characters is kept whole and moves every later field.
        DINO = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        YR = modGlobal.getFullYear(TELTANORNetBase.TELTANORClass.UserYear)
        ' Pads the site to at least 4 characters with zeros on the left, for example "12" becomes
        ' "0012".
        Sitecode = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        fdata = ""
        ' Appends one space per pass, so fdata ends as exactly 37 spaces.
        For z = 1 To 37
            fdata = fdata & " "
        Next

        ' GetData is called on the frmReport.PCN900 instance because a Shared method has no Me.
        dataSet = frmReport.PCN900.GetData()
        msgSend = sPacketType & DINO & YR & Sitecode & fdata & dataSec & dataSet


    End Sub

    ''' <summary>
    ''' Adds the date as MMDDYYYY to the end of whatever dateStr already holds. A month or day below
    ''' 10 gets a leading zero, so 3 July 2024 adds "07032024".
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As DateTime, ByRef dateStr As String)
        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If
        ' The year is not padded, so a year below 1000 gives fewer than four digits.
        dateStr = dateStr & myDate.Year.ToString

    End Sub

    ''' <summary>
    ''' Empties every input on the control and sets the run combo back to its first entry.
    ''' </summary>
    Sub ClearField()
        qtxtReportTitle.Clear()
        qtxtYear.Clear()
        ' Setting SelectedIndex to 0 throws if the combo has no items, so the list must be filled
        ' before this is called.
        qcboRun.SelectedIndex = 0
        qtxtContType1.Clear()
        qtxtContType2.Clear()
        qtxtContType3.Clear()
        qtxtContType4.Clear()
        qtxtContType5.Clear()
        qtxtContType6.Clear()
        qtxtContType7.Clear()
        qtxtContType8.Clear()
        qtxtContType9.Clear()
        qtxtContType10.Clear()

        qtxtPayCode1.Clear()
        qtxtPayCode2.Clear()
        qtxtPayCode3.Clear()
        qtxtPayCode4.Clear()
        qtxtPayCode5.Clear()
        qtxtPayCode6.Clear()
        qtxtPayCode7.Clear()
        qtxtPayCode8.Clear()
        qtxtPayCode9.Clear()
        qtxtPayCode10.Clear()

        qtxtCtrlGrp1.Clear()
        qtxtCtrlGrp2.Clear()
        qtxtCtrlGrp3.Clear()
        qtxtCtrlGrp4.Clear()
        qtxtCtrlGrp5.Clear()
        qtxtCtrlGrp6.Clear()
        qtxtCtrlGrp7.Clear()
        qtxtCtrlGrp8.Clear()
        qtxtCtrlGrp9.Clear()
        qtxtCtrlGrp10.Clear()

        mskSSN1.Clear()
        mskSSN2.Clear()
        mskSSN3.Clear()
        mskSSN4.Clear()
        mskSSN5.Clear()


    End Sub

#Region "Masked textbox SSN"
    ''' <summary>
    ''' Accepts only the digits 0 through 9 and backspace in the SSN boxes and the year box. For
    ''' example, "a" (code 97) is outside 48 to 57, so it is marked Handled and discarded.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mskSSN3.KeyPress, mskSSN2.KeyPress, mskSSN1.KeyPress, mskSSN5.KeyPress, mskSSN4.KeyPress, qtxtYear.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (code 8) is below 48, so the first check marks it Handled; setting it back to
        ' False here lets editing work.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
#End Region

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub qbtnContractType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnContractType.Click
        ' Opens the master-file picker for contract types without blocking, and passes it the
        ' report form. Substring(0, 6) throws if selTree is shorter than 6 characters.
        Dim oMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "contract type", "")
        oMaster._frmReport = frmReport
        oMaster.Show()
    End Sub

    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        ' Same as the contract-type lookup, but for pay codes.
        Dim oMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        oMaster._frmReport = frmReport
        oMaster.Show()

    End Sub

    Private Sub qbttnControlGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnControlGroup.Click
        ' Same lookup pattern, for control groups.
        Dim oMaster As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        oMaster._frmReport = frmReport
        oMaster.Show()
    End Sub
End Class
