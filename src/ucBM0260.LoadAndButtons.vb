' Prepares a report-criteria control. On load it fills its fixed drop-down lists, clears the
' birth-date range and gives each lookup button the same icon. Each lookup button opens a
' non-modal master-file picker for one kind of code. The picker is keyed by the first six
' characters of the report form's selected tree value and linked back to that form. A shared
' helper formats a date as a digit string.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucBM0260
    Inherits System.Windows.Forms.UserControl

    '------- Form Load Events ---------------------------
    Private Sub ucBM0260_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The lists are rebuilt on every load, and each one selects index 0, so the first entry is
        ' always the starting choice.
        LoadHardCodedDropDowns()
        ' Both ends of the birth-date range start empty, so no date range is preset.
        qdateBirthStart.ClearDate()
        qdateBirthEnd.ClearDate()

        ' ToBitmap is called once per button, so each button gets its own bitmap made from the
        ' same icon.
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanRange.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

    End Sub

    Private Sub LoadHardCodedDropDowns()

        ' Clearing first keeps a second load from adding the items again. Each AddItem pairs
        ' display text with a stored code, and the sort codes "1" to "5" follow the list order.
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.AddItem("Package", "3")
        qcmbBxSort.AddItem("Benefit Status", "4")
        qcmbBxSort.AddItem("Date of Birth", "5")
        qcmbBxSort.SelectedIndex = 0

        qcmbPosted.Clear()
        ' The blank entry stores a single space as its code, not an empty string. Because it is at
        ' index 0, it is the default for each Yes/No list.
        qcmbPosted.AddItem("", " ")
        qcmbPosted.AddItem("Yes", "Y")
        qcmbPosted.AddItem("No", "N")
        qcmbPosted.SelectedIndex = 0

        qcmbSection125.Clear()
        qcmbSection125.AddItem("", " ")
        qcmbSection125.AddItem("Yes", "Y")
        qcmbSection125.AddItem("No", "N")
        qcmbSection125.SelectedIndex = 0

        qcmbCobra.Clear()
        qcmbCobra.AddItem("", " ")
        qcmbCobra.AddItem("Yes", "Y")
        qcmbCobra.AddItem("No", "N")
        qcmbCobra.SelectedIndex = 0

        qcmbPrimary.Clear()
        qcmbPrimary.AddItem("", " ")
        qcmbPrimary.AddItem("Yes", "Y")
        qcmbPrimary.AddItem("No", "N")
        qcmbPrimary.SelectedIndex = 0

        qcmbActive.Clear()
        ' This list has no blank entry, so "B" is its default code.
        qcmbActive.AddItem("Both", "B")
        qcmbActive.AddItem("Active", "A")
        qcmbActive.AddItem("Inactive", "I")
        qcmbActive.SelectedIndex = 0

    End Sub

    '------- Button Click Events------------------------
    Private Sub qbttnBU_Click(sender As Object, e As EventArgs) Handles _
        qbttnBU.Click

        ' selTree must have at least six characters, or Substring throws
        ' ArgumentOutOfRangeException. Show is non-modal, so this handler returns at once. The
        ' picker is handed the default frmReport instance.
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnRC_Click(sender As Object, e As EventArgs) Handles _
        qbttnRC.Click

        ' This follows the same pattern as the bargaining-unit button; only the lookup kind passed
        ' as the second argument differs.
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnBenefitStatus_Click(sender As Object, e As EventArgs) _
            Handles qbttnBenefitStatus.Click

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnPlanCode_Click(sender As Object, e As EventArgs) Handles _
        qbttnPlanCode.Click

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnPackageCode_Click(sender As Object, e As EventArgs) Handles _
        qbttnPackageCode.Click

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnLevelCode_Click(sender As Object, e As EventArgs) Handles _
        qbttnLevelCode.Click

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "level code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnPlanRange_Click(sender As Object, e As EventArgs) Handles _
        qbttnPlanRange.Click

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan range", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    Private Sub qbttnDependentCode_Click(sender As Object, e As EventArgs)

        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "dependent code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Builds month, day and year digits with no separators: month 3 and day 5 give "0305",
    ''' followed by the year.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String

        '-------- Functionality ----------------------------
        ' Retreives the date and returns as a string
        '----------------------------------------------------

        Dim dtRet As String = ""

        ' The length of the number's text decides the padding, so months 1 to 9 get a leading "0"
        ' and 10 to 12 are used as they are.
        If CType(myDate.Month, String).Length < 2 Then
            dtRet += "0" & CStr(myDate.Month)
        Else
            dtRet += CStr(myDate.Month)
        End If

        If CType(myDate.Day, String).Length < 2 Then
            dtRet += "0" & CStr(myDate.Day)
        Else
            dtRet += CStr(myDate.Day)
        End If

        ' The year is added without padding, so a year below 1000 makes the result shorter than
        ' eight characters.
        dtRet += CStr(myDate.Year)

        Return dtRet

    End Function

End Class
