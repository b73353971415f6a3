''' <summary>
''' Collects the criteria for one report, lets the user look up codes in separate picker windows,
''' and packs every criterion into one fixed-width text record. Load fills the drop-down lists, and
''' GetData and ClearField depend on that having happened, because both use SelectedIndex 0 and read
''' each list's tags. Send is Shared, so it does not read from Me: it takes the record from the
''' instance held in frmReport.BM0230 and puts a header of user, year and filter fields in front of
''' it. ClearField puts the fields back to the state Load leaves them in, without rebuilding the
''' lists.
''' </summary>
Public Class ucBM0230
    Inherits System.Windows.Forms.UserControl
    Friend retrieve As String = ""

#Region "Form Events"
    Private Sub ucBM0230_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        qdateStart.ClearDate()
        ' The lists must exist before anything sets or reads a SelectedIndex, so this has to run
        ' before the first GetData or ClearField call.
        LoadHardCodedDropDowns()

        qbttnBU.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageLevel.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub
    ''' <summary>
    ''' Each list is cleared before it is filled, so running this a second time replaces the items
    ''' instead of adding copies. GetData sends the tag, not the displayed text, so the sort choice
    ''' becomes "1" or "2" in the record.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.SelectedIndex = 0

        qcmbPkgPlanDetail.Clear()
        qcmbPkgPlanDetail.AddItem("Yes", "Y")
        qcmbPkgPlanDetail.AddItem("No", "N")
        ' This list has no blank entry, so by default it sends "Y".
        qcmbPkgPlanDetail.SelectedIndex = 0

        qcmbSection125.Clear()
        ' The leading blank item has a one-space tag, so at index 0 the one-character field in the
        ' record stays blank, not "Y" or "N".
        qcmbSection125.AddItem("", " ")
        qcmbSection125.AddItem("Yes", "Y")
        qcmbSection125.AddItem("No", "N")
        qcmbSection125.SelectedIndex = 0

        qcmbPrimary.Clear()
        qcmbPrimary.AddItem("", " ")
        qcmbPrimary.AddItem("Yes", "Y")
        qcmbPrimary.AddItem("No", "N")
        qcmbPrimary.SelectedIndex = 0

        qcmbCobra.Clear()
        qcmbCobra.AddItem("", " ")
        qcmbCobra.AddItem("Yes", "Y")
        qcmbCobra.AddItem("No", "N")
        qcmbCobra.SelectedIndex = 0
    End Sub
#End Region

#Region "Form Control Events"
    ''' <summary>
    ''' Opens the picker without blocking, so this handler returns at once. The picker gets the
    ''' first six characters of frmReport.selTree, a label naming the lookup, and a reference to the
    ''' report form. If selTree has fewer than six characters, Substring throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub
    ''' <summary>
    ''' The other picker buttons work the same way and differ only in the lookup label.
    ''' </summary>
    Private Sub qbttnPackageCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageCode.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub
    Private Sub qbttnPackageLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageLevel.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package level code", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub
    Private Sub qbttnBenefitStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub
    Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanCode.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub
    Private Sub qbttnLevelCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnLevelCode.Click
        Dim _f As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
        _f._frmReport = frmReport
        _f.Show()
    End Sub

#End Region

#Region "Functions"
    ''' <summary>
    ''' Builds an MMDDYYYY string. Month 3 and day 7 become "03" and "07", and the year follows as
    ''' written, so a four-digit year gives eight characters.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim sDate As String = ""
        ' A one-digit month or day has a string length of 1, and this test catches that case so it
        ' can add the leading zero.
        If myDate.Month.ToString().Length < 2 Then
            sDate = sDate & "0" & myDate.Month.ToString()
        Else
            sDate = sDate & myDate.Month.ToString()
        End If
        If myDate.Day.ToString().Length < 2 Then
            sDate = sDate & "0" & myDate.Day.ToString()
        Else
            sDate = sDate & myDate.Day.ToString()
        End If
        ' The year is not padded. A year under 1000 gives fewer than eight characters, and GetData
        ' then fits the result to a width of 8.
        sDate = sDate & myDate.Year.ToString()
        Return sDate
    End Function

    ''' <summary>
    ''' Position in the record is set only by the order of these appends and the width given to each
    ''' one. If every GetFixedLengthString call returns exactly its width, the record is 154
    ''' characters long. Inserting, removing or reordering a line moves every field after it.
    ''' </summary>
    Private Function GetData() As String
        Dim sbTest As New System.Text.StringBuilder(4000)
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBxRpTitle.Text, 30))
        ' ListItemTag is indexed by SelectedIndex, so each combo needs a valid selection. Load and
        ' ClearField both set index 0.
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qcmbBxSort.ListItemTag(qcmbBxSort.SelectedIndex).ToString, 1))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(GetDate(qdateStart.Value), 8))
        ' Two blank characters follow the eight-character date.
        sbTest.Append(Space(2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qcmbPkgPlanDetail.ListItemTag(qcmbPkgPlanDetail.SelectedIndex).ToString, 1))
        ' Five two-character bargaining-unit codes, in box order. An empty box still takes up its
        ' two positions.
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBU1.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBU2.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBU3.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBU4.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBU5.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBenefitStatus1.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBenefitStatus2.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBenefitStatus3.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBenefitStatus4.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtBenefitStatus5.Text, 2))
        ' Package codes and levels alternate in pairs: code 1, then level 1, then code 2, and so
        ' on. Each code is two characters and each level four.
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageCode1.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageLevel1.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageCode2.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageLevel2.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageCode3.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageLevel3.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageCode4.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageLevel4.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageCode5.Text, 2))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPackageLevel5.Text, 4))
        ' Plans and levels also alternate in pairs, at four characters each.
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPlan1.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtLevel1.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPlan2.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtLevel2.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPlan3.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtLevel3.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPlan4.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtLevel4.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtPlan5.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtLevel5.Text, 4))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qcmbSection125.ListItemTag(qcmbSection125.SelectedIndex).ToString, 1))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qcmbPrimary.ListItemTag(qcmbPrimary.SelectedIndex).ToString, 1))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qcmbCobra.ListItemTag(qcmbCobra.SelectedIndex).ToString, 1))
        ' Eight blank characters separate the three yes/no flags from the two-character field that
        ' follows.
        sbTest.Append(Space(8))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtMFlag.Text, 2))
        ' Another eight blank characters come before the final one-character field.
        sbTest.Append(Space(8))
        sbTest.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(qtxtDFlag.Text, 1))
        Return sbTest.ToString
    End Function

    ''' <summary>
    ''' Returns its result by overwriting msgSend. The prefix is "00", then the company number
    ''' left-padded to 3 characters (for example "7" becomes "007"), the year padded to 4, the site
    ''' padded to 4, 37 spaces and the filter literal. PadLeft never shortens a value, so a longer
    ''' value pushes every later field to the right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msh As String = "00"
        Dim coNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim fYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim user As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim filter As String = "bm0230st.!pjsch.!pact         "
        ' GetData is Private, and this Shared method can call it only because BM0230 is an
        ' instance of this class. It reads that instance's controls, not the controls of whichever
        ' instance called Send.
        Dim srceData As String = frmReport.BM0230.GetData()
        msgSend = msh & coNo & fYear & user & Space(37) & filter & srceData
    End Sub

    ''' <summary>
    ''' The combos return to their first items: Bargaining Unit, Yes, and a blank for the last
    ''' three. The lists themselves are not rebuilt, so Load must already have filled them.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        qcmbBxSort.SelectedIndex = 0
        qdateStart.ClearDate()
        qcmbPkgPlanDetail.SelectedIndex = 0
        qtxtBU1.Clear()
        qtxtBU2.Clear()
        qtxtBU3.Clear()
        qtxtBU4.Clear()
        qtxtBU5.Clear()
        qtxtBenefitStatus1.Clear()
        qtxtBenefitStatus2.Clear()
        qtxtBenefitStatus3.Clear()
        qtxtBenefitStatus4.Clear()
        qtxtBenefitStatus5.Clear()
        qtxtPackageCode1.Clear()
        qtxtPackageCode2.Clear()
        qtxtPackageCode3.Clear()
        qtxtPackageCode4.Clear()
        qtxtPackageCode5.Clear()
        qtxtPackageLevel1.Clear()
        qtxtPackageLevel2.Clear()
        qtxtPackageLevel3.Clear()
        qtxtPackageLevel4.Clear()
        qtxtPackageLevel5.Clear()
        qtxtPlan1.Clear()
        qtxtPlan2.Clear()
        qtxtPlan3.Clear()
        qtxtPlan4.Clear()
        qtxtPlan5.Clear()
        qtxtLevel1.Clear()
        qtxtLevel2.Clear()
        qtxtLevel3.Clear()
        qtxtLevel4.Clear()
        qtxtLevel5.Clear()
        qcmbSection125.SelectedIndex = 0
        qcmbPrimary.SelectedIndex = 0
        qcmbCobra.SelectedIndex = 0
        qtxtMFlag.Clear()
        qtxtDFlag.Clear()

    End Sub
#End Region

End Class
