' Collects the selections for one report run and turns them into a fixed-width request message. On
' load it empties the exit date, resets the updated-ages checkbox, fills every dropdown with
' display text plus a short tag, and sets the icons on the picker buttons. Each picker button
' opens frmMasterFileSelect for one category and hands it the owning report form. Send builds an
' 80-character header and then appends the 128-character record from GetData. GetData reads every
' control through frmReport.BM0800 rather than Me, so that instance must be the one the user
' filled in.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls
Public Class ucBM0800

    Friend retrieve As String = ""

    Private Sub ucBM0800_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        qdateExit.ClearDate()
        ' Reset on every load, so "N" goes out in the last field unless the user ticks the box
        ' again.
        frmReport.BM0800.qchkUpdatedAgesOnly.Checked = False

        LoadHardCodedDropDowns()

        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageLevel.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub

    ''' <summary>
    ''' Each item pairs the text shown to the user with a tag, and the tag is what GetData sends.
    ''' Clear runs first so a second load does not add the items twice.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        With qcmbBxSort
            .Clear()
            .AddItem("Bargaining Unit", "1")
            .AddItem("Employee Name", "2")
            ' Index 0 selects tag "1", which is Bargaining Unit.
            .SelectedIndex = 0
        End With

        With qcmbBxRunMode
            .Clear()
            .AddItem("Update, Save Changes and Produce a Change Report", "1")
            .AddItem("Report Only", "2")
            ' The default is index 1 ("Report Only", tag "2"), so a run with untouched settings
            ' does not save changes.
            .SelectedIndex = 1
        End With

        With qcmbUpdateMode
            .Clear()
            .AddItem("Roll-Over", "1")
            .AddItem("Inactivate Only", "2")
            ' The default is index 1, which sends tag "2".
            .SelectedIndex = 1
        End With
        With qcmbUpdateOnAge
            .Clear()
            ' The blank first entry carries a single space as its tag, so an untouched Yes/No
            ' choice fills its 1-character field with a space.
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbAllPlans
            .Clear()
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbSection125
            .Clear()
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbPrimary
            .Clear()
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

        With qcmbCobra
            .Clear()
            .AddItem("", " ")
            .AddItem("Yes", "Y")
            .AddItem("No", "N")
            .SelectedIndex = 0
        End With

    End Sub

    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        ' Substring(0, 6) throws if selTree is shorter than six characters. The category text
        ' chooses the list the select form shows. Show is non-modal, so this handler returns at
        ' once.
        Dim NewFrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        NewFrm._frmReport = frmReport
        NewFrm.Show()
    End Sub

    Private Sub qbttnRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRC.Click
        Dim NewFrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        NewFrm._frmReport = frmReport
        NewFrm.Show()
    End Sub

    Private Sub qbttnPackageCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageCode.Click
        Dim NewFrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
        NewFrm._frmReport = frmReport
        NewFrm.Show()
    End Sub

    Private Sub qbttnPackageLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageLevel.Click
        Dim NewFrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package level code", "")
        NewFrm._frmReport = frmReport
        NewFrm.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
        Dim NewFrm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        NewFrm._frmReport = frmReport
        NewFrm.Show()
    End Sub

    ''' <summary>
    ''' Builds MMDDYYYY by zero-padding month and day to two digits each. For example, month 3 and
    ''' day 5 become "03" and "05", followed by the year. The year is not padded, so it has four
    ''' characters only for years 1000 to 9999.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim strDate As String = ""
        If myDate.Month.ToString.Length < 2 Then
            strDate = strDate & "0" & myDate.Month.ToString
        Else
            strDate = strDate & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            strDate = strDate & "0" & myDate.Day.ToString
        Else
            strDate = strDate & myDate.Day.ToString
        End If
        strDate = strDate & CType(myDate.Year.ToString, String)
        Return strDate
    End Function

    ''' <summary>
    ''' Appends fields in a fixed order and at fixed widths, so resizing or inserting a field shifts
    ''' every field after it. The widths and filler spaces add up to 128 characters: 44 through the
    ''' update-on-age flag, 30 for the bargaining unit, report code and benefit status lists, 30 for
    ''' the package pairs, and 24 for the rest.
    ''' </summary>
    Private Function GetData() As String
        Dim data As New Text.StringBuilder(4000)
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBxRpTitle.Text, String), 30, " ", True))
        ' ListItemTag(SelectedIndex) depends on every dropdown having a selection.
        ' LoadHardCodedDropDowns sets one for each of them.
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbBxSort.ListItemTag(frmReport.BM0800.qcmbBxSort.SelectedIndex), String).ToString, 1, " ", True)) 'SortBY
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbBxRunMode.ListItemTag(frmReport.BM0800.qcmbBxRunMode.SelectedIndex), String).ToString, 1, " ", True)) 'Run Mode
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbUpdateMode.ListItemTag(frmReport.BM0800.qcmbUpdateMode.SelectedIndex), String).ToString, 1, " ", True)) 'Update Mode
        ' The width is 8 to match GetDate's MMDDYYYY output for a four-digit year.
        data.Append(GetFixedLengthString(GetDate(frmReport.BM0800.qdateExit.Value), 8, " ", True)) 'Exit Date
        ' Two filler spaces come between the exit date and the update-on-age flag.
        data.Append(Space(2))
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbUpdateOnAge.ListItemTag(frmReport.BM0800.qcmbUpdateOnAge.SelectedIndex), String).ToString, 1, " ", True)) 'Update Levels on Age
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBU1.Text, String), 2, " ", True)) 'BU1
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBU2.Text, String), 2, " ", True)) 'BU2
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBU3.Text, String), 2, " ", True)) 'BU3
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBU4.Text, String), 2, " ", True)) 'BU4
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBU5.Text, String), 2, " ", True)) 'BU5
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtRC1.Text, String), 2, " ", True)) 'RC1
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtRC2.Text, String), 2, " ", True)) 'RC2
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtRC3.Text, String), 2, " ", True)) 'RC3
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtRC4.Text, String), 2, " ", True)) 'RC4
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtRC5.Text, String), 2, " ", True)) 'RC5
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBenefitStatus1.Text, String), 2, " ", True)) 'BS1
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBenefitStatus2.Text, String), 2, " ", True)) 'BS2
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBenefitStatus3.Text, String), 2, " ", True)) 'BS3
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBenefitStatus4.Text, String), 2, " ", True)) 'BS4
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtBenefitStatus5.Text, String), 2, " ", True)) 'BS5
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageCode1.Text, String), 2, " ", True)) 'PC1
        ' Each package code (2 characters) is followed directly by its level (4 characters),
        ' giving five 6-character pairs.
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageLevel1.Text, String), 4, " ", True)) 'PC1
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageCode2.Text, String), 2, " ", True)) 'PC2
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageLevel2.Text, String), 4, " ", True)) 'PC2
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageCode3.Text, String), 2, " ", True)) 'PC3
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageLevel3.Text, String), 4, " ", True)) 'PC3
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageCode4.Text, String), 2, " ", True)) 'PC4
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageLevel4.Text, String), 4, " ", True)) 'PC4
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageCode5.Text, String), 2, " ", True)) 'PC5
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtPackageLevel5.Text, String), 4, " ", True)) 'PC5
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbSection125.ListItemTag(frmReport.BM0800.qcmbSection125.SelectedIndex), String).ToString, 1, " ", True)) '125?
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbPrimary.ListItemTag(frmReport.BM0800.qcmbPrimary.SelectedIndex), String).ToString, 1, " ", True)) 'Primary
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbCobra.ListItemTag(frmReport.BM0800.qcmbCobra.SelectedIndex), String).ToString, 1, " ", True)) 'Cobra
        ' Eight filler spaces come before the M flag, and another eight follow it.
        data.Append(Space(8))
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtMFlag.Text, String), 2, " ", True)) 'M Flag
        data.Append(Space(8))
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qtxtDFlag.Text, String), 1, " ", True)) 'D FLag
        data.Append(GetFixedLengthString(CType(frmReport.BM0800.qcmbAllPlans.ListItemTag(frmReport.BM0800.qcmbAllPlans.SelectedIndex), String).ToString, 1, " ", True)) 'All Plans
        ' The checkbox becomes "Y" or "N", so this final field is never blank.
        data.Append(GetFixedLengthString(IIf(frmReport.BM0800.qchkUpdatedAgesOnly.Checked, "Y", "N").ToString, 1, " ", True)) 'chkUpatedAgesOnly
        Return data.ToString
    End Function

    ''' <summary>
    ''' Shared, so the only way it can reach the controls is through frmReport.BM0800. The message
    ''' is returned through the ByRef parameter. The header is "00", DI padded to 3, year to 4, site
    ''' to 4, 37 spaces and the 30-character identifier, giving 80 characters in all, and the
    ''' message reaches 208 with the data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim ReportCode As String = "00"
        ' PadLeft only lengthens a string. A value longer than the target width is kept whole and
        ' moves every later field to the right.
        Dim DI987 As String = UserDiNo.PadLeft(3, CType("0", Char))
        Dim YEAR987 As String = UserYear.PadLeft(4, CType("0", Char))
        Dim SITE987 As String = UserSite.PadLeft(4, CType("0", Char))
        ' The trailing spaces bring this identifier to exactly 30 characters, and the header
        ' length depends on that.
        Dim reportID987 As String = "bm0805st.!pjsch.!pact         "
        Dim Data987 As String = frmReport.BM0800.GetData()
        msgSend = ReportCode & DI987 & YEAR987 & SITE987 & Space(37) & reportID987 & Data987

    End Sub

    ''' <summary>
    ''' Only the bargaining unit and report code boxes are filtered, where digits and backspace
    ''' pass. The benefit status, package and flag boxes accept any key.
    ''' </summary>
    Private Sub qtbMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtRC5.KeyPress, qtxtRC4.KeyPress, qtxtRC3.KeyPress, qtxtRC2.KeyPress, qtxtRC1.KeyPress, qtxtBU5.KeyPress, qtxtBU4.KeyPress, qtxtBU3.KeyPress, qtxtBU2.KeyPress, qtxtBU1.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            If CType(e.KeyChar, String) < "0" Or CType(e.KeyChar, String) > "9" Then
                ' Setting KeyChar to ChrW(0) cancels the character, so the key press leaves the
                ' box unchanged.
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Passes the controls of the report selections tab to ClearControls2. Controls outside that
    ''' tab are not included.
    ''' </summary>
    Public Sub ClearField()

        ClearControls2(Me.tabReportSelections.Controls)

    End Sub

End Class
