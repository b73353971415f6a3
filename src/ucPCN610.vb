' Gathers the PCN610 report's selection fields and turns them into one fixed-width request string.
' Send builds a header from the signed-in user's number, year and site, then appends the field
' block that GetData builds. GetData reads the fields through frmReport.PCN610 rather than through
' Me, so the values come from whatever instance frmReport holds. ClearField resets the inputs to
' their defaults, and the three lookup buttons open a frmMasterFileSelect window with frmReport
' handed to it.
Imports QSSSystem.GUI.Controls

Public Class ucPCN610

    Private Sub ucPCN610_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three lookup buttons get the same icon, fetched and converted separately for each
        ' button.
        qbtnContractType.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnControlGroup.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub

    ''' <summary>
    ''' Builds the parameter block in a fixed order with fixed widths: title 30, year 2, first SSN
    ''' 9, sort 1, next pay 2, balance selection 1, two names of 20, ten contract types of 2, ten
    ''' pay codes of 2, ten control groups of 4 and five SSNs of 9. Those widths add up to 210.
    ''' Changing the order or any width shifts every later field.
    ''' </summary>
    Private Function GetData() As String

        Dim stmp As New System.Text.StringBuilder(2000)

        ' Only the title skips Strings.Left. Any other field longer than its width is cut to that
        ' width before padding, so "2024" in qtxtYear is sent as "20".
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(frmReport.PCN610.qtxtReportTitle.Text, 30, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtYear.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskFirstSSN.Text, 9), 9, " "c, True))
        ' For the combo boxes only the first character of the displayed text is sent. Their item
        ' texts therefore have to start with the code the report expects.
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qcboSort.Text, 1), 1, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtNextPay.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qcboBalanceSel.Text, 1), 1, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtNameFrom.Text, 20), 20, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtNameTo.Text, 20), 20, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType1.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType2.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType3.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType4.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType5.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType6.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType7.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType8.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType9.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtContType10.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode1.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode2.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode3.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode4.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode5.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode6.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode7.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode8.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode9.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtPayCode10.Text, 2), 2, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp1.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp2.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp3.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp4.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp5.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp6.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp7.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp8.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp9.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.qtxtCtrlGrp10.Text, 4), 4, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskSSN1.Text, 9), 9, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskSSN2.Text, 9), 9, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskSSN3.Text, 9), 9, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskSSN4.Text, 9), 9, " "c, True))
        stmp.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(Strings.Left(frmReport.PCN610.mskSSN5.Text, 9), 9, " "c, True))

        Return stmp.ToString

    End Function

    ''' <summary>
    ''' Shared, so it cannot use Me and reaches the field values through frmReport.PCN610. The
    ''' result replaces whatever msgSend held. Layout: "00", then the user number left-padded with
    ''' zeros to at least 3 characters, then the full year, then the site left-padded with zeros to
    ''' at least 4, then 37 spaces, the program name literal, and the GetData block.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim Success As String = "00"
        ' PadLeft only lengthens the value, so "7" becomes "007" but "1234" stays at four
        ' characters and shifts every later header field.
        Dim User As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(3, CChar("0"))
        Dim UserYear As String = modGlobal.getFullYear(QSSSystem.QSSNetBase.QSSClass.UserYear)
        Dim site As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, CChar("0"))
        Dim ProgramName As String = "pcn610st.!pjsch.!pact         "
        Dim X As Integer
        Dim Spaces As String = ""

        ' Builds the 37-space filler that separates the site from the program name.
        For X = 1 To 37
            Spaces &= " "
        Next

        Dim msg As String = frmReport.PCN610.GetData()

        msgSend = Success & User & UserYear & site & Spaces & ProgramName & msg

    End Sub

    ''' <summary>
    ''' Appends month and day, each padded to two digits, and then the year to whatever dateStr
    ''' already holds, so the caller must pass an empty string to get just MMDDYYYY. For month 3 and
    ''' day 5 it appends "0305" followed by the year. The year is not padded, so a year below 1000
    ''' gives fewer than four digits.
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

        dateStr = dateStr & myDate.Year.ToString

    End Sub

    ''' <summary>
    ''' Restores the form to its starting state. Text boxes are emptied, but the two combo boxes are
    ''' set to fixed positions instead of being cleared.
    ''' </summary>
    Public Sub ClearField()

        qtxtReportTitle.Clear()
        qtxtYear.Clear()
        mskFirstSSN.Clear()
        ' Index 2 means the third item, so qcboSort must contain at least three items or the
        ' assignment throws.
        qcboSort.SelectedIndex = 2
        qtxtNextPay.Clear()
        ' Index 1 means the second item, so qcboBalanceSel needs at least two items.
        qcboBalanceSel.SelectedIndex = 1
        qtxtNameFrom.Clear()
        qtxtNameTo.Clear()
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

    ''' <summary>
    ''' Shared by the year, next-pay and SSN inputs. Any typed character outside "0" to "9" is
    ''' swallowed.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtNextPay.KeyPress, qtxtYear.KeyPress, mskFirstSSN.KeyPress, mskSSN5.KeyPress, mskSSN4.KeyPress, mskSSN3.KeyPress, mskSSN2.KeyPress, mskSSN1.KeyPress

        ' This test also rejects control characters such as Enter (13) and Ctrl+V (22), not just
        ' letters.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then e.Handled = True
        ' Runs after the digit test and overrides it, so backspace (character 8) is the one
        ' non-digit that still gets through.
        If Asc(e.KeyChar) = 8 Then e.Handled = False   'allow backspace

    End Sub

    Friend retrieve As String = ""
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' selTree.Substring(0, 6) throws if selTree is shorter than six characters. The first six
    ''' characters and a lookup label are passed to the selection window.
    ''' </summary>
    Private Sub qbtnContractType_Click(sender As Object, e As EventArgs) Handles qbtnContractType.Click
        Dim Form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "contract type", "")
        Form._frmReport = frmReport
        ' Show opens the window without blocking, so this handler returns before the user picks
        ' anything.
        Form.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the contract type lookup, with the "pay code" label.
    ''' </summary>
    Private Sub qbttnPayCode_Click(sender As Object, e As EventArgs) Handles qbttnPayCode.Click
        Dim Form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
        Form._frmReport = frmReport
        Form.Show()
    End Sub

    ''' <summary>
    ''' Same pattern again, with the "control group" label.
    ''' </summary>
    Private Sub qbttnControlGroup_Click(sender As Object, e As EventArgs) Handles qbttnControlGroup.Click
        Dim Form As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        Form._frmReport = frmReport
        Form.Show()
    End Sub
End Class
