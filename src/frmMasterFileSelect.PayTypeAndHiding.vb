' Prepares the pay type view of the masterfile picker. Codes already typed on the calling screen
' are copied into the shared arrayEntryValue slots, list boxes and plan-code labels beyond what
' that screen uses are hidden, and every pay type from EntryPoint._PayTypeDictionary is loaded
' into qlstBxFrom. A master entry whose code equals a slot flags arrayEntryFound for that slot and
' goes to AddTo, or to AddToPlan with its slot index in the "pay type exclude" mode.
' strCallingForm and strMFType must be set before PopulatePayType runs. The helpers below only add
' blank rows or switch controls off.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Always returns an empty string. The useful results are the filled qlstBxFrom, the
    ''' arrayEntryValue and arrayEntryFound slots, and whatever AddTo, AddToPlan and the closing
    ''' FillTo or FillToPos call do with them.
    ''' </summary>
    Private Function PopulatePayType() As String
        ' PURPOSE:  TO FILL THE QLSTBXFROM WITH PAY CODES IN THE MASTERFILE LISTING

        Dim q As Integer

        ' Each case reads the calling screen's fields in order into arrayEntryValue, starting at
        ' slot 0. Slots a case doesn't write keep whatever they held before. An unmatched
        ' strCallingForm skips the copying and hiding, but the list is still loaded below.
        Select Case strCallingForm

            ' _UCPayType supplies a Count of code boxes, so this case handles any number of fields
            ' instead of a fixed list of names.
            Case "user control"
                HidePlanCodes()
                With _UCPayType
                    ' Text boxes are named qtbCode1 up to qtbCode{Count}, so field q lands in slot
                    ' q - 1. A missing name is skipped and leaves its slot unchanged. With Count
                    ' 3, qtbCode1..qtbCode3 fill slots 0..2.
                    For q = 1 To .Count
                        Dim tempTextBox As String = "qtbCode" & q.ToString
                        If .Controls.ContainsKey(tempTextBox) Then
                            Dim _QTextBox As TELTANORTextBox = DirectCast(.Controls(tempTextBox), TELTANORTextBox)
                            arrayEntryValue(q - 1) = _QTextBox.Text
                        End If
                    Next
                    ' Hides qlstbx{Count} through qlstbx19 and keeps the zero-based boxes
                    ' 0..Count-1 that line up with the Count code fields. With Count 3, boxes 3 to
                    ' 19 are hidden. If Count is 20 or more the loop runs zero times.
                    For q = .Count To 19
                        Dim tempLstBx As String = "qlstbx" & q.ToString
                        If Me.Controls.ContainsKey(tempLstBx) Then CType(Me.Controls(tempLstBx), ListBox).Visible = False
                    Next
                End With
            ' Single-field screen: only slot 0 is read and only qlstbx0 stays visible.
            Case "pay9sb"
                HidePlanCodes()
                With _frmReport.PAY9SB
                    arrayEntryValue(0) = .qtxtBxPayType1.Text
                    HideListBoxes1()
                End With
            Case "prtsub"
                HidePlanCodes()
                With _frmReport.PRTSUB
                    ' strMFType picks which group of PRTSUB fields feeds the slots. Any other
                    ' value copies nothing and hides no list boxes here.
                    Select Case strMFType
                        Case Is = "pay type"
                            arrayEntryValue(0) = .qtxtPayType1.Text
                            arrayEntryValue(1) = .qtxtPayType2.Text
                            arrayEntryValue(2) = .qtxtPayType3.Text
                            arrayEntryValue(3) = .qtxtPayType4.Text
                            arrayEntryValue(4) = .qtxtPayType5.Text
                            arrayEntryValue(5) = .qtxtPayType6.Text
                            arrayEntryValue(6) = .qtxtPayType7.Text
                            arrayEntryValue(7) = .qtxtPayType8.Text
                            arrayEntryValue(8) = .qtxtPayType9.Text
                            arrayEntryValue(9) = .qtxtPayType10.Text
                            arrayEntryValue(10) = .qtxtPayType11.Text
                            arrayEntryValue(11) = .qtxtPayType12.Text
                            arrayEntryValue(12) = .qtxtPayType13.Text
                            arrayEntryValue(13) = .qtxtPayType14.Text
                            arrayEntryValue(14) = .qtxtPayType15.Text
                            arrayEntryValue(15) = .qtxtPayType16.Text
                            ' Sixteen fields fill slots 0..15, so qlstbx0..qlstbx15 stay and
                            ' 16..19 are hidden.
                            HideListBoxes16()
                        Case Is = "pay type2"
                            arrayEntryValue(0) = .qtxtPLPayType.Text
                            HideListBoxes1()
                    End Select
                End With
            ' Unlike the other screens, HidePlanCodes is called inside each strMFType case. An
            ' unmatched strMFType therefore leaves the plan-code labels as they were.
            Case "aca100"
                With _frmReport.ACA100
                    Select Case strMFType
                        Case Is = "pay type"
                            HidePlanCodes()
                            arrayEntryValue(0) = .qtxtPayType1.Text
                            arrayEntryValue(1) = .qtxtPayType2.Text
                            arrayEntryValue(2) = .qtxtPayType3.Text
                            arrayEntryValue(3) = .qtxtPayType4.Text
                            arrayEntryValue(4) = .qtxtPayType5.Text
                            arrayEntryValue(5) = .qtxtPayType6.Text
                            arrayEntryValue(6) = .qtxtPayType7.Text
                            arrayEntryValue(7) = .qtxtPayType8.Text
                            arrayEntryValue(8) = .qtxtPayType9.Text
                            arrayEntryValue(9) = .qtxtPayType10.Text
                            arrayEntryValue(10) = .qtxtPayType11.Text
                            arrayEntryValue(11) = .qtxtPayType12.Text
                            arrayEntryValue(12) = .qtxtPayType13.Text
                            arrayEntryValue(13) = .qtxtPayType14.Text
                            arrayEntryValue(14) = .qtxtPayType15.Text
                            arrayEntryValue(15) = .qtxtPayType16.Text
                            HideListBoxes16()
                        ' Twenty exclusion fields fill every slot from 0 to 19, and no list box is
                        ' hidden in this case.
                        Case Is = "pay type2"
                            HidePlanCodes()
                            arrayEntryValue(0) = .qtxtPayTypeExc1.Text
                            arrayEntryValue(1) = .qtxtPayTypeExc2.Text
                            arrayEntryValue(2) = .qtxtPayTypeExc3.Text
                            arrayEntryValue(3) = .qtxtPayTypeExc4.Text
                            arrayEntryValue(4) = .qtxtPayTypeExc5.Text
                            arrayEntryValue(5) = .qtxtPayTypeExc6.Text
                            arrayEntryValue(6) = .qtxtPayTypeExc7.Text
                            arrayEntryValue(7) = .qtxtPayTypeExc8.Text
                            arrayEntryValue(8) = .qtxtPayTypeExc9.Text
                            arrayEntryValue(9) = .qtxtPayTypeExc10.Text
                            arrayEntryValue(10) = .qtxtPayTypeExc11.Text
                            arrayEntryValue(11) = .qtxtPayTypeExc12.Text
                            arrayEntryValue(12) = .qtxtPayTypeExc13.Text
                            arrayEntryValue(13) = .qtxtPayTypeExc14.Text
                            arrayEntryValue(14) = .qtxtPayTypeExc15.Text
                            arrayEntryValue(15) = .qtxtPayTypeExc16.Text
                            arrayEntryValue(16) = .qtxtPayTypeExc17.Text
                            arrayEntryValue(17) = .qtxtPayTypeExc18.Text
                            arrayEntryValue(18) = .qtxtPayTypeExc19.Text
                            arrayEntryValue(19) = .qtxtPayTypeExc20.Text
                        ' Ten from/to pairs are interleaved: From n goes to slot 2n - 2 and To n
                        ' to slot 2n - 1, so RangeFrom3 is slot 4 and RangeTo3 is slot 5. This
                        ' case name also steers the matching loop to AddToPlan and the end of the
                        ' method to FillToPos.
                        Case "pay type exclude"
                            HidePlanCodes()
                            arrayEntryValue(0) = .qtxtPayTypeRangeFrom1.Text
                            arrayEntryValue(1) = .qtxtPayTypeRangeTo1.Text
                            arrayEntryValue(2) = .qtxtPayTypeRangeFrom2.Text
                            arrayEntryValue(3) = .qtxtPayTypeRangeTo2.Text
                            arrayEntryValue(4) = .qtxtPayTypeRangeFrom3.Text
                            arrayEntryValue(5) = .qtxtPayTypeRangeTo3.Text
                            arrayEntryValue(6) = .qtxtPayTypeRangeFrom4.Text
                            arrayEntryValue(7) = .qtxtPayTypeRangeTo4.Text
                            arrayEntryValue(8) = .qtxtPayTypeRangeFrom5.Text
                            arrayEntryValue(9) = .qtxtPayTypeRangeTo5.Text
                            arrayEntryValue(10) = .qtxtPayTypeRangeFrom6.Text
                            arrayEntryValue(11) = .qtxtPayTypeRangeTo6.Text
                            arrayEntryValue(12) = .qtxtPayTypeRangeFrom7.Text
                            arrayEntryValue(13) = .qtxtPayTypeRangeTo7.Text
                            arrayEntryValue(14) = .qtxtPayTypeRangeFrom8.Text
                            arrayEntryValue(15) = .qtxtPayTypeRangeTo8.Text
                            arrayEntryValue(16) = .qtxtPayTypeRangeFrom9.Text
                            arrayEntryValue(17) = .qtxtPayTypeRangeTo9.Text
                            arrayEntryValue(18) = .qtxtPayTypeRangeFrom10.Text
                            arrayEntryValue(19) = .qtxtPayTypeRangeTo10.Text
                            ' Gives each of the twenty list boxes one blank row. The from list is
                            ' then limited to a single selection for this mode.
                            AddItem20()
                            qlstBxFrom.SelectionMode = SelectionMode.One
                    End Select
                End With
            ' The paysub, payshc and pay833 cases read through the My.Forms default instance of
            ' frmReport instead of the _frmReport field. Each takes ten fields into slots 0..9 and
            ' keeps qlstbx0..qlstbx9.
            Case "paysub"
                HidePlanCodes()
                With My.Forms.frmReport.PAYSUB1
                    arrayEntryValue(0) = .qtxtBxPayType1.Text
                    arrayEntryValue(1) = .qtxtBxPayType2.Text
                    arrayEntryValue(2) = .qtxtBxPayType3.Text
                    arrayEntryValue(3) = .qtxtBxPayType4.Text
                    arrayEntryValue(4) = .qtxtBxPayType5.Text
                    arrayEntryValue(5) = .qtxtBxPayType6.Text
                    arrayEntryValue(6) = .qtxtBxPayType7.Text
                    arrayEntryValue(7) = .qtxtBxPayType8.Text
                    arrayEntryValue(8) = .qtxtBxPayType9.Text
                    arrayEntryValue(9) = .qtxtBxPayType10.Text
                    HideListBoxes10()
                End With
            Case "payshc"
                HidePlanCodes()
                With My.Forms.frmReport.PAYSHC
                    arrayEntryValue(0) = .qtxtBxPayType1.Text
                    arrayEntryValue(1) = .qtxtBxPayType2.Text
                    arrayEntryValue(2) = .qtxtBxPayType3.Text
                    arrayEntryValue(3) = .qtxtBxPayType4.Text
                    arrayEntryValue(4) = .qtxtBxPayType5.Text
                    arrayEntryValue(5) = .qtxtBxPayType6.Text
                    arrayEntryValue(6) = .qtxtBxPayType7.Text
                    arrayEntryValue(7) = .qtxtBxPayType8.Text
                    arrayEntryValue(8) = .qtxtBxPayType9.Text
                    arrayEntryValue(9) = .qtxtBxPayType10.Text
                    HideListBoxes10()
                End With
            Case "pay833"
                HidePlanCodes()
                With My.Forms.frmReport.PAY833
                    arrayEntryValue(0) = .qtxtPayType1.Text
                    arrayEntryValue(1) = .qtxtPayType2.Text
                    arrayEntryValue(2) = .qtxtPayType3.Text
                    arrayEntryValue(3) = .qtxtPayType4.Text
                    arrayEntryValue(4) = .qtxtPayType5.Text
                    arrayEntryValue(5) = .qtxtPayType6.Text
                    arrayEntryValue(6) = .qtxtPayType7.Text
                    arrayEntryValue(7) = .qtxtPayType8.Text
                    arrayEntryValue(8) = .qtxtPayType9.Text
                    arrayEntryValue(9) = .qtxtPayType10.Text
                    HideListBoxes10()
                End With
        End Select

        Dim intCount As Integer
        Dim strEmployeeID As String
        Dim objPayTypeMasterfile As IMasterfileRetriever

        With qlstBxFrom
            ' Entries arrive in the dictionary's enumeration order, which becomes the order of
            ' qlstBxFrom. DirectCast to M_PAY_TYPE throws InvalidCastException if a value is some
            ' other IMasterfileRetriever.
            For Each kvpPay In EntryPoint._PayTypeDictionary
                objPayTypeMasterfile = kvpPay.Value
                ' Despite its name, strEmployeeID holds the pay type Code of this entry.
                strEmployeeID = DirectCast(objPayTypeMasterfile, M_PAY_TYPE).Code
                ' Display text is the code padded on the right to four characters, then " - " and
                ' the name: code "12" with name Regular gives "12   - Regular". Codes longer than
                ' four characters are kept whole, so their separator shifts right.
                .Items.Add(strEmployeeID.ToString.PadRight(4, " "c) & " - " & DirectCast(kvpPay.Value, M_PAY_TYPE).Name)
                ' Every master entry is compared with all twenty slots after trimming both sides.
                ' A code typed in two slots therefore matches twice and is passed on once per
                ' slot. This loop only sets arrayEntryFound flags to True and never resets them.
                For intCount = 0 To 19
                    If arrayEntryValue(intCount).ToString.Trim = strEmployeeID.ToString.Trim Then
                        arrayEntryFound(intCount) = True
                        Select Case strMFType
                            Case Is = "pay type exclude"
                                ' Passes the slot index along with the display text, whereas AddTo
                                ' in every other mode gets only the text.
                                AddToPlan(strEmployeeID.ToString.PadRight(4, " "c) & " - " & DirectCast(kvpPay.Value, M_PAY_TYPE).Name, intCount)
                            Case Else
                                AddTo(strEmployeeID.ToString.PadRight(4, " "c) & " - " & DirectCast(kvpPay.Value, M_PAY_TYPE).Name)
                        End Select
                    End If
                Next
            Next
        End With
        ' Runs once after all matches are gathered. The mode that used AddToPlan finishes with
        ' FillToPos, and every other mode finishes with FillTo.
        Select Case strMFType
            Case Is = "pay type exclude"
                FillToPos()
            Case Else
                FillTo()
        End Select
        Return ""
    End Function
    ''' <summary>
    ''' Adds one blank row to each of qlstbx0..qlstbx4. AddItem9, AddItem10 and AddItem20 do the
    ''' same for the first 9, 10 and 20 boxes. Only AddItem20 is called in this file.
    ''' </summary>
    Private Sub AddItem5()
        qlstbx0.Items.Add(" ")
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
    End Sub
    Private Sub AddItem9()
        qlstbx0.Items.Add(" ")
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
        qlstbx5.Items.Add(" ")
        qlstbx6.Items.Add(" ")
        qlstbx7.Items.Add(" ")
        qlstbx8.Items.Add(" ")
    End Sub
    Private Sub AddItem10()
        qlstbx0.Items.Add(" ")
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
        qlstbx5.Items.Add(" ")
        qlstbx6.Items.Add(" ")
        qlstbx7.Items.Add(" ")
        qlstbx8.Items.Add(" ")
        qlstbx9.Items.Add(" ")
    End Sub
    Private Sub AddItem20()
        qlstbx0.Items.Add(" ")
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
        qlstbx5.Items.Add(" ")
        qlstbx6.Items.Add(" ")
        qlstbx7.Items.Add(" ")
        qlstbx8.Items.Add(" ")
        qlstbx9.Items.Add(" ")
        qlstbx10.Items.Add(" ")
        qlstbx11.Items.Add(" ")
        qlstbx12.Items.Add(" ")
        qlstbx13.Items.Add(" ")
        qlstbx14.Items.Add(" ")
        qlstbx15.Items.Add(" ")
        qlstbx16.Items.Add(" ")
        qlstbx17.Items.Add(" ")
        qlstbx18.Items.Add(" ")
        qlstbx19.Items.Add(" ")
    End Sub
    ''' <summary>
    ''' Hides qlstbx{intBoxCount} through qlstbx19 by looking each one up by name in Me.Controls.
    ''' Unlike the user control branch there is no ContainsKey check, so every name in that range
    ''' must be a direct child control of the form. An intBoxCount of 20 or more hides nothing.
    ''' </summary>
    Private Sub HideListBoxesCount(ByVal intBoxCount As Integer)
        Dim tempLstBx As String = ""
        For intCount As Integer = intBoxCount To 19
            tempLstBx = "qlstbx" & intCount.ToString
            CType(Me.Controls(tempLstBx), ListBox).Visible = False
        Next
    End Sub
    ''' <summary>
    ''' The number in each HideListBoxes name is the first zero-based box it hides. HideListBoxes2
    ''' keeps qlstbx0 and qlstbx1, and HideListBoxes16 keeps qlstbx0..qlstbx15.
    ''' </summary>
    Private Sub HideListBoxes2()
        qlstbx2.Visible = False
        qlstbx3.Visible = False
        qlstbx4.Visible = False
        qlstbx5.Visible = False
        qlstbx6.Visible = False
        qlstbx7.Visible = False
        qlstbx8.Visible = False
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    ''' <summary>
    ''' Keeps only qlstbx0 visible; the single-field screens use it.
    ''' </summary>
    Private Sub HideListBoxes1()
        qlstbx1.Visible = False
        qlstbx2.Visible = False
        qlstbx3.Visible = False
        qlstbx4.Visible = False
        qlstbx5.Visible = False
        qlstbx6.Visible = False
        qlstbx7.Visible = False
        qlstbx8.Visible = False
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes5()
        qlstbx5.Visible = False
        qlstbx6.Visible = False
        qlstbx7.Visible = False
        qlstbx8.Visible = False
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes6()
        qlstbx6.Visible = False
        qlstbx7.Visible = False
        qlstbx8.Visible = False
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes8()
        qlstbx8.Visible = False
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes9()
        qlstbx9.Visible = False
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes10()
        qlstbx10.Visible = False
        qlstbx11.Visible = False
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes12()
        qlstbx12.Visible = False
        qlstbx13.Visible = False
        qlstbx14.Visible = False
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes15()
        qlstbx15.Visible = False
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    Private Sub HideListBoxes16()
        qlstbx16.Visible = False
        qlstbx17.Visible = False
        qlstbx18.Visible = False
        qlstbx19.Visible = False
    End Sub
    ''' <summary>
    ''' Hides the second column heading and all twenty level labels, qlblLevel1..qlblLevel20. Every
    ''' calling-form case above runs this, though for aca100 only inside a matched strMFType.
    ''' </summary>
    Private Sub HidePlanCodes()
        qlblColHeading2.Visible = False
        qlblLevel1.Visible = False
        qlblLevel2.Visible = False
        qlblLevel3.Visible = False
        qlblLevel4.Visible = False
        qlblLevel5.Visible = False
        qlblLevel6.Visible = False
        qlblLevel7.Visible = False
        qlblLevel8.Visible = False
        qlblLevel9.Visible = False
        qlblLevel10.Visible = False
        qlblLevel11.Visible = False
        qlblLevel12.Visible = False
        qlblLevel13.Visible = False
        qlblLevel14.Visible = False
        qlblLevel15.Visible = False
        qlblLevel16.Visible = False
        qlblLevel17.Visible = False
        qlblLevel18.Visible = False
        qlblLevel19.Visible = False
        qlblLevel20.Visible = False
    End Sub
    ''' <summary>
    ''' Level labels are numbered from 1, unlike the zero-based list boxes. HidePlanCodes5 hides
    ''' qlblLevel6..qlblLevel20 and leaves qlblLevel1..qlblLevel5 showing: five labels against list
    ''' boxes 0..4. It leaves qlblColHeading2 alone.
    ''' </summary>
    Private Sub HidePlanCodes5()
        qlblLevel6.Visible = False
        qlblLevel7.Visible = False
        qlblLevel8.Visible = False
        qlblLevel9.Visible = False
        qlblLevel10.Visible = False
        qlblLevel11.Visible = False
        qlblLevel12.Visible = False
        qlblLevel13.Visible = False
        qlblLevel14.Visible = False
        qlblLevel15.Visible = False
        qlblLevel16.Visible = False
        qlblLevel17.Visible = False
        qlblLevel18.Visible = False
        qlblLevel19.Visible = False
        qlblLevel20.Visible = False
    End Sub
    ''' <summary>
    ''' Leaves qlblLevel1..qlblLevel9 showing. Like HidePlanCodes5, it does not touch
    ''' qlblColHeading2 or switch any label back on, so it can only narrow what earlier calls left
    ''' visible.
    ''' </summary>
    Private Sub HidePlanCodes9()
        qlblLevel10.Visible = False
        qlblLevel11.Visible = False
        qlblLevel12.Visible = False
        qlblLevel13.Visible = False
        qlblLevel14.Visible = False
        qlblLevel15.Visible = False
        qlblLevel16.Visible = False
        qlblLevel17.Visible = False
        qlblLevel18.Visible = False
        qlblLevel19.Visible = False
        qlblLevel20.Visible = False
    End Sub

End Class
