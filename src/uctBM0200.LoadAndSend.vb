' Collects selection criteria for the BM0200 report from text boxes, masked boxes and drop-downs,
' and turns them into one fixed-width text message. On load it sets the icons on the lookup
' buttons, clears the two birth-date pickers and fills the drop-downs with display text and
' one-character tags. The tags, not the display text, are what go into the message. Each lookup
' button opens a frmMasterFileSelect window tied to frmReport. Send builds a header from the
' user's company, year and site, appends the output of GetData, and hands the result back through
' its ByRef argument. Send and GetData both read the instance held in RalviDor.frmReport.BM0200,
' so that instance must be loaded before Send is called.
Partial Public Class uctBM0200
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents QssLabel7 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel16 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel43 As QSSSystem.GUI.Controls.QSSLabel

    ''' <summary>
    ''' Runs when the control loads, so the drop-downs hold their items and first selections before
    ''' GetData reads SelectedIndex from them.
    ''' </summary>
    Private Sub ucBM0200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All seven lookup buttons get the same icon, fetched by name from the shared icon store.
        qbttnBU.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanRange.Image = QSSSystem.QSSNetBase.QSSGlobal.GetQSSIcon("icoCHARTOFACCOUNTS16").ToBitmap


        Me.qdateBirthStart.ClearDate()
        Me.qdateBirthEnd.ClearDate()

        LoadHardCodedDropDowns()

    End Sub

    ''' <summary>
    ''' Fills each drop-down from scratch, and Clear runs first so a repeat call does not add the
    ''' items twice. Every tag is one character, so each drop-down adds exactly one character to the
    ''' message, and the blank choice uses a space tag for that reason. SelectedIndex 0 sets the
    ''' defaults: sort by bargaining unit, blank for the yes/no filters and Both for the active
    ''' filter.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        Me.qcmbBxSort.Clear()
        Me.qcmbBxSort.AddItem("Bargaining Unit", "1")
        Me.qcmbBxSort.AddItem("Employee Name", "2")
        Me.qcmbBxSort.AddItem("Package", "3")
        Me.qcmbBxSort.AddItem("Benefit Status", "4")
        Me.qcmbBxSort.AddItem("Date of Birth", "5")
        Me.qcmbBxSort.SelectedIndex = 0

        Me.qcmbSection125.Clear()
        Me.qcmbSection125.AddItem("", " ")
        Me.qcmbSection125.AddItem("Yes", "Y")
        Me.qcmbSection125.AddItem("No", "N")
        Me.qcmbSection125.SelectedIndex = 0

        Me.qcmbPrimary.Clear()
        Me.qcmbPrimary.AddItem("", " ")
        Me.qcmbPrimary.AddItem("Yes", "Y")
        Me.qcmbPrimary.AddItem("No", "N")
        Me.qcmbPrimary.SelectedIndex = 0

        Me.qcmbCobra.Clear()
        Me.qcmbCobra.AddItem("", " ")
        Me.qcmbCobra.AddItem("Yes", "Y")
        Me.qcmbCobra.AddItem("No", "N")
        Me.qcmbCobra.SelectedIndex = 0

        Me.qcmbActive.Clear()
        Me.qcmbActive.AddItem("Both", "B")
        Me.qcmbActive.AddItem("Active", "A")
        Me.qcmbActive.AddItem("Inactive", "I")
        Me.qcmbActive.SelectedIndex = 0

        Me.qcmbPosted.Clear()
        Me.qcmbPosted.AddItem("", " ")
        Me.qcmbPosted.AddItem("Yes", "Y")
        Me.qcmbPosted.AddItem("No", "N")
        Me.qcmbPosted.SelectedIndex = 0

        Me.qcmbComments.Clear()
        Me.qcmbComments.AddItem("", " ")
        Me.qcmbComments.AddItem("Yes", "Y")
        Me.qcmbComments.AddItem("No", "N")
        Me.qcmbComments.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Opens the bargaining-unit lookup without blocking and passes it the first six characters of
    ''' frmReport.selTree. selTree must therefore hold at least six characters, or Substring throws.
    ''' Setting _frmReport hands the window the report form.
    ''' </summary>
    Private Sub qbttnBU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnBU.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as qbttnBU_Click, using the report code lookup.
    ''' </summary>
    Private Sub qbttnRC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnRC.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "report code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same pattern for package codes; the handlers below differ only in the lookup label they
    ''' pass.
    ''' </summary>
    Private Sub qbttnPackageCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnPackageCode.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "package code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnBenefitStatus.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "benefit status", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnPlanCode.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "plan code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnLevelCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnLevelCode.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "level code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPlanRange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbttnPlanRange.Click
        Dim frm As New frmMasterFileSelect(RalviDor.frmReport.selTree.Substring(0, 6), "plan range", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    ''' <summary>
    ''' Formats a date as MM/DD/YYYY. Month and day are zero-padded to two digits, so month 3 and
    ''' day 7 give "03/07/" followed by the year. The year is appended as written, so a four-digit
    ''' year makes the result ten characters.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim myString As String = ""


        ' A date equal to 12/31/1899 yields ten spaces, the same width as a formatted date, so
        ' later fields keep their positions.
        If myDate = #12/31/1899# Then
            myString = "          "
            Return myString
        End If

        If myDate.Month.ToString.Length < 2 Then
            myString &= "0" & myDate.Month.ToString
        Else
            myString &= myDate.Month.ToString
        End If

        myString &= "/"

        If myDate.Day.ToString.Length < 2 Then
            myString &= "0" & myDate.Day.ToString
        Else
            myString &= myDate.Day.ToString
        End If

        myString &= "/"

        myString &= myDate.Year.ToString

        Return myString

    End Function

    ''' <summary>
    ''' Builds the criteria part of the message as fixed-width fields in a set order; moving, adding
    ''' or widening a field shifts every field after it. With every input within its width, the
    ''' result is 375 characters. PadRight and PadLeft only pad, so an entry longer than its width
    ''' is kept whole and pushes the later fields right.
    ''' </summary>
    Private Function GetData() As String

        Dim strData As String = ""

        ' Report title takes 30 characters, then comes the one-character sort tag.
        strData &= RalviDor.frmReport.BM0200.qtxtBxRpTitle.Text.PadRight(30, " ")
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbBxSort.ListItemTag(frmReport.BM0200.qcmbBxSort.SelectedIndex)).ToString
        ' Five bargaining units, five report codes, five benefit statuses and five package codes
        ' follow, two characters each, 40 in all.
        strData &= RalviDor.frmReport.BM0200.qtxtBU1.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBU2.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBU3.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBU4.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBU5.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtRC1.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtRC2.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtRC3.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtRC4.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtRC5.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBenefitStatus1.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBenefitStatus2.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBenefitStatus3.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBenefitStatus4.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtBenefitStatus5.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPackageCode1.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPackageCode2.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPackageCode3.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPackageCode4.Text.PadRight(2, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPackageCode5.Text.PadRight(2, " ")
        ' Five plan/level pairs of four characters each, then the plan range from and to, 48
        ' characters together.
        strData &= RalviDor.frmReport.BM0200.qtxtPlan1.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtLevel1.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlan2.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtLevel2.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlan3.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtLevel3.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlan4.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtLevel4.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlan5.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtLevel5.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlanFrom.Text.PadRight(4, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtPlanTo.Text.PadRight(4, " ")
        ' Vendor numbers are right-aligned in six characters each, unlike the other text fields,
        ' which are left-aligned.
        strData &= RalviDor.frmReport.BM0200.qtxtVendor1.Text.PadLeft(6, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtVendor2.Text.PadLeft(6, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtVendor3.Text.PadLeft(6, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtVendor4.Text.PadLeft(6, " ")
        strData &= RalviDor.frmReport.BM0200.qtxtVendor5.Text.PadLeft(6, " ")
        ' Birth-date range start and end, ten characters each from GetDate.
        strData &= GetDate(RalviDor.frmReport.BM0200.qdateBirthStart.DateOnScreen)
        strData &= GetDate(RalviDor.frmReport.BM0200.qdateBirthEnd.DateOnScreen)
        ' One-character tags for the Section 125, primary and COBRA filters.
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbSection125.ListItemTag(frmReport.BM0200.qcmbSection125.SelectedIndex)).ToString
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbPrimary.ListItemTag(frmReport.BM0200.qcmbPrimary.SelectedIndex)).ToString
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbCobra.ListItemTag(frmReport.BM0200.qcmbCobra.SelectedIndex)).ToString
        ' Eight spaces come before the two-character MFlag and eight more before the one-character
        ' DFlag, keeping those fields at fixed offsets.
        strData &= "        "
        strData &= RalviDor.frmReport.BM0200.qtxtMFlag.Text.PadRight(2, " ")
        strData &= "        "
        strData &= RalviDor.frmReport.BM0200.qtxtDFlag.Text.PadRight(1, " ")
        ' Tags for the active, posted and comments filters; a single space then closes this block.
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbActive.ListItemTag(frmReport.BM0200.qcmbActive.SelectedIndex)).ToString
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbPosted.ListItemTag(frmReport.BM0200.qcmbPosted.SelectedIndex)).ToString
        strData &= CStr(RalviDor.frmReport.BM0200.qcmbComments.ListItemTag(frmReport.BM0200.qcmbComments.SelectedIndex)).ToString
        strData &= " "



        ' Twenty mskSSN entries of nine characters each, 180 characters in all, taken from their
        ' Text as shown.
        strData &= RalviDor.frmReport.BM0200.mskSSN1.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN2.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN3.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN4.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN5.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN6.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN7.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN8.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN9.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN10.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN11.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN12.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN13.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN14.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN15.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN16.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN17.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN18.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN19.Text.PadRight(9, " ")
        strData &= RalviDor.frmReport.BM0200.mskSSN20.Text.PadRight(9, " ")

        Return strData

    End Function
    ''' <summary>
    ''' Shared, so it can be called without an instance, but it still reads
    ''' RalviDor.frmReport.BM0200 for the criteria. The header is the code "00", the company number
    ''' zero-padded to three, the year to four and the site to four, then 37 spaces and a
    ''' 30-character program string. That makes 80 characters when the user values fit, and the
    ''' GetData criteria follow. The message replaces whatever msgSend held.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim strConsolidationCode As String = "00"
        ' PadLeft only pads, so company 7 becomes "007", but a value longer than three digits is
        ' kept whole and shifts the rest of the header.
        Dim strCompany As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(3, "0")
        Dim strYear As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(4, "0")
        Dim strSite As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0")
        Dim strProgram As String = "bm0200st.!pjsch.!pact         "

        Dim strHeaderData As String = ""
        ' Builds the run of 37 spaces that holds the program string at a fixed offset in the
        ' header.
        For i As Integer = 1 To 37
            strHeaderData = strHeaderData & " "
        Next

        Dim myText As String = ""

        myText = RalviDor.frmReport.BM0200.GetData

        msgSend = strConsolidationCode & strCompany & strYear & strSite & strHeaderData & strProgram & myText

    End Sub

    ''' <summary>
    ''' Shared by the ten bargaining-unit and report-code boxes. Backspace passes through, and any
    ''' other key outside 0 to 9 has its character replaced, so typing enters only digits.
    ''' </summary>
    Private Sub qtxtMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBU5.KeyPress, qtxtBU4.KeyPress, qtxtBU3.KeyPress, qtxtBU2.KeyPress, qtxtBU1.KeyPress, qtxtRC5.KeyPress, qtxtRC4.KeyPress, qtxtRC3.KeyPress, qtxtRC2.KeyPress, qtxtRC1.KeyPress

        If e.KeyChar <> ChrW(Keys.Back) Then
            If (e.KeyChar < "0" Or e.KeyChar > "9") Then
                e.KeyChar = ""
            End If
        End If

    End Sub
    ''' <summary>
    ''' Clears the controls on whichever tab is showing: index 0 is the report selections tab and
    ''' index 1 the tab holding the mskSSN boxes. Any other index clears nothing.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlReports.SelectedIndex
            Case 0
                ClearControls(tabReportSelections)
            Case 1
                ClearControls(tabSSN)
        End Select

    End Sub
End Class
