Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the codes chosen in the qlstbx list boxes back into the form or control that opened
    ''' this dialog, then closes it. strCallingForm picks the target and strMFType picks the group
    ''' of fields on that target. Each FillBox call pairs one target box with one list box and
    ''' passes the code length for that master file. The pairing is strictly ordered: qlstbx0 feeds
    ''' the first box of a group, qlstbx1 the second, and so on. A pairing that skips or repeats a
    ''' list box would shift every later code into the wrong field. Each With target must refer to a
    ''' live form or control, because member access through a With on Nothing fails at the first
    ''' FillBox.
    ''' </summary>
    Private Sub Submit()
        ' Labels are matched as written. Most are lower case, but some carry capitals ("Emp Type",
        ' "Sta Ded"), so a caller must send exactly the spelling used on these Case lines. Only
        ' the first matching Case runs, so a label added twice in one Select is never reached the
        ' second time. When neither selector matches, nothing is written, yet the dialog still
        ' closes at the end. A misspelled label therefore shows up only as fields left as they
        ' were.
        Select Case strCallingForm
            ' The pat030 screen takes one preset code of eight characters from the first list and
            ' never looks at strMFType. Picks in any other list are dropped.
            Case "pat030"
                ' The target is reached through _frmPAT030, a field no other branch in Submit
                ' uses, and the call is written without a With block. Eight is the widest length
                ' passed anywhere in Submit; only the "program" user-control group uses it as
                ' well. Because strMFType is never checked here, any label sent with "pat030"
                ' writes the same single box.
                FillBox(_frmPAT030.qtxtPresetCode, qlstbx0, 8)
            ' For embedded user controls, strMFType alone decides which _UC field receives the
            ' codes. The other _UC fields are not touched, so only the one matching the label has
            ' to be set when Submit runs.
            Case "user control"
                ' Each label in this inner Select names a different _UC field, and the Case body
                ' then runs the same box-by-box FillBox pattern against it. Several labels here,
                ' such as "pay code" or "control group", are also accepted by report branches
                ' further down. This inner Select sees them only when strCallingForm is "user
                ' control", so the caller decides which box count and which target apply. There is
                ' no Case Else, so an unknown label fills nothing and Submit goes straight on to
                ' Close.
                Select Case strMFType
                    ' Employee types are two characters. Ten boxes take qlstbx0 through qlstbx9,
                    ' and lists from qlstbx10 up are not read.
                    Case "Emp Type"
                        ' The With reads _UCEmpType once on entry, and every dotted member in the
                        ' block resolves against that instance. Most user controls below expose
                        ' the same member names, qtbCode1 to qtbCode10. A block copied for a new
                        ' control must therefore change both its Case label and its With target,
                        ' or the picks land in the wrong control.
                        With _UCEmpType
                            ' Box suffixes start at 1 and list suffixes start at 0, so box n
                            ' always takes list n - 1. For example, qtbCode1 gets qlstbx0 and
                            ' qtbCode6 gets qlstbx5. PRTSUB and ACA100 also accept "Emp Type" at
                            ' length 2, but they read fifteen lists where this group reads ten.
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            ' qtbCode10 is the last employee-type box. A pick left in qlstbx10 or
                            ' any later list is copied nowhere while this label is active, and
                            ' Submit still closes the dialog.
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Transaction codes use four characters across ten boxes. For example, qlstbx3
                    ' lands in qtbCode4.
                    Case "tran code"
                        ' No report branch accepts "tran code", so this label writes boxes only
                        ' when strCallingForm is "user control". Paired with any other caller, it
                        ' reaches no Case and nothing is written.
                        With _UCTranCode
                            ' Length 4 is passed to all ten calls. Following the offset, a pick in
                            ' qlstbx7 ends up in qtbCode8. Every call is made whether or not its
                            ' list holds a pick, so all ten boxes are handed to FillBox on each
                            ' Submit.
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                        End With
                    ' Batch codes use four characters across ten boxes. This is the only
                    ' user-control branch that raises ReturnData.
                    Case "batch"
                        ' Like tran code, this group passes length 4 to ten boxes. The two
                        ' branches differ only in their target control and in the RaiseEvent at
                        ' the end of this one. "batch" appears nowhere else in Submit. If no
                        ' handler is attached to ReturnData, RaiseEvent does nothing and the
                        ' filled boxes stay as written.
                        With _UCBatch
                            ' The mapping follows the usual offset, from qtbCode1 with qlstbx0
                            ' through qtbCode10 with qlstbx9. Each call names its own list, so
                            ' which list feeds a box does not depend on how many picks were made.
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                            ' Raised only after all ten batch boxes are filled, so a handler that
                            ' reads them sees the new codes. It also runs before Me.Close at the
                            ' end of Submit. The argument is Nothing, so nothing is passed through
                            ' it.
                            RaiseEvent ReturnData(Nothing)
                        End With
                    ' Pay names are six characters across ten boxes.
                    Case "pay name"
                        ' "pay name" is accepted only in this user-control Select. Its length, 6,
                        ' is shared by pay schedules, positions, formats, job codes, bonus codes
                        ' and rule sets among the user-control groups.
                        With _UCPayName
                            ' With picks only in qlstbx0 and qlstbx1, qtbCode1 and qtbCode2 are
                            ' fed from lists that hold them. qtbCode3 to qtbCode10 are still
                            ' called, each with its own empty list. A box beyond the picks is
                            ' therefore always passed to FillBox and never simply skipped.
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' Pay types are four characters across ten boxes, the same length the report
                    ' branches below use for pay types.
                    Case "pay type"
                        ' _UCPayType takes ten pay types. The PRTSUB and ACA100 pay type groups
                        ' read sixteen lists, and PAY9SB reads one. The label is the same in all
                        ' of them, and only the branch chosen by strCallingForm sets how many
                        ' lists are read.
                        With _UCPayType
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                        End With
                    ' Screen codes are two characters across ten boxes.
                    Case "screen"
                        ' "screen" is accepted only in this Select. Its ten boxes take qlstbx0
                        ' through qlstbx9 at length 2, and no report branch reads these picks.
                        With _UCScreen
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Account fields use twelve boxes, qtxtField1 to qtxtField12, fed from qlstbx0
                    ' to qlstbx11, two characters each. This is the only user-control group with
                    ' twelve slots, so qlstbx10 and qlstbx11 matter here.
                    Case "field"
                        ' This is the only user-control block whose boxes are named qtxtField
                        ' rather than qtbCode. It is also the only one that calls a method on its
                        ' control after filling it. A block copied from a neighbour would need
                        ' both the member names and that trailing call adjusted.
                        With _UCAccountField
                            ' qtxtField1 takes qlstbx0, and the suffix stays one ahead of the list
                            ' index up to qtxtField11 with qlstbx10. Lists from qlstbx12 up are
                            ' not read by this group.
                            FillBox(.qtxtField1, qlstbx0, 2)
                            FillBox(.qtxtField2, qlstbx1, 2)
                            FillBox(.qtxtField3, qlstbx2, 2)
                            FillBox(.qtxtField4, qlstbx3, 2)
                            FillBox(.qtxtField5, qlstbx4, 2)
                            FillBox(.qtxtField6, qlstbx5, 2)
                            FillBox(.qtxtField7, qlstbx6, 2)
                            FillBox(.qtxtField8, qlstbx7, 2)
                            FillBox(.qtxtField9, qlstbx8, 2)
                            FillBox(.qtxtField10, qlstbx9, 2)
                            FillBox(.qtxtField11, qlstbx10, 2)
                            ' Keep all twelve fills ahead of the SetFieldLengths call below. It is
                            ' the last step of this branch and resets the account sizes after the
                            ' codes are already in place.
                            FillBox(.qtxtField12, qlstbx11, 2)
                            'will set reset the account sizes based on the output file configuration file
                            'needed because the account size must match the EFC size to set the correct
                            ' text box sizes in frmDBConvert (EFC will use fewer digits for fund and program values
                            .SetFieldLengths()
                        End With
                    ' Package codes are two characters across ten boxes.
                    Case "package code"
                        ' "package code" fills ten boxes here, five in the BM report branches and
                        ' twenty in BM0900, always at length 2. Because the count comes from the
                        ' calling branch, the same set of picks can fill a different number of
                        ' boxes depending on strCallingForm.
                        With _UCPackageCode
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Leave groups in the user control are two characters across ten boxes.
                    Case "leave group"
                        ' The same label fills twenty boxes when sent with "abt930" or "abt500"
                        ' and one box with "abt990". It is routed through FillBoxWin for ABT400,
                        ' ABT600, ABT650 and ABT920. PAY833 passes 4 for it, while this
                        ' user-control group reads ten lists at length 2.
                        With _UCLeaveGroup
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Pay schedules are six characters across ten boxes.
                    Case "pay schedule"
                        ' The field is _UCPaySchedules, plural, while the label is "pay schedule".
                        ' The length 6 here agrees with every other branch that accepts this
                        ' label: PRTSUB, ACA100, DED620, PAF300, PAF305, BM0900 and PCN300.
                        With _UCPaySchedules
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' Report codes are two characters across ten boxes.
                    Case "report code"
                        ' Report codes are passed length 2 here and in every BM branch that
                        ' accepts the label. Those branches stop at five boxes, qtxtRC1 to
                        ' qtxtRC5, while this one reads ten lists.
                        With _UCReportCode
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Benefit classes are two characters across ten boxes.
                    Case "benefit class"
                        ' "benefit class" appears only in this Select, with ten boxes at length 2.
                        ' It is a different label from "benefit status", which only the BM
                        ' branches accept.
                        With _UCBenClass
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Bargaining units are two characters across ten boxes.
                    Case "bargaining unit"
                        ' Bargaining units are passed length 2 in every branch that accepts the
                        ' label, but the box counts differ. The BM reports, DED620 and BM0900 take
                        ' five. This group, PAY833, DEDCSD and PAF305 take ten. PRTSUB and ACA100
                        ' take fifteen, and PAYUIL takes twenty.
                        With _UCBargUnit
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Pay codes are two characters across ten boxes.
                    Case "pay code"
                        ' Pay codes are length 2 wherever the label appears in Submit. This group
                        ' reads ten lists. The report branches range from five boxes (PY1011,
                        ' PAYSUB, PAY800, PAY830, DED620 and others) to fifteen (PRTSUB and
                        ' ACA100).
                        With _UCPayCode
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Pay groups are the only codes in this dialog passed with length 1. Ten
                    ' boxes.
                    Case "pay group"
                        ' "pay group" is accepted only here. Ten boxes take qlstbx0 to qlstbx9,
                        ' each call with length 1, so qtbCode4 is fed from qlstbx3.
                        With _UCPayGroup
                            FillBox(.qtbCode1, qlstbx0, 1)
                            FillBox(.qtbCode2, qlstbx1, 1)
                            FillBox(.qtbCode3, qlstbx2, 1)
                            FillBox(.qtbCode4, qlstbx3, 1)
                            FillBox(.qtbCode5, qlstbx4, 1)
                            FillBox(.qtbCode6, qlstbx5, 1)
                            FillBox(.qtbCode7, qlstbx6, 1)
                            FillBox(.qtbCode8, qlstbx7, 1)
                            FillBox(.qtbCode9, qlstbx8, 1)
                            FillBox(.qtbCode10, qlstbx9, 1)
                        End With
                    ' Control groups are four characters across ten boxes.
                    Case "control group"
                        ' Control groups are passed length 4 in every branch that accepts the
                        ' label except PECLML, which passes 2 to its single box. The count is ten
                        ' here. PRTSUB takes twelve, while PAYSUB, PAY500, PAYSHC, BENSUB and
                        ' BM0900 take five.
                        With _UCControlGroup
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                        End With
                    ' The "pay location" label writes into _UCWorkLocation. It uses all twenty
                    ' lists, qlstbx0 to qlstbx19, at four characters, so qtbCode20 takes qlstbx19.
                    Case "pay location"
                        ' Pay location is length 4 in every branch that accepts it: PAYSUB,
                        ' PAY500, PAYSHC, BENSUB, PAY830, PAY833, DED620 and BM0900 as well as
                        ' here. At twenty boxes, this user-control group is the largest of them.
                        With _UCWorkLocation
                            ' The one-off offset holds across all twenty boxes. For example,
                            ' qtbCode11 takes qlstbx10 and qtbCode15 takes qlstbx14.
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                            ' From here the block fills boxes eleven to twenty, which most
                            ' user-control groups do not have. These ten extra calls are the only
                            ' way picks in qlstbx10 to qlstbx19 reach this control.
                            FillBox(.qtbCode11, qlstbx10, 4)
                            FillBox(.qtbCode12, qlstbx11, 4)
                            FillBox(.qtbCode13, qlstbx12, 4)
                            FillBox(.qtbCode14, qlstbx13, 4)
                            FillBox(.qtbCode15, qlstbx14, 4)
                            FillBox(.qtbCode16, qlstbx15, 4)
                            FillBox(.qtbCode17, qlstbx16, 4)
                            FillBox(.qtbCode18, qlstbx17, 4)
                            FillBox(.qtbCode19, qlstbx18, 4)
                            FillBox(.qtbCode20, qlstbx19, 4)
                        End With
                    ' Positions are six characters across ten boxes.
                    Case "positions"
                        ' "positions" is accepted only in this Select. It has ten boxes at length
                        ' 6, and qtbCode10 takes qlstbx9.
                        With _UCPositions
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' Formats are six characters across ten boxes.
                    Case "format"
                        ' Format codes are length 6 in all three places that accept the label:
                        ' here, JH0010 and JH0100. Only this one fills ten boxes. The other two
                        ' take the first pick only, and only JH0010 follows it with a reload.
                        With _UCFormat
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' Job categories are four characters across ten boxes.
                    Case "job category"
                        ' Job categories are length 4 here and on PPS810, both across ten boxes,
                        ' so the same ten picks map the same way on either target.
                        With _UCJobCategory
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                        End With
                    ' Job codes are six characters across ten boxes.
                    Case "job code"
                        ' Job codes are length 6 here, on PAF305 and in both SEN200 job code
                        ' ranges, each with ten boxes fed from qlstbx0 to qlstbx9.
                        With _UCJobCode
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' Salary schedules are two characters across ten boxes.
                    Case "salary schedule"
                        ' Salary schedules are length 2 wherever they appear. This group and those
                        ' on PPS810, PAF300, PAF305 and PCN300 read ten lists, while PRTSUB reads
                        ' fifteen.
                        With _UCSalarySchedule
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Bonus codes are six characters across ten boxes.
                    Case "bonus code"
                        ' "bonus code" appears only here, with ten boxes at length 6. qtbCode3
                        ' takes qlstbx2.
                        With _UCBonusCode
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                    ' The "deductions" label writes into _UCVolDed. It uses all twenty lists at
                    ' four characters, the same count as the pay location group above.
                    Case "deductions"
                        ' Deductions are length 4 in every branch that accepts the label. The
                        ' counts vary: twenty here and on DED620 and BM0900, and eight on PAYUIL.
                        With _UCVolDed
                            ' qtbCode1 takes qlstbx0 and qtbCode12 takes qlstbx11. The offset of
                            ' one between box suffix and list suffix holds for the whole block.
                            FillBox(.qtbCode1, qlstbx0, 4)
                            FillBox(.qtbCode2, qlstbx1, 4)
                            FillBox(.qtbCode3, qlstbx2, 4)
                            FillBox(.qtbCode4, qlstbx3, 4)
                            FillBox(.qtbCode5, qlstbx4, 4)
                            FillBox(.qtbCode6, qlstbx5, 4)
                            FillBox(.qtbCode7, qlstbx6, 4)
                            FillBox(.qtbCode8, qlstbx7, 4)
                            FillBox(.qtbCode9, qlstbx8, 4)
                            FillBox(.qtbCode10, qlstbx9, 4)
                            ' The calls from here fill boxes eleven to twenty. Among user
                            ' controls, only this group and the pay location group have these
                            ' boxes.
                            FillBox(.qtbCode11, qlstbx10, 4)
                            FillBox(.qtbCode12, qlstbx11, 4)
                            FillBox(.qtbCode13, qlstbx12, 4)
                            FillBox(.qtbCode14, qlstbx13, 4)
                            FillBox(.qtbCode15, qlstbx14, 4)
                            FillBox(.qtbCode16, qlstbx15, 4)
                            FillBox(.qtbCode17, qlstbx16, 4)
                            FillBox(.qtbCode18, qlstbx17, 4)
                            FillBox(.qtbCode19, qlstbx18, 4)
                            FillBox(.qtbCode20, qlstbx19, 4)
                        End With
                    ' VD classes are two characters across ten boxes.
                    Case "vd class"
                        ' "vd class" is accepted only in this Select, with ten boxes at length 2.
                        With _UCVDClass
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' System ids are two characters across ten boxes.
                    Case "system id"
                        ' "system id" is accepted only here. qtbCode1 to qtbCode10 take qlstbx0 to
                        ' qlstbx9 at length 2.
                        With _UCSystemID
                            FillBox(.qtbCode1, qlstbx0, 2)
                            FillBox(.qtbCode2, qlstbx1, 2)
                            FillBox(.qtbCode3, qlstbx2, 2)
                            FillBox(.qtbCode4, qlstbx3, 2)
                            FillBox(.qtbCode5, qlstbx4, 2)
                            FillBox(.qtbCode6, qlstbx5, 2)
                            FillBox(.qtbCode7, qlstbx6, 2)
                            FillBox(.qtbCode8, qlstbx7, 2)
                            FillBox(.qtbCode9, qlstbx8, 2)
                            FillBox(.qtbCode10, qlstbx9, 2)
                        End With
                    ' Program codes are eight characters, the widest user-control group and the
                    ' same length as the pat030 preset.
                    Case "program"
                        ' "program" is accepted only here. Its picks go to ten boxes, from
                        ' qtbCode1 with qlstbx0 to qtbCode10 with qlstbx9.
                        With _UCProgram
                            FillBox(.qtbCode1, qlstbx0, 8)
                            FillBox(.qtbCode2, qlstbx1, 8)
                            FillBox(.qtbCode3, qlstbx2, 8)
                            FillBox(.qtbCode4, qlstbx3, 8)
                            FillBox(.qtbCode5, qlstbx4, 8)
                            FillBox(.qtbCode6, qlstbx5, 8)
                            FillBox(.qtbCode7, qlstbx6, 8)
                            FillBox(.qtbCode8, qlstbx7, 8)
                            FillBox(.qtbCode9, qlstbx8, 8)
                            FillBox(.qtbCode10, qlstbx9, 8)
                        End With
                    ' Rule sets are six characters across ten boxes.
                    Case "rule set"
                        ' "rule set" appears only in this Select, with ten boxes at length 6. It
                        ' is the last user-control label, and an unmatched label falls out of the
                        ' inner Select here without writing anything.
                        With _UCRuleSet
                            FillBox(.qtbCode1, qlstbx0, 6)
                            FillBox(.qtbCode2, qlstbx1, 6)
                            FillBox(.qtbCode3, qlstbx2, 6)
                            FillBox(.qtbCode4, qlstbx3, 6)
                            FillBox(.qtbCode5, qlstbx4, 6)
                            FillBox(.qtbCode6, qlstbx5, 6)
                            FillBox(.qtbCode7, qlstbx6, 6)
                            FillBox(.qtbCode8, qlstbx7, 6)
                            FillBox(.qtbCode9, qlstbx8, 6)
                            FillBox(.qtbCode10, qlstbx9, 6)
                        End With
                End Select
            ' ABTI20 has only the "absence reason main" group, with nine boxes. qlstbx0 to qlstbx8
            ' are read, and picks in qlstbx9 or later are dropped. Any other strMFType leaves the
            ' report as it was.
            Case "abti20"
                ' The With is entered before the inner Select, so _frmReport.ABTI20 is read as
                ' soon as strCallingForm is "abti20", even if strMFType matches no Case below.
                ' _frmReport therefore has to refer to a live object for every label sent with
                ' this caller, not only for "absence reason main".
                With _frmReport.ABTI20
                    Select Case strMFType
                        ' This label is distinct from "absence reason", which only the ABT500
                        ' branch accepts. Sending either label with the other's caller fills
                        ' nothing.
                        Case "absence reason main"
                            ' The boxes are named qtxtMain1 to qtxtMain9 and keep the one-off
                            ' offset, so qtxtMain5 takes qlstbx4.
                            FillBox(.qtxtMain1, qlstbx0, 2)
                            FillBox(.qtxtMain2, qlstbx1, 2)
                            FillBox(.qtxtMain3, qlstbx2, 2)
                            FillBox(.qtxtMain4, qlstbx3, 2)
                            FillBox(.qtxtMain5, qlstbx4, 2)
                            FillBox(.qtxtMain6, qlstbx5, 2)
                            FillBox(.qtxtMain7, qlstbx6, 2)
                            FillBox(.qtxtMain8, qlstbx7, 2)
                            FillBox(.qtxtMain9, qlstbx8, 2)
                    End Select
                End With
            ' The from and to job code lists are separate labels. Each call fills one side only,
            ' ten boxes of six characters, so opening with "job code from" leaves the to boxes
            ' unchanged.
            Case "sen200"
                ' SEN200 is reached through _frmReport, like ABTI20, and the same rule holds: the
                ' With reads the report member before the label is checked.
                With _frmReport.SEN200
                    Select Case strMFType
                        ' Both job code sides pass length 6 and read qlstbx0 to qlstbx9. A from
                        ' box and its matching to box, such as qtxtJobCodeFrom3 and
                        ' qtxtJobCodeTo3, are fed from the same list index, but only one side is
                        ' written on each Submit.
                        Case "job code from"
                            FillBox(.qtxtJobCodeFrom1, qlstbx0, 6)
                            FillBox(.qtxtJobCodeFrom2, qlstbx1, 6)
                            FillBox(.qtxtJobCodeFrom3, qlstbx2, 6)
                            FillBox(.qtxtJobCodeFrom4, qlstbx3, 6)
                            FillBox(.qtxtJobCodeFrom5, qlstbx4, 6)
                            FillBox(.qtxtJobCodeFrom6, qlstbx5, 6)
                            FillBox(.qtxtJobCodeFrom7, qlstbx6, 6)
                            FillBox(.qtxtJobCodeFrom8, qlstbx7, 6)
                            FillBox(.qtxtJobCodeFrom9, qlstbx8, 6)
                            FillBox(.qtxtJobCodeFrom10, qlstbx9, 6)
                        Case "job code to"
                            FillBox(.qtxtJobCodeTo1, qlstbx0, 6)
                            FillBox(.qtxtJobCodeTo2, qlstbx1, 6)
                            FillBox(.qtxtJobCodeTo3, qlstbx2, 6)
                            FillBox(.qtxtJobCodeTo4, qlstbx3, 6)
                            FillBox(.qtxtJobCodeTo5, qlstbx4, 6)
                            FillBox(.qtxtJobCodeTo6, qlstbx5, 6)
                            FillBox(.qtxtJobCodeTo7, qlstbx6, 6)
                            FillBox(.qtxtJobCodeTo8, qlstbx7, 6)
                            FillBox(.qtxtJobCodeTo9, qlstbx8, 6)
                            FillBox(.qtxtJobCodeTo10, qlstbx9, 6)
                    End Select
                End With
            ' JH0010 is reached through _frmJH0010 itself rather than through _frmReport. It is
            ' the only branch that compares the old and new value before acting.
            Case "jh0010"
                ' _frmJH0010 is a form field of its own, so this branch does not depend on
                ' _frmReport. The With reads it once, before either label is checked.
                With _frmJH0010
                    Select Case strMFType
                        Case "format"
                            ' The current format must be captured before FillBox overwrites
                            ' qtxtFormatID. Read afterwards, the two values would always match,
                            ' and the reload below would never run.
                            Dim strOldFormat = .qtxtFormatID.Text
                            FillBox(.qtxtFormatID, qlstbx0, 6)
                            'Need to refresh data from JH0100 MF selection, only if selection is different than current
                            If strOldFormat <> .qtxtFormatID.Text Then
                                ' ReadFormat receives the newly picked code. With old "A1" and
                                ' new "B2", the call is ReadFormat("B2"). Picking the format
                                ' already shown leaves the text equal, so no reload happens.
                                .ReadFormat(.qtxtFormatID.Text)
                            End If
                        ' "format copy" fills only the copy-from box with the first pick and skips
                        ' the reload step used for "format".
                        Case "format copy"
                            FillBox(.qtxtCopyFrom, qlstbx0, 6)
                    End Select
                End With
            ' JH0100 takes the format into its qtxtFormatID with no comparison or reload, unlike
            ' the JH0010 branch above.
            Case "jh0100"
                ' The member name qtxtFormatID is the same as in the JH0010 branch, but here it is
                ' reached on _frmReport.JH0100. The two targets are filled independently, and only
                ' JH0010 compares and reloads.
                With _frmReport.JH0100
                    Select Case strMFType
                        Case "format"
                            FillBox(.qtxtFormatID, qlstbx0, 6)
                    End Select
                End With
            ' ABT990 has one leave group box, so only the first pick is used.
            Case "abt990"
                ' ABT990 accepts only "leave group". Its length of 2 matches the ABT930 and ABT500
                ' leave group boxes.
                With _frmReport.ABT990
                    Select Case strMFType
                        Case "leave group"
                            FillBox(.qtxtLeaveGrp1, qlstbx0, 2)
                    End Select
                End With
            ' ABT930 uses all twenty lists for leave groups at two characters each.
            Case "abt930"
                ' ABT930 leave group boxes run from qtxtLeaveGrp1 to qtxtLeaveGrp20. qtxtLeaveGrp1
                ' on ABT990 and qtxtLeaveGrp1 on ABT930 belong to separate report members even
                ' though the names match.
                With _frmReport.ABT930
                    Select Case strMFType
                        Case "leave group"
                            ' For example, qtxtLeaveGrp8 is fed from qlstbx7 and qtxtLeaveGrp20
                            ' from qlstbx19. No box is skipped between them.
                            FillBox(.qtxtLeaveGrp1, qlstbx0, 2)
                            FillBox(.qtxtLeaveGrp2, qlstbx1, 2)
                            FillBox(.qtxtLeaveGrp3, qlstbx2, 2)
                            FillBox(.qtxtLeaveGrp4, qlstbx3, 2)
                            FillBox(.qtxtLeaveGrp5, qlstbx4, 2)
                            FillBox(.qtxtLeaveGrp6, qlstbx5, 2)
                            FillBox(.qtxtLeaveGrp7, qlstbx6, 2)
                            FillBox(.qtxtLeaveGrp8, qlstbx7, 2)
                            FillBox(.qtxtLeaveGrp9, qlstbx8, 2)
                            FillBox(.qtxtLeaveGrp10, qlstbx9, 2)
                            FillBox(.qtxtLeaveGrp11, qlstbx10, 2)
                            FillBox(.qtxtLeaveGrp12, qlstbx11, 2)
                            FillBox(.qtxtLeaveGrp13, qlstbx12, 2)
                            FillBox(.qtxtLeaveGrp14, qlstbx13, 2)
                            FillBox(.qtxtLeaveGrp15, qlstbx14, 2)
                            FillBox(.qtxtLeaveGrp16, qlstbx15, 2)
                            FillBox(.qtxtLeaveGrp17, qlstbx16, 2)
                            FillBox(.qtxtLeaveGrp18, qlstbx17, 2)
                            FillBox(.qtxtLeaveGrp19, qlstbx18, 2)
                            FillBox(.qtxtLeaveGrp20, qlstbx19, 2)
                    End Select
                End With
            ' ABT500 has two groups of twenty two-character boxes: leave groups and absence
            ' reasons. Both map qlstbx0 to box 1 through qlstbx19 to box 20.
            Case "abt500"
                ' ABT500 has two twenty-box labels, so leave groups and absence reasons are filled
                ' in separate Submits. Each Submit rewrites only the group named by strMFType.
                With _frmReport.ABT500
                    Select Case strMFType
                        Case "leave group"
                            FillBox(.qtxtLeaveGrp1, qlstbx0, 2)
                            FillBox(.qtxtLeaveGrp2, qlstbx1, 2)
                            FillBox(.qtxtLeaveGrp3, qlstbx2, 2)
                            FillBox(.qtxtLeaveGrp4, qlstbx3, 2)
                            FillBox(.qtxtLeaveGrp5, qlstbx4, 2)
                            FillBox(.qtxtLeaveGrp6, qlstbx5, 2)
                            FillBox(.qtxtLeaveGrp7, qlstbx6, 2)
                            FillBox(.qtxtLeaveGrp8, qlstbx7, 2)
                            FillBox(.qtxtLeaveGrp9, qlstbx8, 2)
                            FillBox(.qtxtLeaveGrp10, qlstbx9, 2)
                            FillBox(.qtxtLeaveGrp11, qlstbx10, 2)
                            FillBox(.qtxtLeaveGrp12, qlstbx11, 2)
                            FillBox(.qtxtLeaveGrp13, qlstbx12, 2)
                            FillBox(.qtxtLeaveGrp14, qlstbx13, 2)
                            FillBox(.qtxtLeaveGrp15, qlstbx14, 2)
                            FillBox(.qtxtLeaveGrp16, qlstbx15, 2)
                            FillBox(.qtxtLeaveGrp17, qlstbx16, 2)
                            FillBox(.qtxtLeaveGrp18, qlstbx17, 2)
                            FillBox(.qtxtLeaveGrp19, qlstbx18, 2)
                            FillBox(.qtxtLeaveGrp20, qlstbx19, 2)
                        ' The absence reason boxes are named qtxtAR1 to qtxtAR20 and use length 2,
                        ' like the leave group boxes above. qtxtAR13 takes qlstbx12.
                        Case "absence reason"
                            FillBox(.qtxtAR1, qlstbx0, 2)
                            FillBox(.qtxtAR2, qlstbx1, 2)
                            FillBox(.qtxtAR3, qlstbx2, 2)
                            FillBox(.qtxtAR4, qlstbx3, 2)
                            FillBox(.qtxtAR5, qlstbx4, 2)
                            FillBox(.qtxtAR6, qlstbx5, 2)
                            FillBox(.qtxtAR7, qlstbx6, 2)
                            FillBox(.qtxtAR8, qlstbx7, 2)
                            FillBox(.qtxtAR9, qlstbx8, 2)
                            FillBox(.qtxtAR10, qlstbx9, 2)
                            FillBox(.qtxtAR11, qlstbx10, 2)
                            FillBox(.qtxtAR12, qlstbx11, 2)
                            FillBox(.qtxtAR13, qlstbx12, 2)
                            FillBox(.qtxtAR14, qlstbx13, 2)
                            FillBox(.qtxtAR15, qlstbx14, 2)
                            FillBox(.qtxtAR16, qlstbx15, 2)
                            FillBox(.qtxtAR17, qlstbx16, 2)
                            FillBox(.qtxtAR18, qlstbx17, 2)
                            FillBox(.qtxtAR19, qlstbx18, 2)
                            FillBox(.qtxtAR20, qlstbx19, 2)
                    End Select
                End With
            ' PTA200 fills its twelve pay schedule boxes whatever strMFType holds, so every label
            ' reaches the same boxes. Picks in qlstbx12 and later are dropped.
            Case "pta200"
                ' _frmReport.PTA200 is read once by the With, and the body holds only the twelve
                ' calls. This is the one report branch whose With contains no inner Select.
                With _frmReport.PTA200
                    'no case select because db name is dynamic and strMFType is diff for each paysched
                    FillBox(.qtxtPaySched1, qlstbx0, 6)
                    ' Box n takes list n - 1 at length 6, so qtxtPaySched12 takes qlstbx11.
                    FillBox(.qtxtPaySched2, qlstbx1, 6)
                    FillBox(.qtxtPaySched3, qlstbx2, 6)
                    FillBox(.qtxtPaySched4, qlstbx3, 6)
                    FillBox(.qtxtPaySched5, qlstbx4, 6)
                    FillBox(.qtxtPaySched6, qlstbx5, 6)
                    FillBox(.qtxtPaySched7, qlstbx6, 6)
                    FillBox(.qtxtPaySched8, qlstbx7, 6)
                    FillBox(.qtxtPaySched9, qlstbx8, 6)
                    FillBox(.qtxtPaySched10, qlstbx9, 6)
                    FillBox(.qtxtPaySched11, qlstbx10, 6)
                    FillBox(.qtxtPaySched12, qlstbx11, 6)
                End With
            ' PY1011 takes five pay codes of two characters. qlstbx5 and later are not read.
            Case "py1011"
                ' The inner Select has no Case Else, so any label other than "pay code", such as
                ' "pay type", leaves PY1011 unchanged.
                With _frmReport.PY1011
                    Select Case strMFType
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                    End Select
                End With
            ' PRTSUB groups differ in size. Control group, pay schedule and Sta Ded take twelve
            ' boxes. Ret system, salary schedule, pay code, bargaining unit and Emp Type take
            ' fifteen. Pay type takes sixteen. The labels ending in 2 fill one separate box each.
            Case "prtsub"
                ' PRTSUB accepts twelve labels. Nine map a numbered run of boxes starting from
                ' qlstbx0. The three labels ending in 2 each map a single unnumbered box from
                ' qlstbx0.
                With _frmReport.PRTSUB
                    Select Case strMFType
                        ' The control group boxes take qlstbx0 to qlstbx11 at length 4. PAY833 and
                        ' the PCN branches take ten for the same label.
                        Case "control group"
                            FillBox(.qtxtControlGroup1, qlstbx0, 4)
                            FillBox(.qtxtControlGroup2, qlstbx1, 4)
                            FillBox(.qtxtControlGroup3, qlstbx2, 4)
                            FillBox(.qtxtControlGroup4, qlstbx3, 4)
                            FillBox(.qtxtControlGroup5, qlstbx4, 4)
                            FillBox(.qtxtControlGroup6, qlstbx5, 4)
                            FillBox(.qtxtControlGroup7, qlstbx6, 4)
                            FillBox(.qtxtControlGroup8, qlstbx7, 4)
                            FillBox(.qtxtControlGroup9, qlstbx8, 4)
                            FillBox(.qtxtControlGroup10, qlstbx9, 4)
                            FillBox(.qtxtControlGroup11, qlstbx10, 4)
                            FillBox(.qtxtControlGroup12, qlstbx11, 4)
                        ' "ret system" reads fifteen lists here. PAYSUB, PAY500, PAYSHC and BENSUB
                        ' take five for the same label, all at length 2.
                        Case "ret system"
                            FillBox(.qtxtRetSys1, qlstbx0, 2)
                            FillBox(.qtxtRetSys2, qlstbx1, 2)
                            FillBox(.qtxtRetSys3, qlstbx2, 2)
                            FillBox(.qtxtRetSys4, qlstbx3, 2)
                            FillBox(.qtxtRetSys5, qlstbx4, 2)
                            FillBox(.qtxtRetSys6, qlstbx5, 2)
                            FillBox(.qtxtRetSys7, qlstbx6, 2)
                            FillBox(.qtxtRetSys8, qlstbx7, 2)
                            FillBox(.qtxtRetSys9, qlstbx8, 2)
                            FillBox(.qtxtRetSys10, qlstbx9, 2)
                            FillBox(.qtxtRetSys11, qlstbx10, 2)
                            FillBox(.qtxtRetSys12, qlstbx11, 2)
                            FillBox(.qtxtRetSys13, qlstbx12, 2)
                            FillBox(.qtxtRetSys14, qlstbx13, 2)
                            FillBox(.qtxtRetSys15, qlstbx14, 2)
                        ' The salary schedule boxes here are qtxtSalSched1 to qtxtSalSched15.
                        ' Fifteen is the largest count for this label in Submit.
                        Case "salary schedule"
                            FillBox(.qtxtSalSched1, qlstbx0, 2)
                            FillBox(.qtxtSalSched2, qlstbx1, 2)
                            FillBox(.qtxtSalSched3, qlstbx2, 2)
                            FillBox(.qtxtSalSched4, qlstbx3, 2)
                            FillBox(.qtxtSalSched5, qlstbx4, 2)
                            FillBox(.qtxtSalSched6, qlstbx5, 2)
                            FillBox(.qtxtSalSched7, qlstbx6, 2)
                            FillBox(.qtxtSalSched8, qlstbx7, 2)
                            FillBox(.qtxtSalSched9, qlstbx8, 2)
                            FillBox(.qtxtSalSched10, qlstbx9, 2)
                            FillBox(.qtxtSalSched11, qlstbx10, 2)
                            FillBox(.qtxtSalSched12, qlstbx11, 2)
                            FillBox(.qtxtSalSched13, qlstbx12, 2)
                            FillBox(.qtxtSalSched14, qlstbx13, 2)
                            FillBox(.qtxtSalSched15, qlstbx14, 2)
                        ' There are sixteen pay type boxes, the same count ACA100 uses, and
                        ' qtxtPayType16 takes qlstbx15.
                        Case "pay type"
                            FillBox(.qtxtPayType1, qlstbx0, 4)
                            FillBox(.qtxtPayType2, qlstbx1, 4)
                            FillBox(.qtxtPayType3, qlstbx2, 4)
                            FillBox(.qtxtPayType4, qlstbx3, 4)
                            FillBox(.qtxtPayType5, qlstbx4, 4)
                            FillBox(.qtxtPayType6, qlstbx5, 4)
                            FillBox(.qtxtPayType7, qlstbx6, 4)
                            FillBox(.qtxtPayType8, qlstbx7, 4)
                            FillBox(.qtxtPayType9, qlstbx8, 4)
                            FillBox(.qtxtPayType10, qlstbx9, 4)
                            FillBox(.qtxtPayType11, qlstbx10, 4)
                            FillBox(.qtxtPayType12, qlstbx11, 4)
                            FillBox(.qtxtPayType13, qlstbx12, 4)
                            FillBox(.qtxtPayType14, qlstbx13, 4)
                            FillBox(.qtxtPayType15, qlstbx14, 4)
                            FillBox(.qtxtPayType16, qlstbx15, 4)
                        ' This label is spelled "pay typ2", without the e. A caller sending "pay
                        ' type2" falls through here and fills nothing. Only the first pick is
                        ' copied, into qtxtPLPayType.
                        Case "pay typ2"
                            FillBox(.qtxtPLPayType, qlstbx0, 4)
                        ' Fifteen pay codes at length 2, the same count and length as the ACA100
                        ' pay code group.
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                            FillBox(.qtxtPayCode11, qlstbx10, 2)
                            FillBox(.qtxtPayCode12, qlstbx11, 2)
                            FillBox(.qtxtPayCode13, qlstbx12, 2)
                            FillBox(.qtxtPayCode14, qlstbx13, 2)
                            FillBox(.qtxtPayCode15, qlstbx14, 2)
                        ' Twelve numbered pay schedule boxes at length 6. "pay schedule2" below
                        ' writes a different box, so filling one group leaves the other as it was.
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                            FillBox(.qtxtPaySched6, qlstbx5, 6)
                            FillBox(.qtxtPaySched7, qlstbx6, 6)
                            FillBox(.qtxtPaySched8, qlstbx7, 6)
                            FillBox(.qtxtPaySched9, qlstbx8, 6)
                            FillBox(.qtxtPaySched10, qlstbx9, 6)
                            FillBox(.qtxtPaySched11, qlstbx10, 6)
                            FillBox(.qtxtPaySched12, qlstbx11, 6)
                        ' "pay schedule2" fills the single qtxtPaySchedule box, apart from the
                        ' twelve numbered pay schedule boxes above.
                        Case "pay schedule2"
                            FillBox(.qtxtPaySchedule, qlstbx0, 6)
                        ' Sta Ded takes twelve boxes at length 6 here, matching ACA100. PAY9SB
                        ' takes one for the same label.
                        Case "Sta Ded"
                            FillBox(.qtxtStaDed1, qlstbx0, 6)
                            FillBox(.qtxtStaDed2, qlstbx1, 6)
                            FillBox(.qtxtStaDed3, qlstbx2, 6)
                            FillBox(.qtxtStaDed4, qlstbx3, 6)
                            FillBox(.qtxtStaDed5, qlstbx4, 6)
                            FillBox(.qtxtStaDed6, qlstbx5, 6)
                            FillBox(.qtxtStaDed7, qlstbx6, 6)
                            FillBox(.qtxtStaDed8, qlstbx7, 6)
                            FillBox(.qtxtStaDed9, qlstbx8, 6)
                            FillBox(.qtxtStaDed10, qlstbx9, 6)
                            FillBox(.qtxtStaDed11, qlstbx10, 6)
                            FillBox(.qtxtStaDed12, qlstbx11, 6)
                        ' "Sta Ded2" fills the single profile box with the first pick at six
                        ' characters. The numbered Sta Ded boxes stay as they were.
                        Case "Sta Ded2"
                            FillBox(.qtxtStaDedProfile, qlstbx0, 6)
                        ' Boxes qtxtBU1 to qtxtBU15 at length 2. qtxtBU10 takes qlstbx9.
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                            FillBox(.qtxtBU6, qlstbx5, 2)
                            FillBox(.qtxtBU7, qlstbx6, 2)
                            FillBox(.qtxtBU8, qlstbx7, 2)
                            FillBox(.qtxtBU9, qlstbx8, 2)
                            FillBox(.qtxtBU10, qlstbx9, 2)
                            FillBox(.qtxtBU11, qlstbx10, 2)
                            FillBox(.qtxtBU12, qlstbx11, 2)
                            FillBox(.qtxtBU13, qlstbx12, 2)
                            FillBox(.qtxtBU14, qlstbx13, 2)
                            FillBox(.qtxtBU15, qlstbx14, 2)
                        ' Emp Type here reads fifteen lists, five more than the user-control Emp
                        ' Type group. The box names match ACA100's Emp Type group.
                        Case "Emp Type"
                            FillBox(.qtxtEmpType1, qlstbx0, 2)
                            FillBox(.qtxtEmpType2, qlstbx1, 2)
                            FillBox(.qtxtEmpType3, qlstbx2, 2)
                            FillBox(.qtxtEmpType4, qlstbx3, 2)
                            FillBox(.qtxtEmpType5, qlstbx4, 2)
                            FillBox(.qtxtEmpType6, qlstbx5, 2)
                            FillBox(.qtxtEmpType7, qlstbx6, 2)
                            FillBox(.qtxtEmpType8, qlstbx7, 2)
                            FillBox(.qtxtEmpType9, qlstbx8, 2)
                            FillBox(.qtxtEmpType10, qlstbx9, 2)
                            FillBox(.qtxtEmpType11, qlstbx10, 2)
                            FillBox(.qtxtEmpType12, qlstbx11, 2)
                            FillBox(.qtxtEmpType13, qlstbx12, 2)
                            FillBox(.qtxtEmpType14, qlstbx13, 2)
                            FillBox(.qtxtEmpType15, qlstbx14, 2)
                    End Select
                End With
            ' PECLML has one control group box, filled from the first list with length 2.
            Case "peclml"
                ' This length of 2 is the only control group length in Submit other than 4. Any
                ' label other than "control group" leaves PECLML unchanged.
                With _frmReport.PECLML
                    Select Case strMFType
                        Case "control group"
                            FillBox(.qtxtControlGroup, qlstbx0, 2)
                    End Select
                End With
            ' PAYUIL takes twenty bargaining units but only eight deductions. For deductions,
            ' qlstbx8 and later are not read.
            Case "payuil"
                ' Each PAYUIL label writes only its own boxes, so bargaining units and deductions
                ' are filled in separate Submits.
                With _frmReport.PAYUIL
                    Select Case strMFType
                        ' qtxtBU1 to qtxtBU20 take qlstbx0 to qlstbx19. This is the largest
                        ' bargaining unit group in Submit.
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                            FillBox(.qtxtBU6, qlstbx5, 2)
                            FillBox(.qtxtBU7, qlstbx6, 2)
                            FillBox(.qtxtBU8, qlstbx7, 2)
                            FillBox(.qtxtBU9, qlstbx8, 2)
                            FillBox(.qtxtBU10, qlstbx9, 2)
                            FillBox(.qtxtBU11, qlstbx10, 2)
                            FillBox(.qtxtBU12, qlstbx11, 2)
                            FillBox(.qtxtBU13, qlstbx12, 2)
                            FillBox(.qtxtBU14, qlstbx13, 2)
                            FillBox(.qtxtBU15, qlstbx14, 2)
                            FillBox(.qtxtBU16, qlstbx15, 2)
                            FillBox(.qtxtBU17, qlstbx16, 2)
                            FillBox(.qtxtBU18, qlstbx17, 2)
                            FillBox(.qtxtBU19, qlstbx18, 2)
                            FillBox(.qtxtBU20, qlstbx19, 2)
                        ' The deduction boxes are passed length 4, like every other deductions
                        ' group. qtxtDeduction8 takes qlstbx7, the last list read here.
                        Case "deductions"
                            FillBox(.qtxtDeduction1, qlstbx0, 4)
                            FillBox(.qtxtDeduction2, qlstbx1, 4)
                            FillBox(.qtxtDeduction3, qlstbx2, 4)
                            FillBox(.qtxtDeduction4, qlstbx3, 4)
                            FillBox(.qtxtDeduction5, qlstbx4, 4)
                            FillBox(.qtxtDeduction6, qlstbx5, 4)
                            FillBox(.qtxtDeduction7, qlstbx6, 4)
                            FillBox(.qtxtDeduction8, qlstbx7, 4)
                    End Select
                End With
            ' PAY9SB has a single box per label. Only the first pick is copied, whether Sta Ded at
            ' six characters or pay type at four.
            Case "pay9sb"
                ' PAY9SB's pay type box is named qtxtBxPayType1, not qtxtPayType1. A block copied
                ' from PRTSUB or ACA100 would need that member renamed.
                With _frmReport.PAY9SB
                    Select Case strMFType
                        Case "Sta Ded"
                            FillBox(.qtxtStaDed1, qlstbx0, 6)
                        Case "pay type"
                            FillBox(.qtxtBxPayType1, qlstbx0, 4)
                    End Select
                End With
            ' ACA100 groups have different sizes: pay type sixteen, "pay type2" twenty, the
            ' exclude ranges ten pairs, pay code and bargaining unit and Emp Type fifteen, pay
            ' schedule and Sta Ded twelve.
            Case "aca100"
                ' ACA100 accepts eight labels. Three of them, "pay type", "pay type2" and "pay
                ' type exclude", all take pay type codes at length 4 but write different boxes.
                With _frmReport.ACA100
                    Select Case strMFType
                        ' Box n takes list n - 1, up to qtxtPayType16 from qlstbx15, as on PRTSUB.
                        Case "pay type"
                            FillBox(.qtxtPayType1, qlstbx0, 4)
                            FillBox(.qtxtPayType2, qlstbx1, 4)
                            FillBox(.qtxtPayType3, qlstbx2, 4)
                            FillBox(.qtxtPayType4, qlstbx3, 4)
                            FillBox(.qtxtPayType5, qlstbx4, 4)
                            FillBox(.qtxtPayType6, qlstbx5, 4)
                            FillBox(.qtxtPayType7, qlstbx6, 4)
                            FillBox(.qtxtPayType8, qlstbx7, 4)
                            FillBox(.qtxtPayType9, qlstbx8, 4)
                            FillBox(.qtxtPayType10, qlstbx9, 4)
                            FillBox(.qtxtPayType11, qlstbx10, 4)
                            FillBox(.qtxtPayType12, qlstbx11, 4)
                            FillBox(.qtxtPayType13, qlstbx12, 4)
                            FillBox(.qtxtPayType14, qlstbx13, 4)
                            FillBox(.qtxtPayType15, qlstbx14, 4)
                            FillBox(.qtxtPayType16, qlstbx15, 4)
                        ' "pay type2" fills the PayTypeExc boxes, and "pay type exclude" below
                        ' fills the From/To range boxes. The label-to-box pairing is as written
                        ' and must match what the report expects for each label.
                        Case "pay type2"
                            FillBox(.qtxtPayTypeExc1, qlstbx0, 4)
                            FillBox(.qtxtPayTypeExc2, qlstbx1, 4)
                            FillBox(.qtxtPayTypeExc3, qlstbx2, 4)
                            FillBox(.qtxtPayTypeExc4, qlstbx3, 4)
                            FillBox(.qtxtPayTypeExc5, qlstbx4, 4)
                            FillBox(.qtxtPayTypeExc6, qlstbx5, 4)
                            FillBox(.qtxtPayTypeExc7, qlstbx6, 4)
                            FillBox(.qtxtPayTypeExc8, qlstbx7, 4)
                            FillBox(.qtxtPayTypeExc9, qlstbx8, 4)
                            FillBox(.qtxtPayTypeExc10, qlstbx9, 4)
                            FillBox(.qtxtPayTypeExc11, qlstbx10, 4)
                            FillBox(.qtxtPayTypeExc12, qlstbx11, 4)
                            FillBox(.qtxtPayTypeExc13, qlstbx12, 4)
                            FillBox(.qtxtPayTypeExc14, qlstbx13, 4)
                            FillBox(.qtxtPayTypeExc15, qlstbx14, 4)
                            FillBox(.qtxtPayTypeExc16, qlstbx15, 4)
                            FillBox(.qtxtPayTypeExc17, qlstbx16, 4)
                            FillBox(.qtxtPayTypeExc18, qlstbx17, 4)
                            FillBox(.qtxtPayTypeExc19, qlstbx18, 4)
                            FillBox(.qtxtPayTypeExc20, qlstbx19, 4)
                        ' The range boxes interleave. Even lists go to a From box and odd lists to
                        ' a To box, so list k lands in pair k \ 2 + 1. For example, qlstbx4 goes
                        ' to PayTypeRangeFrom3 and qlstbx5 to PayTypeRangeTo3. The order of picks
                        ' therefore decides which code is a From and which a To.
                        Case "pay type exclude"
                            FillBox(.qtxtPayTypeRangeFrom1, qlstbx0, 4)
                            FillBox(.qtxtPayTypeRangeTo1, qlstbx1, 4)
                            FillBox(.qtxtPayTypeRangeFrom2, qlstbx2, 4)
                            FillBox(.qtxtPayTypeRangeTo2, qlstbx3, 4)
                            FillBox(.qtxtPayTypeRangeFrom3, qlstbx4, 4)
                            FillBox(.qtxtPayTypeRangeTo3, qlstbx5, 4)
                            FillBox(.qtxtPayTypeRangeFrom4, qlstbx6, 4)
                            FillBox(.qtxtPayTypeRangeTo4, qlstbx7, 4)
                            FillBox(.qtxtPayTypeRangeFrom5, qlstbx8, 4)
                            FillBox(.qtxtPayTypeRangeTo5, qlstbx9, 4)
                            FillBox(.qtxtPayTypeRangeFrom6, qlstbx10, 4)
                            FillBox(.qtxtPayTypeRangeTo6, qlstbx11, 4)
                            FillBox(.qtxtPayTypeRangeFrom7, qlstbx12, 4)
                            FillBox(.qtxtPayTypeRangeTo7, qlstbx13, 4)
                            FillBox(.qtxtPayTypeRangeFrom8, qlstbx14, 4)
                            FillBox(.qtxtPayTypeRangeTo8, qlstbx15, 4)
                            FillBox(.qtxtPayTypeRangeFrom9, qlstbx16, 4)
                            FillBox(.qtxtPayTypeRangeTo9, qlstbx17, 4)
                            FillBox(.qtxtPayTypeRangeFrom10, qlstbx18, 4)
                            FillBox(.qtxtPayTypeRangeTo10, qlstbx19, 4)
                        ' Fifteen pay code boxes, from qtxtPayCode1 to qtxtPayCode15, at length 2.
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                            FillBox(.qtxtPayCode11, qlstbx10, 2)
                            FillBox(.qtxtPayCode12, qlstbx11, 2)
                            FillBox(.qtxtPayCode13, qlstbx12, 2)
                            FillBox(.qtxtPayCode14, qlstbx13, 2)
                            FillBox(.qtxtPayCode15, qlstbx14, 2)
                        ' Twelve pay schedule boxes at length 6. qtxtPaySched7 takes qlstbx6.
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                            FillBox(.qtxtPaySched6, qlstbx5, 6)
                            FillBox(.qtxtPaySched7, qlstbx6, 6)
                            FillBox(.qtxtPaySched8, qlstbx7, 6)
                            FillBox(.qtxtPaySched9, qlstbx8, 6)
                            FillBox(.qtxtPaySched10, qlstbx9, 6)
                            FillBox(.qtxtPaySched11, qlstbx10, 6)
                            FillBox(.qtxtPaySched12, qlstbx11, 6)
                        ' Twelve Sta Ded boxes at length 6. qtxtStaDed12 takes qlstbx11.
                        Case "Sta Ded"
                            FillBox(.qtxtStaDed1, qlstbx0, 6)
                            FillBox(.qtxtStaDed2, qlstbx1, 6)
                            FillBox(.qtxtStaDed3, qlstbx2, 6)
                            FillBox(.qtxtStaDed4, qlstbx3, 6)
                            FillBox(.qtxtStaDed5, qlstbx4, 6)
                            FillBox(.qtxtStaDed6, qlstbx5, 6)
                            FillBox(.qtxtStaDed7, qlstbx6, 6)
                            FillBox(.qtxtStaDed8, qlstbx7, 6)
                            FillBox(.qtxtStaDed9, qlstbx8, 6)
                            FillBox(.qtxtStaDed10, qlstbx9, 6)
                            FillBox(.qtxtStaDed11, qlstbx10, 6)
                            FillBox(.qtxtStaDed12, qlstbx11, 6)
                        ' Fifteen bargaining units. qtxtBU15 takes qlstbx14.
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                            FillBox(.qtxtBU6, qlstbx5, 2)
                            FillBox(.qtxtBU7, qlstbx6, 2)
                            FillBox(.qtxtBU8, qlstbx7, 2)
                            FillBox(.qtxtBU9, qlstbx8, 2)
                            FillBox(.qtxtBU10, qlstbx9, 2)
                            FillBox(.qtxtBU11, qlstbx10, 2)
                            FillBox(.qtxtBU12, qlstbx11, 2)
                            FillBox(.qtxtBU13, qlstbx12, 2)
                            FillBox(.qtxtBU14, qlstbx13, 2)
                            FillBox(.qtxtBU15, qlstbx14, 2)
                        ' Fifteen employee types, with the same names and count as PRTSUB's Emp
                        ' Type group.
                        Case "Emp Type"
                            FillBox(.qtxtEmpType1, qlstbx0, 2)
                            FillBox(.qtxtEmpType2, qlstbx1, 2)
                            FillBox(.qtxtEmpType3, qlstbx2, 2)
                            FillBox(.qtxtEmpType4, qlstbx3, 2)
                            FillBox(.qtxtEmpType5, qlstbx4, 2)
                            FillBox(.qtxtEmpType6, qlstbx5, 2)
                            FillBox(.qtxtEmpType7, qlstbx6, 2)
                            FillBox(.qtxtEmpType8, qlstbx7, 2)
                            FillBox(.qtxtEmpType9, qlstbx8, 2)
                            FillBox(.qtxtEmpType10, qlstbx9, 2)
                            FillBox(.qtxtEmpType11, qlstbx10, 2)
                            FillBox(.qtxtEmpType12, qlstbx11, 2)
                            FillBox(.qtxtEmpType13, qlstbx12, 2)
                            FillBox(.qtxtEmpType14, qlstbx13, 2)
                            FillBox(.qtxtEmpType15, qlstbx14, 2)
                    End Select
                End With
            ' PAYSUB uses Bx controls numbered from 0, so the suffix equals the list index: BxCG3
            ' takes qlstbx3. Most groups take five boxes. Pay type and comment type take ten.
            Case "paysub"
                ' There is no With here, and each call names frmReport.PAYSUB1 in full. This
                ' branch and those after it through DEDCSB reach their reports through frmReport.
                ' The branches above, and those from DEDCSD on, go through _frmReport.
                Select Case strMFType
                    Case "control group"
                        ' The suffix equals the list index here: BxCG0 takes qlstbx0 and BxCG4
                        ' takes qlstbx4. Picks in qlstbx5 and later are not read for control
                        ' groups.
                        FillBox(frmReport.PAYSUB1.BxCG0, qlstbx0, 4)
                        FillBox(frmReport.PAYSUB1.BxCG1, qlstbx1, 4)
                        FillBox(frmReport.PAYSUB1.BxCG2, qlstbx2, 4)
                        FillBox(frmReport.PAYSUB1.BxCG3, qlstbx3, 4)
                        FillBox(frmReport.PAYSUB1.BxCG4, qlstbx4, 4)
                    ' Pay codes here are two characters. Only qlstbx0 to qlstbx4 are read.
                    Case "pay code"
                        FillBox(frmReport.PAYSUB1.BxPC0, qlstbx0, 2)
                        FillBox(frmReport.PAYSUB1.BxPC1, qlstbx1, 2)
                        FillBox(frmReport.PAYSUB1.BxPC2, qlstbx2, 2)
                        FillBox(frmReport.PAYSUB1.BxPC3, qlstbx3, 2)
                        FillBox(frmReport.PAYSUB1.BxPC4, qlstbx4, 2)
                    ' Pay location boxes BxPL0 to BxPL4, at length 4.
                    Case "pay location"
                        FillBox(frmReport.PAYSUB1.BxPL0, qlstbx0, 4)
                        FillBox(frmReport.PAYSUB1.BxPL1, qlstbx1, 4)
                        FillBox(frmReport.PAYSUB1.BxPL2, qlstbx2, 4)
                        FillBox(frmReport.PAYSUB1.BxPL3, qlstbx3, 4)
                        FillBox(frmReport.PAYSUB1.BxPL4, qlstbx4, 4)
                    ' Ret system boxes BxRS0 to BxRS4, at length 2.
                    Case "ret system"
                        FillBox(frmReport.PAYSUB1.BxRS0, qlstbx0, 2)
                        FillBox(frmReport.PAYSUB1.BxRS1, qlstbx1, 2)
                        FillBox(frmReport.PAYSUB1.BxRS2, qlstbx2, 2)
                        FillBox(frmReport.PAYSUB1.BxRS3, qlstbx3, 2)
                        FillBox(frmReport.PAYSUB1.BxRS4, qlstbx4, 2)
                    ' Ten pay type boxes, BxPT0 to BxPT9, at length 4. BxPT9 takes qlstbx9.
                    Case "pay type"
                        FillBox(frmReport.PAYSUB1.BxPT0, qlstbx0, 4)
                        FillBox(frmReport.PAYSUB1.BxPT1, qlstbx1, 4)
                        FillBox(frmReport.PAYSUB1.BxPT2, qlstbx2, 4)
                        FillBox(frmReport.PAYSUB1.BxPT3, qlstbx3, 4)
                        FillBox(frmReport.PAYSUB1.BxPT4, qlstbx4, 4)
                        FillBox(frmReport.PAYSUB1.BxPT5, qlstbx5, 4)
                        FillBox(frmReport.PAYSUB1.BxPT6, qlstbx6, 4)
                        FillBox(frmReport.PAYSUB1.BxPT7, qlstbx7, 4)
                        FillBox(frmReport.PAYSUB1.BxPT8, qlstbx8, 4)
                        FillBox(frmReport.PAYSUB1.BxPT9, qlstbx9, 4)
                    ' Comment types are two characters across ten zero-based boxes.
                    Case "comment type"
                        FillBox(frmReport.PAYSUB1.BxCT0, qlstbx0, 2)
                        FillBox(frmReport.PAYSUB1.BxCT1, qlstbx1, 2)
                        FillBox(frmReport.PAYSUB1.BxCT2, qlstbx2, 2)
                        FillBox(frmReport.PAYSUB1.BxCT3, qlstbx3, 2)
                        FillBox(frmReport.PAYSUB1.BxCT4, qlstbx4, 2)
                        FillBox(frmReport.PAYSUB1.BxCT5, qlstbx5, 2)
                        FillBox(frmReport.PAYSUB1.BxCT6, qlstbx6, 2)
                        FillBox(frmReport.PAYSUB1.BxCT7, qlstbx7, 2)
                        FillBox(frmReport.PAYSUB1.BxCT8, qlstbx8, 2)
                        FillBox(frmReport.PAYSUB1.BxCT9, qlstbx9, 2)
                End Select
            ' PAY500 repeats the PAYSUB layout for control group, pay code, pay location and ret
            ' system, five zero-based boxes each. It has no pay type or comment type group, so
            ' those labels fill nothing here.
            Case "pay500"
                ' The member names follow PAYSUB (BxCG, BxPC, BxPL, BxRS), but every call names
                ' frmReport.PAY500, so the two reports are written independently.
                Select Case strMFType
                    Case "control group"
                        FillBox(frmReport.PAY500.BxCG0, qlstbx0, 4)
                        FillBox(frmReport.PAY500.BxCG1, qlstbx1, 4)
                        FillBox(frmReport.PAY500.BxCG2, qlstbx2, 4)
                        FillBox(frmReport.PAY500.BxCG3, qlstbx3, 4)
                        FillBox(frmReport.PAY500.BxCG4, qlstbx4, 4)
                    Case "pay code"
                        FillBox(frmReport.PAY500.BxPC0, qlstbx0, 2)
                        FillBox(frmReport.PAY500.BxPC1, qlstbx1, 2)
                        FillBox(frmReport.PAY500.BxPC2, qlstbx2, 2)
                        FillBox(frmReport.PAY500.BxPC3, qlstbx3, 2)
                        FillBox(frmReport.PAY500.BxPC4, qlstbx4, 2)
                    Case "pay location"
                        FillBox(frmReport.PAY500.BxPL0, qlstbx0, 4)
                        FillBox(frmReport.PAY500.BxPL1, qlstbx1, 4)
                        FillBox(frmReport.PAY500.BxPL2, qlstbx2, 4)
                        FillBox(frmReport.PAY500.BxPL3, qlstbx3, 4)
                        FillBox(frmReport.PAY500.BxPL4, qlstbx4, 4)
                    Case "ret system"
                        FillBox(frmReport.PAY500.BxRS0, qlstbx0, 2)
                        FillBox(frmReport.PAY500.BxRS1, qlstbx1, 2)
                        FillBox(frmReport.PAY500.BxRS2, qlstbx2, 2)
                        FillBox(frmReport.PAY500.BxRS3, qlstbx3, 2)
                        FillBox(frmReport.PAY500.BxRS4, qlstbx4, 2)
                End Select
            ' PAYSHC matches PAYSUB except that it has no comment type group. Pay type takes ten
            ' boxes.
            Case "payshc"
                ' PAYSHC uses the same Bx member names and counts as PAYSUB for its five labels.
                Select Case strMFType
                    Case "control group"
                        FillBox(frmReport.PAYSHC.BxCG0, qlstbx0, 4)
                        FillBox(frmReport.PAYSHC.BxCG1, qlstbx1, 4)
                        FillBox(frmReport.PAYSHC.BxCG2, qlstbx2, 4)
                        FillBox(frmReport.PAYSHC.BxCG3, qlstbx3, 4)
                        FillBox(frmReport.PAYSHC.BxCG4, qlstbx4, 4)
                    Case "pay code"
                        FillBox(frmReport.PAYSHC.BxPC0, qlstbx0, 2)
                        FillBox(frmReport.PAYSHC.BxPC1, qlstbx1, 2)
                        FillBox(frmReport.PAYSHC.BxPC2, qlstbx2, 2)
                        FillBox(frmReport.PAYSHC.BxPC3, qlstbx3, 2)
                        FillBox(frmReport.PAYSHC.BxPC4, qlstbx4, 2)
                    Case "pay location"
                        FillBox(frmReport.PAYSHC.BxPL0, qlstbx0, 4)
                        FillBox(frmReport.PAYSHC.BxPL1, qlstbx1, 4)
                        FillBox(frmReport.PAYSHC.BxPL2, qlstbx2, 4)
                        FillBox(frmReport.PAYSHC.BxPL3, qlstbx3, 4)
                        FillBox(frmReport.PAYSHC.BxPL4, qlstbx4, 4)
                    Case "ret system"
                        FillBox(frmReport.PAYSHC.BxRS0, qlstbx0, 2)
                        FillBox(frmReport.PAYSHC.BxRS1, qlstbx1, 2)
                        FillBox(frmReport.PAYSHC.BxRS2, qlstbx2, 2)
                        FillBox(frmReport.PAYSHC.BxRS3, qlstbx3, 2)
                        FillBox(frmReport.PAYSHC.BxRS4, qlstbx4, 2)
                    ' Ten pay type boxes, BxPT0 to BxPT9 at length 4, as on PAYSUB.
                    Case "pay type"
                        FillBox(frmReport.PAYSHC.BxPT0, qlstbx0, 4)
                        FillBox(frmReport.PAYSHC.BxPT1, qlstbx1, 4)
                        FillBox(frmReport.PAYSHC.BxPT2, qlstbx2, 4)
                        FillBox(frmReport.PAYSHC.BxPT3, qlstbx3, 4)
                        FillBox(frmReport.PAYSHC.BxPT4, qlstbx4, 4)
                        FillBox(frmReport.PAYSHC.BxPT5, qlstbx5, 4)
                        FillBox(frmReport.PAYSHC.BxPT6, qlstbx6, 4)
                        FillBox(frmReport.PAYSHC.BxPT7, qlstbx7, 4)
                        FillBox(frmReport.PAYSHC.BxPT8, qlstbx8, 4)
                        FillBox(frmReport.PAYSHC.BxPT9, qlstbx9, 4)
                End Select
            ' PAY800 takes five pay codes, nine codes for each of the three pay lines, and six
            ' selections, all two characters. For the pay lines, qlstbx9 and later are dropped.
            Case "pay800"
                ' Unlike PAYSUB, this branch uses a With on frmReport.PAY800, so the report member
                ' is read once before the label is checked.
                With frmReport.PAY800
                    Select Case strMFType
                        ' Five pay codes at length 2. qtxtPayCode5 takes qlstbx4.
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                        ' Each pay line label fills only its own nine boxes. Filling all three
                        ' lines takes three separate openings of the dialog.
                        Case "pay line 1"
                            FillBox(.qtxtFirstline1, qlstbx0, 2)
                            FillBox(.qtxtFirstline2, qlstbx1, 2)
                            FillBox(.qtxtFirstline3, qlstbx2, 2)
                            FillBox(.qtxtFirstline4, qlstbx3, 2)
                            FillBox(.qtxtFirstline5, qlstbx4, 2)
                            FillBox(.qtxtFirstline6, qlstbx5, 2)
                            FillBox(.qtxtFirstline7, qlstbx6, 2)
                            FillBox(.qtxtFirstline8, qlstbx7, 2)
                            FillBox(.qtxtFirstline9, qlstbx8, 2)
                        ' The second-line boxes use a capital L (qtxtSecondLine), while the first
                        ' line uses qtxtFirstline. The names are as written and must match the
                        ' report's members.
                        Case "pay line 2"
                            FillBox(.qtxtSecondLine1, qlstbx0, 2)
                            FillBox(.qtxtSecondLine2, qlstbx1, 2)
                            FillBox(.qtxtSecondLine3, qlstbx2, 2)
                            FillBox(.qtxtSecondLine4, qlstbx3, 2)
                            FillBox(.qtxtSecondLine5, qlstbx4, 2)
                            FillBox(.qtxtSecondLine6, qlstbx5, 2)
                            FillBox(.qtxtSecondLine7, qlstbx6, 2)
                            FillBox(.qtxtSecondLine8, qlstbx7, 2)
                            FillBox(.qtxtSecondLine9, qlstbx8, 2)
                        ' Nine boxes. qtxtThirdLine9 takes qlstbx8.
                        Case "pay line 3"
                            FillBox(.qtxtThirdLine1, qlstbx0, 2)
                            FillBox(.qtxtThirdLine2, qlstbx1, 2)
                            FillBox(.qtxtThirdLine3, qlstbx2, 2)
                            FillBox(.qtxtThirdLine4, qlstbx3, 2)
                            FillBox(.qtxtThirdLine5, qlstbx4, 2)
                            FillBox(.qtxtThirdLine6, qlstbx5, 2)
                            FillBox(.qtxtThirdLine7, qlstbx6, 2)
                            FillBox(.qtxtThirdLine8, qlstbx7, 2)
                            FillBox(.qtxtThirdLine9, qlstbx8, 2)
                        ' Selections use six boxes. qlstbx6 and later are not read.
                        Case "selections"
                            FillBox(.qtxtSelection1, qlstbx0, 2)
                            FillBox(.qtxtSelection2, qlstbx1, 2)
                            FillBox(.qtxtSelection3, qlstbx2, 2)
                            FillBox(.qtxtSelection4, qlstbx3, 2)
                            FillBox(.qtxtSelection5, qlstbx4, 2)
                            FillBox(.qtxtSelection6, qlstbx5, 2)
                    End Select
                End With
            ' PAY802 has the same labels, counts and lengths as PAY800. A change to one layout is
            ' not carried to the other.
            Case "pay802"
                ' PAY802 is written through its own With, so it receives picks only when
                ' strCallingForm is "pay802". A Submit for "pay800" does not touch it.
                With frmReport.PAY802
                    Select Case strMFType
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                        Case "pay line 1"
                            FillBox(.qtxtFirstline1, qlstbx0, 2)
                            FillBox(.qtxtFirstline2, qlstbx1, 2)
                            FillBox(.qtxtFirstline3, qlstbx2, 2)
                            FillBox(.qtxtFirstline4, qlstbx3, 2)
                            FillBox(.qtxtFirstline5, qlstbx4, 2)
                            FillBox(.qtxtFirstline6, qlstbx5, 2)
                            FillBox(.qtxtFirstline7, qlstbx6, 2)
                            FillBox(.qtxtFirstline8, qlstbx7, 2)
                            FillBox(.qtxtFirstline9, qlstbx8, 2)
                        Case "pay line 2"
                            FillBox(.qtxtSecondLine1, qlstbx0, 2)
                            FillBox(.qtxtSecondLine2, qlstbx1, 2)
                            FillBox(.qtxtSecondLine3, qlstbx2, 2)
                            FillBox(.qtxtSecondLine4, qlstbx3, 2)
                            FillBox(.qtxtSecondLine5, qlstbx4, 2)
                            FillBox(.qtxtSecondLine6, qlstbx5, 2)
                            FillBox(.qtxtSecondLine7, qlstbx6, 2)
                            FillBox(.qtxtSecondLine8, qlstbx7, 2)
                            FillBox(.qtxtSecondLine9, qlstbx8, 2)
                        Case "pay line 3"
                            FillBox(.qtxtThirdLine1, qlstbx0, 2)
                            FillBox(.qtxtThirdLine2, qlstbx1, 2)
                            FillBox(.qtxtThirdLine3, qlstbx2, 2)
                            FillBox(.qtxtThirdLine4, qlstbx3, 2)
                            FillBox(.qtxtThirdLine5, qlstbx4, 2)
                            FillBox(.qtxtThirdLine6, qlstbx5, 2)
                            FillBox(.qtxtThirdLine7, qlstbx6, 2)
                            FillBox(.qtxtThirdLine8, qlstbx7, 2)
                            FillBox(.qtxtThirdLine9, qlstbx8, 2)
                        Case "selections"
                            FillBox(.qtxtSelection1, qlstbx0, 2)
                            FillBox(.qtxtSelection2, qlstbx1, 2)
                            FillBox(.qtxtSelection3, qlstbx2, 2)
                            FillBox(.qtxtSelection4, qlstbx3, 2)
                            FillBox(.qtxtSelection5, qlstbx4, 2)
                            FillBox(.qtxtSelection6, qlstbx5, 2)
                    End Select
                End With
            ' PAY830 takes five pay codes at two characters and five pay locations at four.
            Case "pay830"
                ' There is no With here, and every call names frmReport.PAY830 in full.
                Select Case strMFType
                    Case "pay code"
                        FillBox(frmReport.PAY830.qtxtPayCode1, qlstbx0, 2)
                        FillBox(frmReport.PAY830.qtxtPayCode2, qlstbx1, 2)
                        FillBox(frmReport.PAY830.qtxtPayCode3, qlstbx2, 2)
                        FillBox(frmReport.PAY830.qtxtPayCode4, qlstbx3, 2)
                        FillBox(frmReport.PAY830.qtxtPayCode5, qlstbx4, 2)
                    ' Five pay location boxes at length 4. qtxtPayLocation5 takes qlstbx4.
                    Case "pay location"
                        FillBox(frmReport.PAY830.qtxtPayLocation1, qlstbx0, 4)
                        FillBox(frmReport.PAY830.qtxtPayLocation2, qlstbx1, 4)
                        FillBox(frmReport.PAY830.qtxtPayLocation3, qlstbx2, 4)
                        FillBox(frmReport.PAY830.qtxtPayLocation4, qlstbx3, 4)
                        FillBox(frmReport.PAY830.qtxtPayLocation5, qlstbx4, 4)
                End Select
            ' PAY833 takes ten boxes for every group. Its leave group boxes are passed length 4
            ' and its bargaining units length 2.
            Case "pay833"
                ' PAY833 accepts six labels, each with ten boxes numbered 1 to 10.
                Select Case strMFType
                    Case "pay code"
                        FillBox(frmReport.PAY833.qtxtPayCode1, qlstbx0, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode2, qlstbx1, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode3, qlstbx2, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode4, qlstbx3, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode5, qlstbx4, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode6, qlstbx5, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode7, qlstbx6, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode8, qlstbx7, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode9, qlstbx8, 2)
                        FillBox(frmReport.PAY833.qtxtPayCode10, qlstbx9, 2)
                    ' qtxtPayLocation10 takes qlstbx9.
                    Case "pay location"
                        FillBox(frmReport.PAY833.qtxtPayLocation1, qlstbx0, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation2, qlstbx1, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation3, qlstbx2, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation4, qlstbx3, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation5, qlstbx4, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation6, qlstbx5, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation7, qlstbx6, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation8, qlstbx7, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation9, qlstbx8, 4)
                        FillBox(frmReport.PAY833.qtxtPayLocation10, qlstbx9, 4)
                    ' Leave group codes here go in with length 4, while the other leave group
                    ' branches pass 2.
                    Case "leave group"
                        FillBox(frmReport.PAY833.qtxtLG1, qlstbx0, 4)
                        FillBox(frmReport.PAY833.qtxtLG2, qlstbx1, 4)
                        FillBox(frmReport.PAY833.qtxtLG3, qlstbx2, 4)
                        FillBox(frmReport.PAY833.qtxtLG4, qlstbx3, 4)
                        FillBox(frmReport.PAY833.qtxtLG5, qlstbx4, 4)
                        FillBox(frmReport.PAY833.qtxtLG6, qlstbx5, 4)
                        FillBox(frmReport.PAY833.qtxtLG7, qlstbx6, 4)
                        FillBox(frmReport.PAY833.qtxtLG8, qlstbx7, 4)
                        FillBox(frmReport.PAY833.qtxtLG9, qlstbx8, 4)
                        FillBox(frmReport.PAY833.qtxtLG10, qlstbx9, 4)
                    ' The control group boxes here are named qtxtCtrlGrp, as on PCN510, rather
                    ' than qtxtControlGroup as on PRTSUB.
                    Case "control group"
                        FillBox(frmReport.PAY833.qtxtCtrlGrp1, qlstbx0, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp2, qlstbx1, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp3, qlstbx2, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp4, qlstbx3, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp5, qlstbx4, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp6, qlstbx5, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp7, qlstbx6, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp8, qlstbx7, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp9, qlstbx8, 4)
                        FillBox(frmReport.PAY833.qtxtCtrlGrp10, qlstbx9, 4)
                    Case "pay type"
                        FillBox(frmReport.PAY833.qtxtPayType1, qlstbx0, 4)
                        FillBox(frmReport.PAY833.qtxtPayType2, qlstbx1, 4)
                        FillBox(frmReport.PAY833.qtxtPayType3, qlstbx2, 4)
                        FillBox(frmReport.PAY833.qtxtPayType4, qlstbx3, 4)
                        FillBox(frmReport.PAY833.qtxtPayType5, qlstbx4, 4)
                        FillBox(frmReport.PAY833.qtxtPayType6, qlstbx5, 4)
                        FillBox(frmReport.PAY833.qtxtPayType7, qlstbx6, 4)
                        FillBox(frmReport.PAY833.qtxtPayType8, qlstbx7, 4)
                        FillBox(frmReport.PAY833.qtxtPayType9, qlstbx8, 4)
                        FillBox(frmReport.PAY833.qtxtPayType10, qlstbx9, 4)
                    Case "bargaining unit"
                        FillBox(frmReport.PAY833.qtxtBU1, qlstbx0, 2)
                        FillBox(frmReport.PAY833.qtxtBU2, qlstbx1, 2)
                        FillBox(frmReport.PAY833.qtxtBU3, qlstbx2, 2)
                        FillBox(frmReport.PAY833.qtxtBU4, qlstbx3, 2)
                        FillBox(frmReport.PAY833.qtxtBU5, qlstbx4, 2)
                        FillBox(frmReport.PAY833.qtxtBU6, qlstbx5, 2)
                        FillBox(frmReport.PAY833.qtxtBU7, qlstbx6, 2)
                        FillBox(frmReport.PAY833.qtxtBU8, qlstbx7, 2)
                        FillBox(frmReport.PAY833.qtxtBU9, qlstbx8, 2)
                        FillBox(frmReport.PAY833.qtxtBU10, qlstbx9, 2)
                End Select
            ' BENSUB uses the PAY500 layout: four groups of five zero-based Bx boxes.
            Case "bensub"
                ' There is no With, and each call names frmReport.BENSUB. Control group and pay
                ' location are passed 4, while pay code and ret system are passed 2.
                Select Case strMFType
                    Case "control group"
                        FillBox(frmReport.BENSUB.BxCG0, qlstbx0, 4)
                        FillBox(frmReport.BENSUB.BxCG1, qlstbx1, 4)
                        FillBox(frmReport.BENSUB.BxCG2, qlstbx2, 4)
                        FillBox(frmReport.BENSUB.BxCG3, qlstbx3, 4)
                        FillBox(frmReport.BENSUB.BxCG4, qlstbx4, 4)
                    Case "pay code"
                        FillBox(frmReport.BENSUB.BxPC0, qlstbx0, 2)
                        FillBox(frmReport.BENSUB.BxPC1, qlstbx1, 2)
                        FillBox(frmReport.BENSUB.BxPC2, qlstbx2, 2)
                        FillBox(frmReport.BENSUB.BxPC3, qlstbx3, 2)
                        FillBox(frmReport.BENSUB.BxPC4, qlstbx4, 2)
                    Case "pay location"
                        FillBox(frmReport.BENSUB.BxPL0, qlstbx0, 4)
                        FillBox(frmReport.BENSUB.BxPL1, qlstbx1, 4)
                        FillBox(frmReport.BENSUB.BxPL2, qlstbx2, 4)
                        FillBox(frmReport.BENSUB.BxPL3, qlstbx3, 4)
                        FillBox(frmReport.BENSUB.BxPL4, qlstbx4, 4)
                    Case "ret system"
                        FillBox(frmReport.BENSUB.BxRS0, qlstbx0, 2)
                        FillBox(frmReport.BENSUB.BxRS1, qlstbx1, 2)
                        FillBox(frmReport.BENSUB.BxRS2, qlstbx2, 2)
                        FillBox(frmReport.BENSUB.BxRS3, qlstbx3, 2)
                        FillBox(frmReport.BENSUB.BxRS4, qlstbx4, 2)
                End Select
            ' BM0200 groups take five boxes each. Plan and level codes are four characters, the
            ' rest two. Plan range takes two picks.
            Case "bm0200"
                ' BM0200 accepts seven labels. Every numbered group has five boxes, so qlstbx5 and
                ' later are read by none of them.
                With frmReport.BM0200
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        ' The report code boxes are named qtxtRC1 to qtxtRC5.
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        ' The first pick becomes PlanFrom and the second PlanTo. A third or later
                        ' pick is not used, and a single pick leaves PlanTo as FillBox sets it
                        ' from an empty list.
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0210 follows BM0200 without the package code group, so "package code" fills
            ' nothing here.
            Case "bm0210"
                ' BM0210's Case order matches BM0200 with the package code Case removed.
                With frmReport.BM0210
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0220 adds a dependent code group with ten two-character boxes. The other groups
            ' keep five boxes each.
            Case "bm0220"
                ' BM0220 accepts eight labels: the seven of BM0200 plus "dependent code".
                With frmReport.BM0220
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                        ' "dependent code" is accepted only here. Box n takes list n - 1, up to
                        ' qtxtDependentCode10 from qlstbx9.
                        Case "dependent code"
                            FillBox(.qtxtDependentCode1, qlstbx0, 2)
                            FillBox(.qtxtDependentCode2, qlstbx1, 2)
                            FillBox(.qtxtDependentCode3, qlstbx2, 2)
                            FillBox(.qtxtDependentCode4, qlstbx3, 2)
                            FillBox(.qtxtDependentCode5, qlstbx4, 2)
                            FillBox(.qtxtDependentCode6, qlstbx5, 2)
                            FillBox(.qtxtDependentCode7, qlstbx6, 2)
                            FillBox(.qtxtDependentCode8, qlstbx7, 2)
                            FillBox(.qtxtDependentCode9, qlstbx8, 2)
                            FillBox(.qtxtDependentCode10, qlstbx9, 2)
                    End Select
                End With
            ' BM0230 has package level codes at four characters but no report code or plan range
            ' group.
            Case "bm0230"
                ' BM0230 accepts six labels.
                With frmReport.BM0230
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        ' Package level codes are passed length 4. qtxtPackageLevel5 takes
                        ' qlstbx4.
                        Case "package level code"
                            FillBox(.qtxtPackageLevel1, qlstbx0, 4)
                            FillBox(.qtxtPackageLevel2, qlstbx1, 4)
                            FillBox(.qtxtPackageLevel3, qlstbx2, 4)
                            FillBox(.qtxtPackageLevel4, qlstbx3, 4)
                            FillBox(.qtxtPackageLevel5, qlstbx4, 4)
                    End Select
                End With
            ' BM0240 matches BM0210: five boxes per group plus a two-box plan range.
            Case "bm0240"
                ' BM0240 has the same six Case labels as BM0210, in the same order.
                With frmReport.BM0240
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0250 accepts only bargaining units and report codes, five each.
            Case "bm0250"
                ' Any other BM label, such as "plan code", fills nothing on BM0250.
                With frmReport.BM0250
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                    End Select
                End With
            ' BM0260 matches BM0200, including package codes and the plan range pair.
            Case "bm0260"
                ' BM0260 has the same seven labels and Case order as BM0200.
                With frmReport.BM0260
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0270 matches BM0210, without package codes.
            Case "bm0270"
                ' BM0270 has the same six labels as BM0210 and BM0240.
                With frmReport.BM0270
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0800 has package level codes but no plan code, level code or plan range group.
            Case "bm0800"
                ' BM0800 accepts five labels: bargaining unit, report code, package code, benefit
                ' status and package level code.
                With frmReport.BM0800
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "package level code"
                            FillBox(.qtxtPackageLevel1, qlstbx0, 4)
                            FillBox(.qtxtPackageLevel2, qlstbx1, 4)
                            FillBox(.qtxtPackageLevel3, qlstbx2, 4)
                            FillBox(.qtxtPackageLevel4, qlstbx3, 4)
                            FillBox(.qtxtPackageLevel5, qlstbx4, 4)
                    End Select
                End With
            ' BM0810 splits plans into "plan code from" and "plan code new". These fill qtxtPlan1
            ' to 10 and qtxtPlanTo1 to 10 respectively, ten four-character boxes each.
            Case "bm0810"
                ' BM0810 has no report code, level code, plain plan code or plan range group.
                With frmReport.BM0810
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        ' The from side takes qtxtPlan1 to qtxtPlan10 from qlstbx0 to qlstbx9. A
                        ' from box and its to box share a suffix and a list index, but they are
                        ' filled in separate Submits.
                        Case "plan code from"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                            FillBox(.qtxtPlan6, qlstbx5, 4)
                            FillBox(.qtxtPlan7, qlstbx6, 4)
                            FillBox(.qtxtPlan8, qlstbx7, 4)
                            FillBox(.qtxtPlan9, qlstbx8, 4)
                            FillBox(.qtxtPlan10, qlstbx9, 4)
                        ' "plan code new" writes only the PlanTo boxes, so the from list set by an
                        ' earlier opening stays as it was.
                        Case "plan code new"
                            FillBox(.qtxtPlanTo1, qlstbx0, 4)
                            FillBox(.qtxtPlanTo2, qlstbx1, 4)
                            FillBox(.qtxtPlanTo3, qlstbx2, 4)
                            FillBox(.qtxtPlanTo4, qlstbx3, 4)
                            FillBox(.qtxtPlanTo5, qlstbx4, 4)
                            FillBox(.qtxtPlanTo6, qlstbx5, 4)
                            FillBox(.qtxtPlanTo7, qlstbx6, 4)
                            FillBox(.qtxtPlanTo8, qlstbx7, 4)
                            FillBox(.qtxtPlanTo9, qlstbx8, 4)
                            FillBox(.qtxtPlanTo10, qlstbx9, 4)
                    End Select
                End With
            ' BM0820 takes ten plan codes, while its other groups stay at five.
            Case "bm0820"
                ' BM0820 accepts bargaining unit, package code, benefit status and plan code. It
                ' has no report code, level code or range group.
                With frmReport.BM0820
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        ' qtxtPlan6 to qtxtPlan10 take qlstbx5 to qlstbx9. These are the five plan
                        ' boxes beyond the usual BM count.
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                            FillBox(.qtxtPlan6, qlstbx5, 4)
                            FillBox(.qtxtPlan7, qlstbx6, 4)
                            FillBox(.qtxtPlan8, qlstbx7, 4)
                            FillBox(.qtxtPlan9, qlstbx8, 4)
                            FillBox(.qtxtPlan10, qlstbx9, 4)
                    End Select
                End With
            ' BM0830 pairs "plan code from" with "plan code add". The add label fills the PlanTo
            ' boxes.
            Case "bm0830"
                ' BM0830 has the BM0810 layout, with "plan code add" in place of "plan code new".
                With frmReport.BM0830
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code from"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                            FillBox(.qtxtPlan6, qlstbx5, 4)
                            FillBox(.qtxtPlan7, qlstbx6, 4)
                            FillBox(.qtxtPlan8, qlstbx7, 4)
                            FillBox(.qtxtPlan9, qlstbx8, 4)
                            FillBox(.qtxtPlan10, qlstbx9, 4)
                        ' The add side writes qtxtPlanTo1 to qtxtPlanTo10 and leaves the from
                        ' boxes as they were.
                        Case "plan code add"
                            FillBox(.qtxtPlanTo1, qlstbx0, 4)
                            FillBox(.qtxtPlanTo2, qlstbx1, 4)
                            FillBox(.qtxtPlanTo3, qlstbx2, 4)
                            FillBox(.qtxtPlanTo4, qlstbx3, 4)
                            FillBox(.qtxtPlanTo5, qlstbx4, 4)
                            FillBox(.qtxtPlanTo6, qlstbx5, 4)
                            FillBox(.qtxtPlanTo7, qlstbx6, 4)
                            FillBox(.qtxtPlanTo8, qlstbx7, 4)
                            FillBox(.qtxtPlanTo9, qlstbx8, 4)
                            FillBox(.qtxtPlanTo10, qlstbx9, 4)
                    End Select
                End With
            ' BM0850 accepts every benefit group used by the BM reports above, each five boxes,
            ' with a two-box plan range.
            Case "bm0850"
                ' Plan range writes the From/To pair from the first two lists, while every other
                ' group here takes five.
                With frmReport.BM0850
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "package level code"
                            FillBox(.qtxtPackageLevel1, qlstbx0, 4)
                            FillBox(.qtxtPackageLevel2, qlstbx1, 4)
                            FillBox(.qtxtPackageLevel3, qlstbx2, 4)
                            FillBox(.qtxtPackageLevel4, qlstbx3, 4)
                            FillBox(.qtxtPackageLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BM0920 accepts only plan codes, level codes and the plan range.
            Case "bm0920"
                ' BM0920 has no bargaining unit, report code, package or benefit status group, so
                ' those labels fill nothing here.
                With frmReport.BM0920
                    Select Case strMFType
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' BMI010 accepts the full BM0850 set of groups, with package level codes listed last.
            Case "bmi010"
                ' BMI010 accepts the same eight labels as BM0850 in a different Case order. The
                ' order does not change the result, because each label matches only one Case.
                With frmReport.BMI010
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                        Case "package level code"
                            FillBox(.qtxtPackageLevel1, qlstbx0, 4)
                            FillBox(.qtxtPackageLevel2, qlstbx1, 4)
                            FillBox(.qtxtPackageLevel3, qlstbx2, 4)
                            FillBox(.qtxtPackageLevel4, qlstbx3, 4)
                            FillBox(.qtxtPackageLevel5, qlstbx4, 4)
                    End Select
                End With
            ' BMI020 accepts only bargaining units, report codes and benefit statuses, five each.
            Case "bmi020"
                ' BMI020 accepts three labels. The plan, level and package labels fill nothing
                ' here.
                With frmReport.BMI020
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                    End Select
                End With
            ' BMI100 accepts the BM0210 set of groups: five boxes each, plus the plan range pair.
            Case "bmi100"
                ' BMI100 accepts six labels, the same set as BM0210. qtxtPlanFrom and qtxtPlanTo
                ' take qlstbx0 and qlstbx1.
                With frmReport.BMI100
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "report code"
                            FillBox(.qtxtRC1, qlstbx0, 2)
                            FillBox(.qtxtRC2, qlstbx1, 2)
                            FillBox(.qtxtRC3, qlstbx2, 2)
                            FillBox(.qtxtRC4, qlstbx3, 2)
                            FillBox(.qtxtRC5, qlstbx4, 2)
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                        Case "plan range"
                            FillBox(.qtxtPlanFrom, qlstbx0, 4)
                            FillBox(.qtxtPlanTo, qlstbx1, 4)
                    End Select
                End With
            ' This branch and the next three call FillBoxWin instead of FillBox. Boxes added to
            ' them have to use the same helper as their neighbours. Here the qtxtBx boxes are
            ' numbered from 0, matching the list index, twenty in all.
            Case "abt400"
                ' The target member is UcABT4001 on frmReport. All twenty boxes are filled through
                ' FillBoxWin at length 2.
                With frmReport.UcABT4001
                    Select Case strMFType
                        Case "leave group"
                            ' qtxtBx0 takes qlstbx0 and qtxtBx19 takes qlstbx19. The suffix equals
                            ' the list index, unlike the one-based numbering on ABT930 and ABT500.
                            FillBoxWin(.qtxtBx0, qlstbx0, 2)
                            FillBoxWin(.qtxtBx1, qlstbx1, 2)
                            FillBoxWin(.qtxtBx2, qlstbx2, 2)
                            FillBoxWin(.qtxtBx3, qlstbx3, 2)
                            FillBoxWin(.qtxtBx4, qlstbx4, 2)
                            FillBoxWin(.qtxtBx5, qlstbx5, 2)
                            FillBoxWin(.qtxtBx6, qlstbx6, 2)
                            FillBoxWin(.qtxtBx7, qlstbx7, 2)
                            FillBoxWin(.qtxtBx8, qlstbx8, 2)
                            FillBoxWin(.qtxtBx9, qlstbx9, 2)
                            FillBoxWin(.qtxtBx10, qlstbx10, 2)
                            FillBoxWin(.qtxtBx11, qlstbx11, 2)
                            FillBoxWin(.qtxtBx12, qlstbx12, 2)
                            FillBoxWin(.qtxtBx13, qlstbx13, 2)
                            FillBoxWin(.qtxtBx14, qlstbx14, 2)
                            FillBoxWin(.qtxtBx15, qlstbx15, 2)
                            FillBoxWin(.qtxtBx16, qlstbx16, 2)
                            FillBoxWin(.qtxtBx17, qlstbx17, 2)
                            FillBoxWin(.qtxtBx18, qlstbx18, 2)
                            FillBoxWin(.qtxtBx19, qlstbx19, 2)
                    End Select
                End With
            ' ABT600 fills ten leave group boxes through FillBoxWin. qlstbx10 and later are not
            ' read.
            Case "abt600"
                ' ABT600's boxes use the one-based qtxtLeaveGrp names, so qtxtLeaveGrp1 takes
                ' qlstbx0. ABT400 above uses zero-based qtxtBx names.
                With frmReport.ABT600
                    Select Case strMFType
                        Case "leave group"
                            FillBoxWin(.qtxtLeaveGrp1, qlstbx0, 2)
                            FillBoxWin(.qtxtLeaveGrp2, qlstbx1, 2)
                            FillBoxWin(.qtxtLeaveGrp3, qlstbx2, 2)
                            FillBoxWin(.qtxtLeaveGrp4, qlstbx3, 2)
                            FillBoxWin(.qtxtLeaveGrp5, qlstbx4, 2)
                            FillBoxWin(.qtxtLeaveGrp6, qlstbx5, 2)
                            FillBoxWin(.qtxtLeaveGrp7, qlstbx6, 2)
                            FillBoxWin(.qtxtLeaveGrp8, qlstbx7, 2)
                            FillBoxWin(.qtxtLeaveGrp9, qlstbx8, 2)
                            FillBoxWin(.qtxtLeaveGrp10, qlstbx9, 2)
                    End Select
                End With
            ' ABT650 has the same ten-box FillBoxWin layout as ABT600.
            Case "abt650"
                ' ABT650 uses the same member names, count and helper as ABT600, on
                ' frmReport.ABT650.
                With frmReport.ABT650
                    Select Case strMFType
                        Case "leave group"
                            FillBoxWin(.qtxtLeaveGrp1, qlstbx0, 2)
                            FillBoxWin(.qtxtLeaveGrp2, qlstbx1, 2)
                            FillBoxWin(.qtxtLeaveGrp3, qlstbx2, 2)
                            FillBoxWin(.qtxtLeaveGrp4, qlstbx3, 2)
                            FillBoxWin(.qtxtLeaveGrp5, qlstbx4, 2)
                            FillBoxWin(.qtxtLeaveGrp6, qlstbx5, 2)
                            FillBoxWin(.qtxtLeaveGrp7, qlstbx6, 2)
                            FillBoxWin(.qtxtLeaveGrp8, qlstbx7, 2)
                            FillBoxWin(.qtxtLeaveGrp9, qlstbx8, 2)
                            FillBoxWin(.qtxtLeaveGrp10, qlstbx9, 2)
                    End Select
                End With
            ' ABT920 has the same twenty zero-based qtxtBx boxes as ABT400, also through
            ' FillBoxWin.
            Case "abt920"
                ' frmReport.ABT920 is filled with the same zero-based box names as UcABT4001.
                With frmReport.ABT920
                    Select Case strMFType
                        Case "leave group"
                            FillBoxWin(.qtxtBx0, qlstbx0, 2)
                            FillBoxWin(.qtxtBx1, qlstbx1, 2)
                            FillBoxWin(.qtxtBx2, qlstbx2, 2)
                            FillBoxWin(.qtxtBx3, qlstbx3, 2)
                            FillBoxWin(.qtxtBx4, qlstbx4, 2)
                            FillBoxWin(.qtxtBx5, qlstbx5, 2)
                            FillBoxWin(.qtxtBx6, qlstbx6, 2)
                            FillBoxWin(.qtxtBx7, qlstbx7, 2)
                            FillBoxWin(.qtxtBx8, qlstbx8, 2)
                            FillBoxWin(.qtxtBx9, qlstbx9, 2)
                            FillBoxWin(.qtxtBx10, qlstbx10, 2)
                            FillBoxWin(.qtxtBx11, qlstbx11, 2)
                            FillBoxWin(.qtxtBx12, qlstbx12, 2)
                            FillBoxWin(.qtxtBx13, qlstbx13, 2)
                            FillBoxWin(.qtxtBx14, qlstbx14, 2)
                            FillBoxWin(.qtxtBx15, qlstbx15, 2)
                            FillBoxWin(.qtxtBx16, qlstbx16, 2)
                            FillBoxWin(.qtxtBx17, qlstbx17, 2)
                            FillBoxWin(.qtxtBx18, qlstbx18, 2)
                            FillBoxWin(.qtxtBx19, qlstbx19, 2)
                    End Select
                End With
            ' The "de6pre" label writes into DE6SUB and ignores strMFType. Only the first pick is
            ' copied, as a two-character pay code.
            Case "de6pre"
                ' The target is frmReport.DE6SUB, one of the branches reached through frmReport.
                ' Its only box is qtxtBoxPayCode1.
                With frmReport.DE6SUB
                    FillBox(.qtxtBoxPayCode1, qlstbx0, 2)
                End With
            ' DED620 groups take twenty deductions, five bargaining units, five pay schedules,
            ' five pay codes and one pay location. The range label takes two picks.
            Case "ded620"
                ' DED620 accepts six labels, and each writes only its own boxes.
                With frmReport.DED620
                    Select Case strMFType
                        ' First pick is the From deduction and second the To. Later picks are
                        ' dropped.
                        Case "deduction range"
                            FillBox(.qtxtDeductionsFrom, qlstbx0, 4)
                            FillBox(.qtxtDeductionsTo, qlstbx1, 4)
                        ' Twenty deduction boxes at length 4. qtxtDeduction20 takes qlstbx19. The
                        ' range label above uses different boxes, so filling this list does not
                        ' change the range.
                        Case "deductions"
                            FillBox(.qtxtDeduction1, qlstbx0, 4)
                            FillBox(.qtxtDeduction2, qlstbx1, 4)
                            FillBox(.qtxtDeduction3, qlstbx2, 4)
                            FillBox(.qtxtDeduction4, qlstbx3, 4)
                            FillBox(.qtxtDeduction5, qlstbx4, 4)
                            FillBox(.qtxtDeduction6, qlstbx5, 4)
                            FillBox(.qtxtDeduction7, qlstbx6, 4)
                            FillBox(.qtxtDeduction8, qlstbx7, 4)
                            FillBox(.qtxtDeduction9, qlstbx8, 4)
                            FillBox(.qtxtDeduction10, qlstbx9, 4)
                            FillBox(.qtxtDeduction11, qlstbx10, 4)
                            FillBox(.qtxtDeduction12, qlstbx11, 4)
                            FillBox(.qtxtDeduction13, qlstbx12, 4)
                            FillBox(.qtxtDeduction14, qlstbx13, 4)
                            FillBox(.qtxtDeduction15, qlstbx14, 4)
                            FillBox(.qtxtDeduction16, qlstbx15, 4)
                            FillBox(.qtxtDeduction17, qlstbx16, 4)
                            FillBox(.qtxtDeduction18, qlstbx17, 4)
                            FillBox(.qtxtDeduction19, qlstbx18, 4)
                            FillBox(.qtxtDeduction20, qlstbx19, 4)
                        ' Five bargaining units. qtxtBU5 takes qlstbx4.
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        ' Five pay schedules at length 6.
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                        ' Only one pay location box exists here, so only the first pick is kept.
                        Case "pay location"
                            FillBox(.qtxtPayLocation1, qlstbx0, 4)
                        ' Five pay codes at length 2.
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                    End Select
                End With
            ' DEDCSB boxes carry two-digit suffixes, Code01 to Code10, fed from qlstbx0 to
            ' qlstbx9.
            Case "dedcsb"
                ' DEDCSB is the last branch reached through frmReport. DEDCSD, just below, uses
                ' _frmReport.
                With frmReport.DEDCSB
                    Select Case strMFType
                        ' Only "pay code" is accepted here. qtxtCode10 takes qlstbx9.
                        Case "pay code"
                            FillBox(.qtxtCode01, qlstbx0, 2)
                            FillBox(.qtxtCode02, qlstbx1, 2)
                            FillBox(.qtxtCode03, qlstbx2, 2)
                            FillBox(.qtxtCode04, qlstbx3, 2)
                            FillBox(.qtxtCode05, qlstbx4, 2)
                            FillBox(.qtxtCode06, qlstbx5, 2)
                            FillBox(.qtxtCode07, qlstbx6, 2)
                            FillBox(.qtxtCode08, qlstbx7, 2)
                            FillBox(.qtxtCode09, qlstbx8, 2)
                            FillBox(.qtxtCode10, qlstbx9, 2)
                    End Select
                End With
            ' DEDCSD also uses two-digit suffixes, BU01 to BU10, for ten bargaining units.
            Case "dedcsd"
                ' DEDCSD is reached through _frmReport, as are all the branches after it.
                With _frmReport.DEDCSD
                    Select Case strMFType
                        Case "bargaining unit"
                            FillBox(.qtxtBU01, qlstbx0, 2)
                            FillBox(.qtxtBU02, qlstbx1, 2)
                            FillBox(.qtxtBU03, qlstbx2, 2)
                            FillBox(.qtxtBU04, qlstbx3, 2)
                            FillBox(.qtxtBU05, qlstbx4, 2)
                            FillBox(.qtxtBU06, qlstbx5, 2)
                            FillBox(.qtxtBU07, qlstbx6, 2)
                            FillBox(.qtxtBU08, qlstbx7, 2)
                            FillBox(.qtxtBU09, qlstbx8, 2)
                            FillBox(.qtxtBU10, qlstbx9, 2)
                    End Select
                End With
            ' PAF100 takes five action codes of four characters.
            Case "paf100"
                ' "paf actions" is accepted only here. qtxtPAF5 takes qlstbx4.
                With _frmReport.PAF100
                    Select Case strMFType
                        Case "paf actions"
                            FillBox(.qtxtPAF1, qlstbx0, 4)
                            FillBox(.qtxtPAF2, qlstbx1, 4)
                            FillBox(.qtxtPAF3, qlstbx2, 4)
                            FillBox(.qtxtPAF4, qlstbx3, 4)
                            FillBox(.qtxtPAF5, qlstbx4, 4)
                    End Select
                End With
            ' PPS810 takes ten salary schedules at two characters and ten job categories at four.
            Case "pps810"
                ' PPS810 accepts two labels, salary schedule and job category.
                With _frmReport.PPS810
                    Select Case strMFType
                        Case "salary schedule"
                            FillBox(.qtxtSalSched1, qlstbx0, 2)
                            FillBox(.qtxtSalSched2, qlstbx1, 2)
                            FillBox(.qtxtSalSched3, qlstbx2, 2)
                            FillBox(.qtxtSalSched4, qlstbx3, 2)
                            FillBox(.qtxtSalSched5, qlstbx4, 2)
                            FillBox(.qtxtSalSched6, qlstbx5, 2)
                            FillBox(.qtxtSalSched7, qlstbx6, 2)
                            FillBox(.qtxtSalSched8, qlstbx7, 2)
                            FillBox(.qtxtSalSched9, qlstbx8, 2)
                            FillBox(.qtxtSalSched10, qlstbx9, 2)
                        ' Job category boxes qtxtJobCat1 to qtxtJobCat10, at length 4.
                        Case "job category"
                            FillBox(.qtxtJobCat1, qlstbx0, 4)
                            FillBox(.qtxtJobCat2, qlstbx1, 4)
                            FillBox(.qtxtJobCat3, qlstbx2, 4)
                            FillBox(.qtxtJobCat4, qlstbx3, 4)
                            FillBox(.qtxtJobCat5, qlstbx4, 4)
                            FillBox(.qtxtJobCat6, qlstbx5, 4)
                            FillBox(.qtxtJobCat7, qlstbx6, 4)
                            FillBox(.qtxtJobCat8, qlstbx7, 4)
                            FillBox(.qtxtJobCat9, qlstbx8, 4)
                            FillBox(.qtxtJobCat10, qlstbx9, 4)
                    End Select
                End With
            ' PAF300 takes ten salary schedules at two characters and ten pay schedules at six.
            Case "paf300"
                ' PAF300 uses the same box names for its two labels as PAF305 uses for the same
                ' labels.
                With _frmReport.PAF300
                    Select Case strMFType
                        Case "salary schedule"
                            FillBox(.qtxtSalSched1, qlstbx0, 2)
                            FillBox(.qtxtSalSched2, qlstbx1, 2)
                            FillBox(.qtxtSalSched3, qlstbx2, 2)
                            FillBox(.qtxtSalSched4, qlstbx3, 2)
                            FillBox(.qtxtSalSched5, qlstbx4, 2)
                            FillBox(.qtxtSalSched6, qlstbx5, 2)
                            FillBox(.qtxtSalSched7, qlstbx6, 2)
                            FillBox(.qtxtSalSched8, qlstbx7, 2)
                            FillBox(.qtxtSalSched9, qlstbx8, 2)
                            FillBox(.qtxtSalSched10, qlstbx9, 2)
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                            FillBox(.qtxtPaySched6, qlstbx5, 6)
                            FillBox(.qtxtPaySched7, qlstbx6, 6)
                            FillBox(.qtxtPaySched8, qlstbx7, 6)
                            FillBox(.qtxtPaySched9, qlstbx8, 6)
                            FillBox(.qtxtPaySched10, qlstbx9, 6)
                    End Select
                End With
            ' PAF305 adds job codes at six characters and bargaining units at two to the PAF300
            ' groups, ten boxes each.
            Case "paf305"
                ' PAF305 accepts four labels, each with ten boxes.
                With _frmReport.PAF305
                    Select Case strMFType
                        Case "salary schedule"
                            FillBox(.qtxtSalSched1, qlstbx0, 2)
                            FillBox(.qtxtSalSched2, qlstbx1, 2)
                            FillBox(.qtxtSalSched3, qlstbx2, 2)
                            FillBox(.qtxtSalSched4, qlstbx3, 2)
                            FillBox(.qtxtSalSched5, qlstbx4, 2)
                            FillBox(.qtxtSalSched6, qlstbx5, 2)
                            FillBox(.qtxtSalSched7, qlstbx6, 2)
                            FillBox(.qtxtSalSched8, qlstbx7, 2)
                            FillBox(.qtxtSalSched9, qlstbx8, 2)
                            FillBox(.qtxtSalSched10, qlstbx9, 2)
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                            FillBox(.qtxtPaySched6, qlstbx5, 6)
                            FillBox(.qtxtPaySched7, qlstbx6, 6)
                            FillBox(.qtxtPaySched8, qlstbx7, 6)
                            FillBox(.qtxtPaySched9, qlstbx8, 6)
                            FillBox(.qtxtPaySched10, qlstbx9, 6)
                        ' Job code boxes qtxtJobCode1 to qtxtJobCode10, at length 6. qtxtJobCode7
                        ' takes qlstbx6.
                        Case "job code"
                            FillBox(.qtxtJobCode1, qlstbx0, 6)
                            FillBox(.qtxtJobCode2, qlstbx1, 6)
                            FillBox(.qtxtJobCode3, qlstbx2, 6)
                            FillBox(.qtxtJobCode4, qlstbx3, 6)
                            FillBox(.qtxtJobCode5, qlstbx4, 6)
                            FillBox(.qtxtJobCode6, qlstbx5, 6)
                            FillBox(.qtxtJobCode7, qlstbx6, 6)
                            FillBox(.qtxtJobCode8, qlstbx7, 6)
                            FillBox(.qtxtJobCode9, qlstbx8, 6)
                            FillBox(.qtxtJobCode10, qlstbx9, 6)
                        ' Ten bargaining units, twice the five that BM0900 takes.
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                            FillBox(.qtxtBU6, qlstbx5, 2)
                            FillBox(.qtxtBU7, qlstbx6, 2)
                            FillBox(.qtxtBU8, qlstbx7, 2)
                            FillBox(.qtxtBU9, qlstbx8, 2)
                            FillBox(.qtxtBU10, qlstbx9, 2)
                    End Select
                End With
            ' BM0900 group sizes vary. Deductions and package codes take twenty, level and plan
            ' codes ten, and the remaining groups five.
            Case "bm0900"
                ' BM0900 accepts ten labels.
                With _frmReport.BM0900
                    Select Case strMFType
                        ' qtxtDeduction1 to qtxtDeduction20 take qlstbx0 to qlstbx19, at length 4.
                        Case "deductions"
                            FillBox(.qtxtDeduction1, qlstbx0, 4)
                            FillBox(.qtxtDeduction2, qlstbx1, 4)
                            FillBox(.qtxtDeduction3, qlstbx2, 4)
                            FillBox(.qtxtDeduction4, qlstbx3, 4)
                            FillBox(.qtxtDeduction5, qlstbx4, 4)
                            FillBox(.qtxtDeduction6, qlstbx5, 4)
                            FillBox(.qtxtDeduction7, qlstbx6, 4)
                            FillBox(.qtxtDeduction8, qlstbx7, 4)
                            FillBox(.qtxtDeduction9, qlstbx8, 4)
                            FillBox(.qtxtDeduction10, qlstbx9, 4)
                            FillBox(.qtxtDeduction11, qlstbx10, 4)
                            FillBox(.qtxtDeduction12, qlstbx11, 4)
                            FillBox(.qtxtDeduction13, qlstbx12, 4)
                            FillBox(.qtxtDeduction14, qlstbx13, 4)
                            FillBox(.qtxtDeduction15, qlstbx14, 4)
                            FillBox(.qtxtDeduction16, qlstbx15, 4)
                            FillBox(.qtxtDeduction17, qlstbx16, 4)
                            FillBox(.qtxtDeduction18, qlstbx17, 4)
                            FillBox(.qtxtDeduction19, qlstbx18, 4)
                            FillBox(.qtxtDeduction20, qlstbx19, 4)
                        ' Ten level codes, twice the count used in the BM report branches.
                        Case "level code"
                            FillBox(.qtxtLevel1, qlstbx0, 4)
                            FillBox(.qtxtLevel2, qlstbx1, 4)
                            FillBox(.qtxtLevel3, qlstbx2, 4)
                            FillBox(.qtxtLevel4, qlstbx3, 4)
                            FillBox(.qtxtLevel5, qlstbx4, 4)
                            FillBox(.qtxtLevel6, qlstbx5, 4)
                            FillBox(.qtxtLevel7, qlstbx6, 4)
                            FillBox(.qtxtLevel8, qlstbx7, 4)
                            FillBox(.qtxtLevel9, qlstbx8, 4)
                            FillBox(.qtxtLevel10, qlstbx9, 4)
                        Case "plan code"
                            FillBox(.qtxtPlan1, qlstbx0, 4)
                            FillBox(.qtxtPlan2, qlstbx1, 4)
                            FillBox(.qtxtPlan3, qlstbx2, 4)
                            FillBox(.qtxtPlan4, qlstbx3, 4)
                            FillBox(.qtxtPlan5, qlstbx4, 4)
                            FillBox(.qtxtPlan6, qlstbx5, 4)
                            FillBox(.qtxtPlan7, qlstbx6, 4)
                            FillBox(.qtxtPlan8, qlstbx7, 4)
                            FillBox(.qtxtPlan9, qlstbx8, 4)
                            FillBox(.qtxtPlan10, qlstbx9, 4)
                        ' Twenty package codes at length 2. qtxtPackageCode15 takes qlstbx14.
                        Case "package code"
                            FillBox(.qtxtPackageCode1, qlstbx0, 2)
                            FillBox(.qtxtPackageCode2, qlstbx1, 2)
                            FillBox(.qtxtPackageCode3, qlstbx2, 2)
                            FillBox(.qtxtPackageCode4, qlstbx3, 2)
                            FillBox(.qtxtPackageCode5, qlstbx4, 2)
                            FillBox(.qtxtPackageCode6, qlstbx5, 2)
                            FillBox(.qtxtPackageCode7, qlstbx6, 2)
                            FillBox(.qtxtPackageCode8, qlstbx7, 2)
                            FillBox(.qtxtPackageCode9, qlstbx8, 2)
                            FillBox(.qtxtPackageCode10, qlstbx9, 2)
                            FillBox(.qtxtPackageCode11, qlstbx10, 2)
                            FillBox(.qtxtPackageCode12, qlstbx11, 2)
                            FillBox(.qtxtPackageCode13, qlstbx12, 2)
                            FillBox(.qtxtPackageCode14, qlstbx13, 2)
                            FillBox(.qtxtPackageCode15, qlstbx14, 2)
                            FillBox(.qtxtPackageCode16, qlstbx15, 2)
                            FillBox(.qtxtPackageCode17, qlstbx16, 2)
                            FillBox(.qtxtPackageCode18, qlstbx17, 2)
                            FillBox(.qtxtPackageCode19, qlstbx18, 2)
                            FillBox(.qtxtPackageCode20, qlstbx19, 2)
                        ' From here on, the groups take five boxes each.
                        Case "benefit status"
                            FillBox(.qtxtBenefitStatus1, qlstbx0, 2)
                            FillBox(.qtxtBenefitStatus2, qlstbx1, 2)
                            FillBox(.qtxtBenefitStatus3, qlstbx2, 2)
                            FillBox(.qtxtBenefitStatus4, qlstbx3, 2)
                            FillBox(.qtxtBenefitStatus5, qlstbx4, 2)
                        Case "bargaining unit"
                            FillBox(.qtxtBU1, qlstbx0, 2)
                            FillBox(.qtxtBU2, qlstbx1, 2)
                            FillBox(.qtxtBU3, qlstbx2, 2)
                            FillBox(.qtxtBU4, qlstbx3, 2)
                            FillBox(.qtxtBU5, qlstbx4, 2)
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                        ' Five pay location boxes at length 4.
                        Case "pay location"
                            FillBox(.qtxtPayLocation1, qlstbx0, 4)
                            FillBox(.qtxtPayLocation2, qlstbx1, 4)
                            FillBox(.qtxtPayLocation3, qlstbx2, 4)
                            FillBox(.qtxtPayLocation4, qlstbx3, 4)
                            FillBox(.qtxtPayLocation5, qlstbx4, 4)
                        ' Control group boxes qtxtControlGroup1 to qtxtControlGroup5, at length 4.
                        Case "control group"
                            FillBox(.qtxtControlGroup1, qlstbx0, 4)
                            FillBox(.qtxtControlGroup2, qlstbx1, 4)
                            FillBox(.qtxtControlGroup3, qlstbx2, 4)
                            FillBox(.qtxtControlGroup4, qlstbx3, 4)
                            FillBox(.qtxtControlGroup5, qlstbx4, 4)
                    End Select
                End With
            ' PCN300 takes twenty pay schedules and ten of every other group. Work calendars are
            ' four characters.
            Case "pcn300"
                ' PCN300 accepts five labels.
                With _frmReport.PCN300
                    Select Case strMFType
                        ' Ten salary schedules at length 2.
                        Case "salary schedule"
                            FillBox(.qtxtSalSched1, qlstbx0, 2)
                            FillBox(.qtxtSalSched2, qlstbx1, 2)
                            FillBox(.qtxtSalSched3, qlstbx2, 2)
                            FillBox(.qtxtSalSched4, qlstbx3, 2)
                            FillBox(.qtxtSalSched5, qlstbx4, 2)
                            FillBox(.qtxtSalSched6, qlstbx5, 2)
                            FillBox(.qtxtSalSched7, qlstbx6, 2)
                            FillBox(.qtxtSalSched8, qlstbx7, 2)
                            FillBox(.qtxtSalSched9, qlstbx8, 2)
                            FillBox(.qtxtSalSched10, qlstbx9, 2)
                        ' Twenty pay schedules. qtxtPaySched20 takes qlstbx19.
                        Case "pay schedule"
                            FillBox(.qtxtPaySched1, qlstbx0, 6)
                            FillBox(.qtxtPaySched2, qlstbx1, 6)
                            FillBox(.qtxtPaySched3, qlstbx2, 6)
                            FillBox(.qtxtPaySched4, qlstbx3, 6)
                            FillBox(.qtxtPaySched5, qlstbx4, 6)
                            FillBox(.qtxtPaySched6, qlstbx5, 6)
                            FillBox(.qtxtPaySched7, qlstbx6, 6)
                            FillBox(.qtxtPaySched8, qlstbx7, 6)
                            FillBox(.qtxtPaySched9, qlstbx8, 6)
                            FillBox(.qtxtPaySched10, qlstbx9, 6)
                            FillBox(.qtxtPaySched11, qlstbx10, 6)
                            FillBox(.qtxtPaySched12, qlstbx11, 6)
                            FillBox(.qtxtPaySched13, qlstbx12, 6)
                            FillBox(.qtxtPaySched14, qlstbx13, 6)
                            FillBox(.qtxtPaySched15, qlstbx14, 6)
                            FillBox(.qtxtPaySched16, qlstbx15, 6)
                            FillBox(.qtxtPaySched17, qlstbx16, 6)
                            FillBox(.qtxtPaySched18, qlstbx17, 6)
                            FillBox(.qtxtPaySched19, qlstbx18, 6)
                            FillBox(.qtxtPaySched20, qlstbx19, 6)
                        ' Work calendar codes are passed length 4, and only the first ten lists
                        ' are read.
                        Case "work calendar"
                            FillBox(.qtxtWorkCal1, qlstbx0, 4)
                            FillBox(.qtxtWorkCal2, qlstbx1, 4)
                            FillBox(.qtxtWorkCal3, qlstbx2, 4)
                            FillBox(.qtxtWorkCal4, qlstbx3, 4)
                            FillBox(.qtxtWorkCal5, qlstbx4, 4)
                            FillBox(.qtxtWorkCal6, qlstbx5, 4)
                            FillBox(.qtxtWorkCal7, qlstbx6, 4)
                            FillBox(.qtxtWorkCal8, qlstbx7, 4)
                            FillBox(.qtxtWorkCal9, qlstbx8, 4)
                            FillBox(.qtxtWorkCal10, qlstbx9, 4)
                        ' Ten pay codes at length 2.
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                        ' On this form, the contract type boxes are named qtxtContractType1 to
                        ' qtxtContractType10.
                        Case "contract type"
                            FillBox(.qtxtContractType1, qlstbx0, 2)
                            FillBox(.qtxtContractType2, qlstbx1, 2)
                            FillBox(.qtxtContractType3, qlstbx2, 2)
                            FillBox(.qtxtContractType4, qlstbx3, 2)
                            FillBox(.qtxtContractType5, qlstbx4, 2)
                            FillBox(.qtxtContractType6, qlstbx5, 2)
                            FillBox(.qtxtContractType7, qlstbx6, 2)
                            FillBox(.qtxtContractType8, qlstbx7, 2)
                            FillBox(.qtxtContractType9, qlstbx8, 2)
                            FillBox(.qtxtContractType10, qlstbx9, 2)
                    End Select
                End With
            ' PCN510 takes ten each of pay codes, contract types and control groups. Contract type
            ' boxes here are named ContType, not ContractType as on PCN300.
            Case "pcn510"
                ' PCN510 accepts three labels.
                With _frmReport.PCN510
                    Select Case strMFType
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                        Case "contract type"
                            FillBox(.qtxtContType1, qlstbx0, 2)
                            FillBox(.qtxtContType2, qlstbx1, 2)
                            FillBox(.qtxtContType3, qlstbx2, 2)
                            FillBox(.qtxtContType4, qlstbx3, 2)
                            FillBox(.qtxtContType5, qlstbx4, 2)
                            FillBox(.qtxtContType6, qlstbx5, 2)
                            FillBox(.qtxtContType7, qlstbx6, 2)
                            FillBox(.qtxtContType8, qlstbx7, 2)
                            FillBox(.qtxtContType9, qlstbx8, 2)
                            FillBox(.qtxtContType10, qlstbx9, 2)
                        ' The control group boxes here are qtxtCtrlGrp1 to qtxtCtrlGrp10, at
                        ' length 4.
                        Case "control group"
                            FillBox(.qtxtCtrlGrp1, qlstbx0, 4)
                            FillBox(.qtxtCtrlGrp2, qlstbx1, 4)
                            FillBox(.qtxtCtrlGrp3, qlstbx2, 4)
                            FillBox(.qtxtCtrlGrp4, qlstbx3, 4)
                            FillBox(.qtxtCtrlGrp5, qlstbx4, 4)
                            FillBox(.qtxtCtrlGrp6, qlstbx5, 4)
                            FillBox(.qtxtCtrlGrp7, qlstbx6, 4)
                            FillBox(.qtxtCtrlGrp8, qlstbx7, 4)
                            FillBox(.qtxtCtrlGrp9, qlstbx8, 4)
                            FillBox(.qtxtCtrlGrp10, qlstbx9, 4)
                    End Select
                End With
            ' PCN610 has the same three groups, names and lengths as PCN510.
            Case "pcn610"
                ' PCN610 repeats PCN510's Case blocks against a different report member, so an
                ' edit to one copy is not carried to the other.
                With _frmReport.PCN610
                    Select Case strMFType
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                        Case "contract type"
                            FillBox(.qtxtContType1, qlstbx0, 2)
                            FillBox(.qtxtContType2, qlstbx1, 2)
                            FillBox(.qtxtContType3, qlstbx2, 2)
                            FillBox(.qtxtContType4, qlstbx3, 2)
                            FillBox(.qtxtContType5, qlstbx4, 2)
                            FillBox(.qtxtContType6, qlstbx5, 2)
                            FillBox(.qtxtContType7, qlstbx6, 2)
                            FillBox(.qtxtContType8, qlstbx7, 2)
                            FillBox(.qtxtContType9, qlstbx8, 2)
                            FillBox(.qtxtContType10, qlstbx9, 2)
                        Case "control group"
                            FillBox(.qtxtCtrlGrp1, qlstbx0, 4)
                            FillBox(.qtxtCtrlGrp2, qlstbx1, 4)
                            FillBox(.qtxtCtrlGrp3, qlstbx2, 4)
                            FillBox(.qtxtCtrlGrp4, qlstbx3, 4)
                            FillBox(.qtxtCtrlGrp5, qlstbx4, 4)
                            FillBox(.qtxtCtrlGrp6, qlstbx5, 4)
                            FillBox(.qtxtCtrlGrp7, qlstbx6, 4)
                            FillBox(.qtxtCtrlGrp8, qlstbx7, 4)
                            FillBox(.qtxtCtrlGrp9, qlstbx8, 4)
                            FillBox(.qtxtCtrlGrp10, qlstbx9, 4)
                    End Select
                End With
            ' PCN900 has the same three groups, names and lengths as PCN510.
            Case "pcn900"
                ' PCN900 repeats the same Case blocks against its own report member.
                With _frmReport.PCN900
                    Select Case strMFType
                        Case "pay code"
                            FillBox(.qtxtPayCode1, qlstbx0, 2)
                            FillBox(.qtxtPayCode2, qlstbx1, 2)
                            FillBox(.qtxtPayCode3, qlstbx2, 2)
                            FillBox(.qtxtPayCode4, qlstbx3, 2)
                            FillBox(.qtxtPayCode5, qlstbx4, 2)
                            FillBox(.qtxtPayCode6, qlstbx5, 2)
                            FillBox(.qtxtPayCode7, qlstbx6, 2)
                            FillBox(.qtxtPayCode8, qlstbx7, 2)
                            FillBox(.qtxtPayCode9, qlstbx8, 2)
                            FillBox(.qtxtPayCode10, qlstbx9, 2)
                        Case "contract type"
                            FillBox(.qtxtContType1, qlstbx0, 2)
                            FillBox(.qtxtContType2, qlstbx1, 2)
                            FillBox(.qtxtContType3, qlstbx2, 2)
                            FillBox(.qtxtContType4, qlstbx3, 2)
                            FillBox(.qtxtContType5, qlstbx4, 2)
                            FillBox(.qtxtContType6, qlstbx5, 2)
                            FillBox(.qtxtContType7, qlstbx6, 2)
                            FillBox(.qtxtContType8, qlstbx7, 2)
                            FillBox(.qtxtContType9, qlstbx8, 2)
                            FillBox(.qtxtContType10, qlstbx9, 2)
                        Case "control group"
                            FillBox(.qtxtCtrlGrp1, qlstbx0, 4)
                            FillBox(.qtxtCtrlGrp2, qlstbx1, 4)
                            FillBox(.qtxtCtrlGrp3, qlstbx2, 4)
                            FillBox(.qtxtCtrlGrp4, qlstbx3, 4)
                            FillBox(.qtxtCtrlGrp5, qlstbx4, 4)
                            FillBox(.qtxtCtrlGrp6, qlstbx5, 4)
                            FillBox(.qtxtCtrlGrp7, qlstbx6, 4)
                            FillBox(.qtxtCtrlGrp8, qlstbx7, 4)
                            FillBox(.qtxtCtrlGrp9, qlstbx8, 4)
                            FillBox(.qtxtCtrlGrp10, qlstbx9, 4)
                    End Select
                End With
            ' PYREPT takes sixteen two-character sort codes, and their order follows the list
            ' order. qlstbx16 and later are not read.
            Case "pyrept"
                ' PYREPT accepts only "sort".
                With _frmReport.PYREPT
                    Select Case strMFType
                        Case "sort"
                            ' qtxtSort1 is fed from qlstbx0, and qtxtSort16 from qlstbx15.
                            FillBox(.qtxtSort1, qlstbx0, 2)
                            FillBox(.qtxtSort2, qlstbx1, 2)
                            FillBox(.qtxtSort3, qlstbx2, 2)
                            FillBox(.qtxtSort4, qlstbx3, 2)
                            FillBox(.qtxtSort5, qlstbx4, 2)
                            FillBox(.qtxtSort6, qlstbx5, 2)
                            FillBox(.qtxtSort7, qlstbx6, 2)
                            FillBox(.qtxtSort8, qlstbx7, 2)
                            FillBox(.qtxtSort9, qlstbx8, 2)
                            FillBox(.qtxtSort10, qlstbx9, 2)
                            FillBox(.qtxtSort11, qlstbx10, 2)
                            FillBox(.qtxtSort12, qlstbx11, 2)
                            FillBox(.qtxtSort13, qlstbx12, 2)
                            FillBox(.qtxtSort14, qlstbx13, 2)
                            FillBox(.qtxtSort15, qlstbx14, 2)
                            FillBox(.qtxtSort16, qlstbx15, 2)
                    End Select
                End With
        End Select
        ' Close runs on every path through Submit, whether or not a case matched and whether or
        ' not anything was copied. For batch, it runs after ReturnData has been raised.
        Me.Close()
    End Sub


End Class
