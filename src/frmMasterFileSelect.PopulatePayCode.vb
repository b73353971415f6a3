' Loads the pay-code picker on this selection form with the codes already entered on the report
' form that opened it. PopulatePayCode uses the strCallingForm key to choose which report's text
' boxes to copy into arrayEntryValue. It also hides the list boxes not needed for that report's
' number of slots. It then lists every entry of EntryPoint._PayCodeDictionary in qlstBxFrom. Each
' entry whose number matches a copied code is passed to AddTo and flagged in arrayEntryFound.
' FillTo is called only after the whole dictionary has been scanned.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports TELTANORSystem.Databases.CODES
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    '-  Reporting Declarations

    '    Reporting Form detials.
#End Region

#Region "Populate(Multiple)Codes"

    ''' <summary>
    ''' Returns an empty string on every path, so its results come only from the shared arrays and
    ''' list boxes. strCallingForm must be set before the call. A key that matches no Case copies
    ''' nothing, and arrayEntryValue keeps whatever it held before.
    ''' </summary>
    Private Function PopulatePayCode() As String


        '
        'Last Modified: 2004-07-20
        '
        '-               Converted Many rows of text to Class properties.

        Dim loopCount As Integer
        ' Only an alias. It is pointed at qlstBxFrom below, so items added through it land in that
        ' same list box, since ListBox is a reference type.
        Dim qlstBxTo As System.Windows.Forms.ListBox


        ' Hide any preceding Plan Codes.
        HidePlanCodes()



        ' Each Case reads a fixed number of boxes from one report: 15 for prtsub and aca100; 10
        ' for pay833, the pcn reports and dedcsb; 1 for de6pre; 5 for the other named reports. The
        ' HideListBoxes call for that count follows each copy, while "user control" takes its
        ' count from _UCPayCode.
        Select Case strCallingForm


            ' These first two cases read through _frmReport, while every later named report reads
            ' through frmReport.
            Case "prtsub"

                ' Box N goes into slot N-1, so the slots keep the order of the boxes on the
                ' report.
                With _frmReport.PRTSUB
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    arrayEntryValue(10) = .qtxtPayCode11.Text
                    arrayEntryValue(11) = .qtxtPayCode12.Text
                    arrayEntryValue(12) = .qtxtPayCode13.Text
                    arrayEntryValue(13) = .qtxtPayCode14.Text
                    arrayEntryValue(14) = .qtxtPayCode15.Text
                    HideListBoxes15()
                End With




            Case "aca100"

                With _frmReport.ACA100
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    arrayEntryValue(10) = .qtxtPayCode11.Text
                    arrayEntryValue(11) = .qtxtPayCode12.Text
                    arrayEntryValue(12) = .qtxtPayCode13.Text
                    arrayEntryValue(13) = .qtxtPayCode14.Text
                    arrayEntryValue(14) = .qtxtPayCode15.Text
                    HideListBoxes15()
                End With


            ' Some reports name their boxes qtxtBoxPayCodeN and others qtxtPayCodeN, so any added
            ' Case must use the names on its own form.
            Case "paysub"

                With frmReport.PAYSUB1
                    arrayEntryValue(0) = .qtxtBoxPayCode1.Text
                    arrayEntryValue(1) = .qtxtBoxPayCode2.Text
                    arrayEntryValue(2) = .qtxtBoxPayCode3.Text
                    arrayEntryValue(3) = .qtxtBoxPayCode4.Text
                    arrayEntryValue(4) = .qtxtBoxPayCode5.Text
                    HideListBoxes5()
                End With

            Case "py1011"


                With frmReport.PY1011
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With


            Case "payshc"

                With frmReport.PAYSHC
                    arrayEntryValue(0) = .qtxtBoxPayCode1.Text
                    arrayEntryValue(1) = .qtxtBoxPayCode2.Text
                    arrayEntryValue(2) = .qtxtBoxPayCode3.Text
                    arrayEntryValue(3) = .qtxtBoxPayCode4.Text
                    arrayEntryValue(4) = .qtxtBoxPayCode5.Text
                    HideListBoxes5()
                End With


            Case "pay500"

                With frmReport.PAY500
                    arrayEntryValue(0) = .qtxtBoxPayCode1.Text
                    arrayEntryValue(1) = .qtxtBoxPayCode2.Text
                    arrayEntryValue(2) = .qtxtBoxPayCode3.Text
                    arrayEntryValue(3) = .qtxtBoxPayCode4.Text
                    arrayEntryValue(4) = .qtxtBoxPayCode5.Text
                    HideListBoxes5()
                End With


            Case "pay800"


                With frmReport.PAY800
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With


            Case "pay802"


                With frmReport.PAY802
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With


            Case "pay830"


                With frmReport.PAY830
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With


            Case "pay833"


                With frmReport.PAY833
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    HideListBoxes10()
                End With


            Case "pcn300"

                With frmReport.PCN300
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    HideListBoxes10()
                End With


            Case "pcn510"

                With frmReport.PCN510
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    HideListBoxes10()
                End With

            Case "pcn610"

                With frmReport.PCN610
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    HideListBoxes10()
                End With


            Case "pcn900"

                With frmReport.PCN900
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    arrayEntryValue(5) = .qtxtPayCode6.Text
                    arrayEntryValue(6) = .qtxtPayCode7.Text
                    arrayEntryValue(7) = .qtxtPayCode8.Text
                    arrayEntryValue(8) = .qtxtPayCode9.Text
                    arrayEntryValue(9) = .qtxtPayCode10.Text
                    HideListBoxes10()
                End With


            Case "bensub"

                With frmReport.BENSUB
                    arrayEntryValue(0) = .qtxtBoxPayCode1.Text
                    arrayEntryValue(1) = .qtxtBoxPayCode2.Text
                    arrayEntryValue(2) = .qtxtBoxPayCode3.Text
                    arrayEntryValue(3) = .qtxtBoxPayCode4.Text
                    arrayEntryValue(4) = .qtxtBoxPayCode5.Text
                    HideListBoxes5()
                End With


            ' The key is de6pre, but the box is read from DE6SUB, and only slot 0 is filled.
            Case "de6pre"

                With frmReport.DE6SUB
                    arrayEntryValue(0) = .qtxtBoxPayCode1.Text
                    HideListBoxes1()
                End With


            Case "ded620"

                With frmReport.DED620
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With

            ' This report uses two-digit names, qtxtCode01 to qtxtCode10, which map to slots 0 to
            ' 9.
            Case "dedcsb"

                With frmReport.DEDCSB
                    arrayEntryValue(0) = .qtxtCode01.Text
                    arrayEntryValue(1) = .qtxtCode02.Text
                    arrayEntryValue(2) = .qtxtCode03.Text
                    arrayEntryValue(3) = .qtxtCode04.Text
                    arrayEntryValue(4) = .qtxtCode05.Text
                    arrayEntryValue(5) = .qtxtCode06.Text
                    arrayEntryValue(6) = .qtxtCode07.Text
                    arrayEntryValue(7) = .qtxtCode08.Text
                    arrayEntryValue(8) = .qtxtCode09.Text
                    arrayEntryValue(9) = .qtxtCode10.Text
                    HideListBoxes10()
                End With

            Case "bm0900"

                With frmReport.BM0900
                    arrayEntryValue(0) = .qtxtPayCode1.Text
                    arrayEntryValue(1) = .qtxtPayCode2.Text
                    arrayEntryValue(2) = .qtxtPayCode3.Text
                    arrayEntryValue(3) = .qtxtPayCode4.Text
                    arrayEntryValue(4) = .qtxtPayCode5.Text
                    HideListBoxes5()
                End With

                ' Box qtbCodeN on _UCPayCode fills slot N-1 for N from 1 to Count, so qtbCode3
                ' goes to slot 2. A name that is not present is skipped, and that slot keeps its
                ' earlier value.
                Case "user control"
                    With _UCPayCode
                        For index = 1 To .Count
                            Dim textBoxName As String() = New String() {"qtbCode", index.ToString}
                            Dim areaBoxNo As Integer = index
                            If .Controls.ContainsKey(String.Concat(textBoxName)) Then
                                arrayEntryValue(areaBoxNo - 1) = DirectCast(.Controls.Item(String.Concat(textBoxName)), TELTANORTextBox).Text
                            End If
                        Next
                        ' Hides this form's list boxes qlstbxN for N from Count through 19,
                        ' skipping names the form lacks. With Count 5, that hides qlstbx5 to
                        ' qlstbx19.
                        For index = .Count To 19
                            Dim listBoxName As String() = New String() {"qlstbx", index.ToString}
                            If Me.Controls.ContainsKey(String.Concat(listBoxName)) Then
                                Dim listBoxControl As ListBox = DirectCast(Me.Controls.Item(String.Concat(listBoxName)), ListBox)
                                listBoxControl.Visible = False
                            End If
                        Next
                    End With


        End Select

        qlstBxTo = qlstBxFrom

        ' Items are appended, not replaced. Nothing here clears the list first, so anything
        ' already in qlstBxFrom stays ahead of the new entries, in the order the dictionary
        ' enumerates.
        With qlstBxTo

            'Add Pay contributions to list box. Select codes relevant to Pay.
            For Each payCodeRetrieverPair In EntryPoint._PayCodeDictionary
                ' Each dictionary value is cast to M_PAY_CODE, and a value of any other type
                ' raises InvalidCastException. strDepartment holds that code's No value, not a
                ' department.
                Dim strDepartment As String = DirectCast(payCodeRetrieverPair.Value, M_PAY_CODE).No
                ' The number is padded to two characters before the separator. No "7" shows as "7
                ' - " plus the name, and No "12" as "12 - " plus the name, so names line up for
                ' numbers of up to two characters.
                .Items.Add(strDepartment.ToString.PadRight(2, " "c) & " - " & DirectCast(payCodeRetrieverPair.Value, M_PAY_CODE).Name)

                ' All 15 slots are compared, whatever count the Case filled, so slots beyond the
                ' caller's boxes take part with whatever they already hold. The array needs at
                ' least 15 elements, and each of them must be non-Nothing, since ToString is
                ' called on it.
                For loopCount = 0 To 14
                    ' Both sides are trimmed before comparing, so an entry of " 7 " matches number
                    ' "7". An empty entry matches only a number that trims to empty.
                    If arrayEntryValue(loopCount).ToString.Trim = strDepartment.ToString.Trim Then
                        ' A code typed into two slots matches both, so both flags are set and
                        ' AddTo receives the same text twice.
                        arrayEntryFound(loopCount) = True
                        AddTo(strDepartment.ToString.PadRight(2, " "c) & " - " & DirectCast(payCodeRetrieverPair.Value, M_PAY_CODE).Name)
                    End If

                Next loopCount
            Next

        End With

        ' Fill in Pay Codes into Text Boxes.
        FillTo()

        ' Always returns an empty string. Callers must read the outcome from arrayEntryFound and
        ' the list boxes instead.
        Return ("")
    End Function
#End Region

End Class
