' Collects report parameters in a user control and turns them into one fixed-width request string:
' a title, five bargaining-unit codes, five report codes and a print-comments flag. On load it
' fills the print-comments list and sets the two lookup button icons. Each lookup button opens a
' master-file selection form tied to frmReport. Send builds the header from the user globals and a
' fixed file name, then appends GetData. GetData reads its fields through frmReport.BM0250, not
' through the current instance, so that instance must exist first.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports System.Text
Public Class ucBM0250
    Private source As String

#Region " Property Variables "
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
#End Region

#Region " Methods "

    Friend retrieve As String = ""

#End Region

#Region " Events "

    Private Sub ucBM0250_Load(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles Me.Load
        LoadHardCodedDropDowns()
        qbttnBU.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
    End Sub

    Private Sub LoadHardCodedDropDowns()
        qcmbPrintComments.Clear()

        ' The blank first entry has the tag " ", so index 0 means no choice. ClearField returns to
        ' it, and GetData then writes a single space.
        qcmbPrintComments.AddItem("", " ")
        qcmbPrintComments.AddItem("Yes", "Y")
        qcmbPrintComments.AddItem("No", "N")
        qcmbPrintComments.SelectedIndex() = 0

    End Sub

    Private Sub qbttnBU_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles qbttnBU.Click

        ' Substring(0, 6) throws if frmReport.selTree is shorter than six characters. The same
        ' applies in the report-code handler.
        Dim frmSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")

        frmSelect._frmReport = frmReport
        frmSelect.Show()
    End Sub

    Private Sub qbttnRC_Click(ByVal sender As System.Object, _
  ByVal e As System.EventArgs) _
  Handles qbttnRC.Click

        Dim frmSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        frmSelect._frmReport = frmReport
        frmSelect.Show()
    End Sub

    Private Shared Function GetDate( _
    ByVal myDate As Date) _
    As String

        Dim mo As String = ""

        If myDate.Month.ToString.Length < 2 Then
            mo &= "0" + myDate.Month.ToString
        Else
            mo &= String.Format(myDate.Month.ToString)
        End If

        If myDate.Day.ToString.Length < 2 Then
            mo &= "0" & myDate.Day.ToString
        Else
            mo &= String.Format(myDate.Day.ToString)
        End If

        mo &= String.Format(myDate.Year.ToString)

        Return mo

    End Function

    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With sb
            ' The widths passed are 30, ten fields of 2, and 1, so the body is meant to be 51
            ' characters long.
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBxRpTitle.Text, 30))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBU1.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBU2.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBU3.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBU4.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtBU5.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtRC1.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtRC2.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtRC3.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtRC4.Text, 2))
            .Append(GetFixedLengthString(frmReport.BM0250.qtxtRC5.Text, 2))
            ' SelectedIndex is -1 when the list has no selection. A space is written so the flag
            ' field still takes one character.
            If frmReport.BM0250.qcmbPrintComments.SelectedIndex < 0 Then
                .Append(" ")
            Else
                .Append(GetFixedLengthString(frmReport.BM0250.qcmbPrintComments.ListItemTag(frmReport.BM0250.qcmbPrintComments.SelectedIndex).ToString, 1))
            End If

        End With

        Return sb.ToString()

    End Function

    Public Shared Sub Send( _
        ByRef msgSend As String)

        ' The header is 80 characters: class 2, district 3, year 4, site 4, 37 spaces and a
        ' 30-character file name. PadLeft only widens a value and never cuts it, so a longer value
        ' shifts every later field. For example, site "12" becomes "0012".
        Dim rClass As String = "00"
        Dim rDiNo As String = UserDiNo.PadLeft(3, CChar("0"))
        Dim rCalYear As String = UserYear.PadLeft(4, CChar("0"))
        Dim rSite As String = UserSite.PadLeft(4, CChar("0"))

        Dim rFilename As String = "bm0250st.!pjsch.!pact         "
        Dim rBody As String = frmReport.BM0250.GetData

        msgSend = String.Concat(rClass, rDiNo, rCalYear, rSite, Space(37), rFilename, rBody)

    End Sub

    Private Sub qtbAge_KeyPress( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles _
    qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, _
    qtxtBU4.KeyPress, qtxtBU5.KeyPress, qtxtRC1.KeyPress, qtxtRC2.KeyPress, _
    qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress

        ' Backspace is let through. Every other character outside "0" to "9" is replaced with
        ' NullChar, which the text box discards, so the code boxes accept digits only.
        If e.KeyChar <> ControlChars.Back Then
            If CStr(e.KeyChar) < "0" Or CStr(e.KeyChar) > "9" Then
                e.KeyChar = ControlChars.NullChar
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Empties every text field and selects the blank print-comments entry. After this, GetData
    ''' yields only padding for the title and codes.
    ''' </summary>
    Public Sub ClearField()

        qtxtBxRpTitle.Clear()
        qtxtBU1.Clear()
        qtxtBU2.Clear()
        qtxtBU3.Clear()
        qtxtBU4.Clear()
        qtxtBU5.Clear()
        qtxtRC1.Clear()
        qtxtRC2.Clear()
        qtxtRC3.Clear()
        qtxtRC4.Clear()
        qtxtRC5.Clear()

        qcmbPrintComments.SelectedIndex = 0

    End Sub

End Class
