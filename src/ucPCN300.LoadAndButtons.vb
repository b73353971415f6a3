' Sets up a report-parameter user control when it loads, and opens master-file selection windows
' from its lookup buttons. On load, the value of frmReport.selTree picks the layout: "pcn300"
' gives the five lookup buttons an icon, while "pcn310" hides those buttons, their captions and
' their text boxes, then moves the SSN controls up to close the gap. After either branch, the
' effective date is cleared and the fixed drop-down lists are filled with their defaults. Each
' lookup button opens a new frmMasterFileSelect tied to the default frmReport instance. A shared
' helper formats a date as fixed-width text.
Imports QSSNETControls
Imports TELTANORSystem.QSSDBLibrary
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports TELTANOR.TELTANORController
Imports System.Runtime.CompilerServices

Partial Public Class ucPCN300
    Inherits System.Windows.Forms.UserControl

#Region " Public Variables "


#End Region

#Region " Global Variables "

#End Region

#Region " Windows Form Designer generated code "

#End Region

#Region " User Control Code"

    ''' <summary>
    ''' Any selTree value other than the two cases skips both branches. It still gets the date clear
    ''' and drop-down fill below, and the layout stays as it was built.
    ''' </summary>
    Private Sub ucBM0200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case frmReport.selTree
            Case "pcn300"
                ' All five buttons get the same icon. Each ToBitmap call produces its own Bitmap.
                qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnPaySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnSalarySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnWorkCal.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnContractType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
            Case "pcn310"
                ' Each button and text box is both disabled and hidden, so it can't be seen,
                ' focused or typed into; the caption labels only need hiding. Contract type, pay
                ' code, salary schedule and work calendar each have ten boxes, and pay schedule
                ' has twenty.
                qbttnPayCode.Enabled = False
                qbttnPayCode.Visible = False
                qbttnPaySchedule.Enabled = False
                qbttnPaySchedule.Visible = False
                qbttnSalarySchedule.Enabled = False
                qbttnSalarySchedule.Visible = False
                qbttnWorkCal.Enabled = False
                qbttnWorkCal.Visible = False
                qbttnContractType.Enabled = False
                qbttnContractType.Visible = False
                TeltanorLabel11.Visible = False
                qtxtContractType1.Enabled = False
                qtxtContractType1.Visible = False
                qtxtContractType2.Enabled = False
                qtxtContractType2.Visible = False
                qtxtContractType3.Enabled = False
                qtxtContractType3.Visible = False
                qtxtContractType4.Enabled = False
                qtxtContractType4.Visible = False
                qtxtContractType5.Enabled = False
                qtxtContractType5.Visible = False
                qtxtContractType6.Enabled = False
                qtxtContractType6.Visible = False
                qtxtContractType7.Enabled = False
                qtxtContractType7.Visible = False
                qtxtContractType8.Enabled = False
                qtxtContractType8.Visible = False
                qtxtContractType9.Enabled = False
                qtxtContractType9.Visible = False
                qtxtContractType10.Enabled = False
                qtxtContractType10.Visible = False
                TeltanorLabel12.Visible = False
                qtxtPayCode1.Enabled = False
                qtxtPayCode1.Visible = False
                qtxtPayCode2.Enabled = False
                qtxtPayCode2.Visible = False
                qtxtPayCode3.Enabled = False
                qtxtPayCode3.Visible = False
                qtxtPayCode4.Enabled = False
                qtxtPayCode4.Visible = False
                qtxtPayCode5.Enabled = False
                qtxtPayCode5.Visible = False
                qtxtPayCode6.Enabled = False
                qtxtPayCode6.Visible = False
                qtxtPayCode7.Enabled = False
                qtxtPayCode7.Visible = False
                qtxtPayCode8.Enabled = False
                qtxtPayCode8.Visible = False
                qtxtPayCode9.Enabled = False
                qtxtPayCode9.Visible = False
                qtxtPayCode10.Enabled = False
                qtxtPayCode10.Visible = False
                TeltanorLabel13.Visible = False
                qtxtSalSched1.Enabled = False
                qtxtSalSched1.Visible = False
                qtxtSalSched2.Enabled = False
                qtxtSalSched2.Visible = False
                qtxtSalSched3.Enabled = False
                qtxtSalSched3.Visible = False
                qtxtSalSched4.Enabled = False
                qtxtSalSched4.Visible = False
                qtxtSalSched5.Enabled = False
                qtxtSalSched5.Visible = False
                qtxtSalSched6.Enabled = False
                qtxtSalSched6.Visible = False
                qtxtSalSched7.Enabled = False
                qtxtSalSched7.Visible = False
                qtxtSalSched8.Enabled = False
                qtxtSalSched8.Visible = False
                qtxtSalSched9.Enabled = False
                qtxtSalSched9.Visible = False
                qtxtSalSched10.Enabled = False
                qtxtSalSched10.Visible = False
                TeltanorLabel14.Visible = False
                qtxtWorkCal1.Enabled = False
                qtxtWorkCal1.Visible = False
                qtxtWorkCal2.Enabled = False
                qtxtWorkCal2.Visible = False
                qtxtWorkCal3.Enabled = False
                qtxtWorkCal3.Visible = False
                qtxtWorkCal4.Enabled = False
                qtxtWorkCal4.Visible = False
                qtxtWorkCal5.Enabled = False
                qtxtWorkCal5.Visible = False
                qtxtWorkCal6.Enabled = False
                qtxtWorkCal6.Visible = False
                qtxtWorkCal7.Enabled = False
                qtxtWorkCal7.Visible = False
                qtxtWorkCal8.Enabled = False
                qtxtWorkCal8.Visible = False
                qtxtWorkCal9.Enabled = False
                qtxtWorkCal9.Visible = False
                qtxtWorkCal10.Enabled = False
                qtxtWorkCal10.Visible = False
                TeltanorLabel15.Visible = False
                qtxtPaySched1.Enabled = False
                qtxtPaySched1.Visible = False
                qtxtPaySched2.Enabled = False
                qtxtPaySched2.Visible = False
                qtxtPaySched3.Enabled = False
                qtxtPaySched3.Visible = False
                qtxtPaySched4.Enabled = False
                qtxtPaySched4.Visible = False
                qtxtPaySched5.Enabled = False
                qtxtPaySched5.Visible = False
                qtxtPaySched6.Enabled = False
                qtxtPaySched6.Visible = False
                qtxtPaySched7.Enabled = False
                qtxtPaySched7.Visible = False
                qtxtPaySched8.Enabled = False
                qtxtPaySched8.Visible = False
                qtxtPaySched9.Enabled = False
                qtxtPaySched9.Visible = False
                qtxtPaySched10.Enabled = False
                qtxtPaySched10.Visible = False
                qtxtPaySched11.Enabled = False
                qtxtPaySched11.Visible = False
                qtxtPaySched12.Enabled = False
                qtxtPaySched12.Visible = False
                qtxtPaySched13.Enabled = False
                qtxtPaySched13.Visible = False
                qtxtPaySched14.Enabled = False
                qtxtPaySched14.Visible = False
                qtxtPaySched15.Enabled = False
                qtxtPaySched15.Visible = False
                qtxtPaySched16.Enabled = False
                qtxtPaySched16.Visible = False
                qtxtPaySched17.Enabled = False
                qtxtPaySched17.Visible = False
                qtxtPaySched18.Enabled = False
                qtxtPaySched18.Visible = False
                qtxtPaySched19.Enabled = False
                qtxtPaySched19.Visible = False
                qtxtPaySched20.Enabled = False
                qtxtPaySched20.Visible = False

                'Re-adjust layout
                Dim vertSpacing1 As Integer = TeltanorLabel2.Location.Y - TeltanorLabel21.Location.Y
                ' vertSpacing1 above is the step between label rows, and this is the step between
                ' input rows. Both are measured from controls this block never moves, so the order
                ' of these reads against the moves below does not matter.
                Dim vertSpacing2 As Integer = qdtpEffective.Location.Y - qtxtYear.Location.Y
                ' Despite its name, this is a horizontal gap: the space from the right edge of the
                ' first contract type box to the left edge of the second. For example, X 100 with
                ' width 60 and a next X of 170 gives 10. Hidden boxes keep their Location, so it
                ' can still be read after they were hidden above.
                Dim vertSpacing3 As Integer = qtxtContractType2.Location.X - qtxtContractType1.Location.X - qtxtContractType1.Width

                ' The label is right-aligned with TeltanorLabel21's right edge: X =
                ' TeltanorLabel21.X + TeltanorLabel21.Width - TeltanorLabel16.Width, so 10 + 120 -
                ' 90 gives 40. It also moves up to one row below TeltanorLabel10, into the space
                ' left by the hidden pickers.
                TeltanorLabel16.Location = New Point(TeltanorLabel21.Location.X + TeltanorLabel21.Width - TeltanorLabel16.Width, TeltanorLabel10.Location.Y + vertSpacing1)
                ' This must come after TeltanorLabel16 is moved, because the Y here is read from
                ' TeltanorLabel16's new position. The same holds for qlblSsnMaskExp on the next
                ' line.
                qlblSsnMask.Location = New Point(TeltanorLabel21.Location.X + TeltanorLabel21.Width - qlblSsnMask.Width, TeltanorLabel16.Location.Y + vertSpacing1)
                ' The X comes from qcmbBxSsnMask's position as it stood before the combo is moved
                ' at the end of this block. The label sits one gap to the right of that earlier
                ' position.
                qlblSsnMaskExp.Location = New Point(qcmbBxSsnMask.Location.X + qcmbBxSsnMask.Width + vertSpacing3, TeltanorLabel16.Location.Y + vertSpacing1)
                ' The SSN row goes one input row below qtxtPayrollNumber, left-aligned with
                ' mskFirstSSN.
                mskSSN1.Location = New Point(mskFirstSSN.Location.X, qtxtPayrollNumber.Location.Y + vertSpacing2)
                ' Boxes 2 to 5 share mskSSN1's Y and each steps right by mskSSN1's width plus the
                ' gap, not by its own width. With mskSSN1 at X 200, width 50 and gap 10, they land
                ' at 260, 320, 380 and 440.
                mskSSN2.Location = New Point(mskSSN1.Location.X + mskSSN1.Width + vertSpacing3, mskSSN1.Location.Y)
                mskSSN3.Location = New Point(mskSSN2.Location.X + mskSSN1.Width + vertSpacing3, mskSSN1.Location.Y)
                mskSSN4.Location = New Point(mskSSN3.Location.X + mskSSN1.Width + vertSpacing3, mskSSN1.Location.Y)
                mskSSN5.Location = New Point(mskSSN4.Location.X + mskSSN1.Width + vertSpacing3, mskSSN1.Location.Y)
                ' This move comes last, one input row below the SSN boxes, so it must follow the
                ' mskSSN1 placement it reads.
                qcmbBxSsnMask.Location = New Point(mskFirstSSN.Location.X, mskSSN1.Location.Y + vertSpacing2)
        End Select

        ' This runs for every selTree value, after the layout branch, so both report variants
        ' start with an empty effective date and freshly filled lists.
        qdtpEffective.ClearDate()
        LoadHardCodedDropDowns()

    End Sub

    ''' <summary>
    ''' Refills each fixed list and picks its default. Clear comes first so that a repeated call
    ''' does not duplicate entries. Each entry pairs shown text with a string code numbered from 1,
    ''' except qcmbNewContract, which uses 0 and 1. SelectedIndex is zero-based, so 2 on qcmbFormat
    ''' selects Page, 1 on qcmbSelectionOption selects Entire employee and 2 on qcmbAddressing
    ''' selects Pay Location.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With qcmbRequest
            .Clear()
            .AddItem("Full Year", "1")
            .AddItem("Retro", "2")
            .AddItem("Arrears", "3")
            .SelectedIndex = 0
        End With
        With qcmbFormat
            .Clear()
            .AddItem("None", "1")
            .AddItem("Compressed", "2")
            .AddItem("Page", "3")
            .SelectedIndex = 2
        End With
        With qcmbPayEvents
            .Clear()
            .AddItem("Use on-line pay events", "1")
            .AddItem("Use computed pay events", "2")
            .SelectedIndex = 0
        End With
        With qcmbSelectionOption
            .Clear()
            .AddItem("Selection only", "1")
            .AddItem("Entire employee", "2")
            .SelectedIndex = 1
        End With
        With qcmbPayInterface
            .Clear()
            .AddItem("None", "1")
            .AddItem("Report only", "2")
            .AddItem("Report/Create", "3")
            .SelectedIndex = 0
        End With
        With qcmbSortOption
            .Clear()
            .AddItem("Name", "1")
            .AddItem("Pay location/Name", "2")
            .AddItem("Pay code/Name", "3")
            .SelectedIndex = 0
        End With
        With qcmbAddressing
            .Clear()
            .AddItem("None", "1")
            .AddItem("Employee address", "2")
            .AddItem("Pay Location", "3")
            .SelectedIndex = 2
        End With
        With qcmbPrinter
            .Clear()
            .AddItem("Contract Printer", "1")
            .AddItem("Default Printer Enviornment", "2")
            .SelectedIndex = 0
        End With
        With qcmbNewContract
            .Clear()
            .AddItem("No", "0")
            .AddItem("Yes", "1")
            .SelectedIndex = 0
        End With
        ' qcmbBxSsnMask is not cleared or filled here, so this relies on the combo already holding
        ' at least one item.
        qcmbBxSsnMask.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Each click opens a new modeless selection window. It passes the first six characters of
    ''' selTree, the kind of master file to pick, and an empty third argument. selTree must be at
    ''' least six characters long or Substring throws. The window is handed the default frmReport
    ''' instance through _frmReport.
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay code", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the pay code button, asking for a contract type.
    ''' </summary>
    Private Sub qbttnContractType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnContractType.Click
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "contract type", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the pay code button, asking for a salary schedule.
    ''' </summary>
    Private Sub qbttnSalSched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSalarySchedule.Click
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "salary schedule", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the pay code button, asking for a work calendar.
    ''' </summary>
    Private Sub qbttnWorkCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnWorkCal.Click
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "work calendar", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the pay code button, asking for a pay schedule.
    ''' </summary>
    Private Sub qbttnPaySchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySchedule.Click
        With New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay schedule", "")
            ._frmReport = My.Forms.frmReport
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Formats a date as month/day/year with month and day zero-padded to two digits; for example,
    ''' month 3 and day 7 give "03/07/" followed by the year. The value 12/31/1899 instead yields
    ''' ten spaces, the same width as a formatted date with a four-digit year. The year is not
    ''' padded, so years under 1000 give a shorter string.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As Date) As String
        Dim ThisDate As String = ""
        If myDate = #12/31/1899# Then
            ThisDate = "          "
        Else

            ' Padding checks the digit count rather than using a format string, so a one-digit
            ' value gets a single leading zero and a two-digit value is used as is.
            If myDate.Month.ToString().Length < 2 Then
                ThisDate = ThisDate & "0" & myDate.Month.ToString()
            Else
                ThisDate = ThisDate & myDate.Month.ToString()
            End If
            ThisDate = ThisDate & "/"

            If myDate.Day.ToString().Length < 2 Then
                ThisDate = ThisDate & "0" & myDate.Day.ToString()
            Else
                ThisDate = ThisDate & myDate.Day.ToString()
            End If
            ThisDate = ThisDate & "/"

            ' The year is appended with no separator after it, so a normal result ends in the year
            ' digits.
            ThisDate = ThisDate & myDate.Year.ToString()
        End If

        Return (ThisDate)

    End Function


#End Region


End Class
