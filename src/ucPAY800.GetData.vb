Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class ucPAY800
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The PAY802 record without its employee part: district 2, title 30, 2 blank, sort tag 1,
    ''' 5 pay codes of 2, 27 column codes of 2 (three lines of nine), 27 headings of 10 and six
    ''' selections of code 2 + from 10 + to 10 (a missing bound takes the other one).
    ''' </summary>
    Private Function GetData() As String
        ' Builds the request string by reading the PAY800 form controls in a fixed order, so the
        ' append order is the record layout and reordering any loop changes it. Field reads text
        ' boxes by name from this control. Amount turns each selection bound into a 10-character
        ' number.
        Dim ssData As New System.Text.StringBuilder(4000)
        With frmReport.PAY800
            ' Only the first two characters of the selected item are kept, so "05 - North" writes
            ' "05".
            ssData.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            ssData.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            ssData.Append(Space(2))
            ' The sort choice's tag is written, not its display text.
            ssData.Append(GetFixedLengthString(.qcmbBxSort.ListItemTag(.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))
            For i As Integer = 1 To 5
                ssData.Append(GetFixedLengthString(Field("qtxtPayCode" & i.ToString), 2, " "c, True))
            Next
            For Each line As String In {"qtxtFirstline", "qtxtSecondLine", "qtxtThirdLine"}
                For i As Integer = 1 To 9
                    ' Column codes are upper-cased, while the headings below keep their case.
                    ssData.Append(GetFixedLengthString(Field(line & i.ToString).ToUpper, 2, " "c, True))
                Next
            Next
            For Each line As String In {"qtxtFirstlineHeading", "qtxtSecondLineHeading", "qtxtThirdLineHeading"}
                For i As Integer = 1 To 9
                    ssData.Append(GetFixedLengthString(Field(line & i.ToString), 10, " "c, False))
                Next
            Next
            For i As Integer = 1 To 6
                Dim sel As String = Field("qtxtSelection" & i.ToString)
                Dim selFrom As String = Field("qtxtSelectionFrom" & i.ToString)
                Dim selTo As String = Field("qtxtSelectionTo" & i.ToString)
                ssData.Append(GetFixedLengthString(sel, 2, " "c, True))
                ' For example, code "GR" with only To "500" writes "500.00" as both bounds, and a
                ' blank code with blank bounds writes ten spaces for each.
                ssData.Append(Amount(If(Trim(selFrom) <> "", selFrom, If(Trim(sel) <> "", selTo, ""))))
                ssData.Append(Amount(If(Trim(selTo) <> "", selTo, If(Trim(sel) <> "", selFrom, ""))))
            Next
        End With
        Return ssData.ToString
    End Function

    Private Function Field(ByVal name As String) As String
        ' The search includes nested controls, and the first match is used. A name with no match
        ' throws, because the result array is empty.
        Return Controls.Find(name, True)(0).Text
    End Function

    Private Shared Function Amount(ByVal value As String) As String
        If Trim(value) = "" Then Return Space(10)
        ' Non-numeric text makes CDbl throw. "12.5" becomes "12.50".
        Return GetFixedLengthString(Format(CDbl(value), "######0.00"), 10, " "c, False)
    End Function

End Class
