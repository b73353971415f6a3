' Each Save routine reads the current selections from one report-parameter form held by frmReport,
' turns every field into a string and queues it with Preset.AddBulkTagValue under a tag name. A
' closing Preset.SaveBulkTags call then stores the queued tags under the program code, with
' PresetSystem, "00" and "0001". Every AddBulkTagValue for a program must run before that
' program's SaveBulkTags. SEN100, PAY021 and PAYUIL pad values to fixed widths, usually zero-left
' for numeric codes and space-right for text, and most store a blank field as spaces of the same
' width. Only SEN100 and PAY021 show exceptions in a message box; PAYUIL and DEDCSB discard errors
' only inside their per-field Try blocks, and any other exception reaches the caller.
Partial Public Class frmReport

  Inherits System.Windows.Forms.Form

#Region "Save Preselection Routines"

#Region "SEN"

  ''' <summary>
  ''' Saves the SEN100 selections as fixed-width tags and then stores them under SEN100. Any
  ''' exception inside the With block is shown to the user in a message before SaveBulkTags runs,
  ''' so that call stores nothing.
  ''' </summary>
  Sub SaveSEN100()

    ' Any exception from here up to SaveBulkTags jumps to the Catch, so SaveBulkTags runs only if
    ' every earlier step succeeded.
    Try
      With SEN100

        ' PadRight only widens, so "PAYROLL" gains 23 spaces, while a title longer than 30
        ' characters is stored whole, not cut.
        Preset.AddBulkTagValue("ReportTitle", DirectCast(.TxtReportTitle, TextBox).Text.ToString.PadRight(30, " "c), False)

        ' Each pass handles one TxtJobCode1..5 box and then its five TxtJobCode11..55 sub-boxes,
        ' so 30 tags are queued in all.
        For i As Integer = 1 To 5
          Dim Temp As String = "TxtJobCode" + i.ToString
          ' Controls.Item looks up the name among the form's direct children and yields Nothing
          ' when no control has that name; the .Text read below then throws, which the outer Catch
          ' reports.
          Dim txtJob As TextBox = DirectCast(SEN100.Controls.Item(Temp), TextBox)

          If txtJob.Text.Trim <> "" Then
            ' A code such as "42" is stored as "000042". A box holding only spaces fails the Trim
            ' test and takes the Else branch.
            Preset.AddBulkTagValue("JobCode" + i.ToString, txtJob.Text.ToString.PadLeft(6, "0"c), False)
          Else
            Preset.AddBulkTagValue("JobCode" + i.ToString, Space(6), False)
          End If

          For j As Integer = 1 To 5
            ' Names join i and j without a separator, so i=1, j=2 reads TxtJobCode12 and writes
            ' tag JobCode12. The pattern stays unambiguous only while both indexes stay below 10.
            Dim TempX As String = "TxtJobCode" + i.ToString + j.ToString
            Dim txtJobX As TextBox = DirectCast(SEN100.Controls.Item(TempX), TextBox)

            If txtJobX.Text.Trim <> "" Then
              Preset.AddBulkTagValue("JobCode" + i.ToString + j.ToString, txtJobX.Text.ToString.PadLeft(6, "0"c), False)
            Else
              Preset.AddBulkTagValue("JobCode" + i.ToString + j.ToString, Space(6), False)
            End If
          Next
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtBU" + i.ToString
          Dim txtBn As TextBox = DirectCast(SEN100.Controls.Item(Temp), TextBox)

          If txtBn.Text.Trim <> "" Then
            Preset.AddBulkTagValue("BU" + i.ToString, txtBn.Text.ToString.PadLeft(2, "0"c), False)
          Else
            Preset.AddBulkTagValue("BU" + i.ToString, Space(2), False)
          End If
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtEmpType" + i.ToString
          Dim txtEmp As TextBox = DirectCast(SEN100.Controls.Item(Temp), TextBox)

          ' Unlike the other lists, this one has no blank test: "" pads to two spaces and "F" to
          ' "F ", so the stored width is still 2.
          Preset.AddBulkTagValue("EmpType" + i.ToString, txtEmp.Text.ToString.PadRight(2, " "c), False)
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtRC" + i.ToString
          Dim txtRC As TextBox = DirectCast(SEN100.Controls.Item(Temp), TextBox)

          If txtRC.Text.Trim <> "" Then
            Preset.AddBulkTagValue("RC" + i.ToString, txtRC.Text.ToString.PadLeft(2, "0"c), False)
          Else
            Preset.AddBulkTagValue("RC" + i.ToString, Space(2), False)
          End If
        Next

        ' The date is converted to text first and padded to at least 10 characters; a longer
        ' string is kept whole.
        Preset.AddBulkTagValue("ExtDateFrom", .DtpExtDateFrom.ValueOnScreen.ToString.PadRight(10, " "c), False)
        Preset.AddBulkTagValue("ExtDateTo", .DtpExtDateTo.ValueOnScreen.ToString.PadRight(10, " "c), False)
        Preset.AddBulkTagValue("RptDateFrom", .DtpRptDateFrom.ValueOnScreen.ToString.PadRight(10, " "c), False)
        Preset.AddBulkTagValue("RptDateTo", .DtpRptDateTo.ValueOnScreen.ToString.PadRight(10, " "c), False)

        If DirectCast(.TxtDaysCont, TextBox).Text.Trim <> "" Then
          Preset.AddBulkTagValue("DaysCont", DirectCast(.TxtDaysCont, TextBox).Text.ToString.PadLeft(4, "0"c), False)
        Else
          Preset.AddBulkTagValue("DaysCont", Space(4), False)
        End If

        ' SelectedValue is Nothing when no item is selected, and ToString then throws into the
        ' Catch. PadRight(1) turns an empty value into a single space.
        Preset.AddBulkTagValue("SortBy", .CboSortBy.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("IncludeTerm", .CboIncludeTerm.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("ReportType", .CboReportType.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("Print", .CboPrint.SelectedValue.ToString.PadRight(1, " "c), False)
        ' Here an empty box is stored as "0", not as a blank, because PadLeft fills with zeros.
        Preset.AddBulkTagValue("SSNMask", DirectCast(.TxtSSNMask, TextBox).Text.ToString.PadLeft(1, "0"c), False)

        Preset.SaveBulkTags(PresetSystem, "SEN100", "00", "0001")
      End With
    Catch ex As Exception
      MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Try

  End Sub

#End Region

#Region "PAY"

#Region "'Pay021'"

  ''' <summary>
  ''' Queues PAY021's choices and four lists of ten codes, then saves them. Any failure is shown to
  ''' the user and skips the save.
  ''' </summary>
  Sub SavePAY021()

    Try
      With PAY021
        Preset.AddBulkTagValue("ReportTitle", DirectCast(.txtReportTitle, TextBox).Text.ToString.PadRight(30, " "c), False)
        Preset.AddBulkTagValue("PayrollType", .cboPayrollType.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("SortOption", .cboSortOption.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("SSNMask", .cboSSNMask.SelectedValue.ToString.PadRight(1, " "c), False)
        Preset.AddBulkTagValue("Terminated", .cboTerminated.SelectedValue.ToString.PadRight(1, " "c), False)
        ' The date text is padded to at least 10 characters, as in SaveSEN100.
        Preset.AddBulkTagValue("TermDate", .dtpTermDate.ValueOnScreen.ToString.PadRight(10, " "c), False)

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtBU" + i.ToString
          Dim txtBU As TextBox = DirectCast(PAY021.Controls.Item(Temp), TextBox)

          If txtBU.Text.Trim <> "" Then
            Preset.AddBulkTagValue("BU" + i.ToString, txtBU.Text.ToString.PadLeft(2, "0"c), False)
          Else
            Preset.AddBulkTagValue("BU" + i.ToString, Space(2), False)
          End If
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtRC" + i.ToString
          Dim txtRC As TextBox = DirectCast(PAY021.Controls.Item(Temp), TextBox)

          If txtRC.Text.Trim <> "" Then
            Preset.AddBulkTagValue("RC" + i.ToString, txtRC.Text.ToString.PadLeft(2, "0"c), False)
          Else
            Preset.AddBulkTagValue("RC" + i.ToString, Space(2), False)
          End If
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtCG" + i.ToString
          Dim txtCG As TextBox = DirectCast(PAY021.Controls.Item(Temp), TextBox)

          If txtCG.Text.Trim <> "" Then
            ' CG codes are text-padded on the right, so "AB" becomes "AB  ". BU, RC and PL are
            ' zero-filled on the left instead, so PL "12" becomes "0012".
            Preset.AddBulkTagValue("CG" + i.ToString, txtCG.Text.ToString.PadRight(4, " "c), False)
          Else
            Preset.AddBulkTagValue("CG" + i.ToString, Space(4), False)
          End If
        Next

        For i As Integer = 1 To 10
          Dim Temp As String = "TxtPL" + i.ToString
          Dim txtPL As TextBox = DirectCast(PAY021.Controls.Item(Temp), TextBox)

          If txtPL.Text.Trim <> "" Then
            Preset.AddBulkTagValue("PL" + i.ToString, txtPL.Text.ToString.PadLeft(4, "0"c), False)
          Else
            Preset.AddBulkTagValue("PL" + i.ToString, Space(4), False)
          End If
        Next
        ' SaveBulkTags sits inside the Try, so it runs only after all 46 tags have been queued
        ' without error.
        Preset.SaveBulkTags(PresetSystem, "PAY021", "00", "0001")
      End With
    Catch ex As Exception
      MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Try

  End Sub

#End Region

#End Region

  ''' <summary>
  ''' Queues PAYUIL's choices and its indexed boxes, then saves them. Only the per-box Try blocks
  ''' catch errors; a failure in the combo reads, the Email line or the save reaches the caller.
  ''' </summary>
  Sub SavePAYUIL()

    With PAYUIL
      ' No Try covers these reads, so an empty selection throws out of the method before anything
      ' is saved.
      Preset.AddBulkTagValue("IDType", .cboIDType.SelectedValue.ToString.PadRight(1, " "c), False)
      Preset.AddBulkTagValue("Frequency", .cboFrequency.SelectedValue.ToString.PadRight(2, " "c), False)

      ' Every index scans the whole Controls collection, so each qtxtBU box is found by its name
      ' rather than by its position.
      For index As Integer = 1 To 20

        For Each ctrl As Control In PAYUIL.Controls

          ' GetType Is requires the exact type, so a control derived from TELTANORTextBox is
          ' skipped. An index with no matching control writes no tag at all, unlike the SEN100
          ' blanks.
          If ctrl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
            Dim tb As TELTANORSystem.GUI.Controls.TELTANORTextBox = DirectCast(ctrl, TELTANORSystem.GUI.Controls.TELTANORTextBox)

            Try
              If ctrl.Name = "qtxtBU" & index Then
                ' The text is trimmed and then space-padded on the right, so " 7" is stored as "7
                ' ", not "07".
                Preset.AddBulkTagValue("BU" + index.ToString, CStr(tb.Text).Trim.ToString.PadRight(2, " "c), False)
              End If
            Catch ex As Exception

            End Try
          End If
        Next

      Next
      ' One scan per index checks three name patterns, and one control can match only one of them.
      For index As Integer = 1 To 8


        For Each ctrl As Control In PAYUIL.Controls
          If ctrl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
            Dim qtxt As TELTANORSystem.GUI.Controls.TELTANORTextBox = DirectCast(ctrl, TELTANORSystem.GUI.Controls.TELTANORTextBox)

            Try
              If ctrl.Name = "qtxtDeduction" & index Then
                ' Deductions are right-aligned with spaces: "12" becomes "  12".
                Preset.AddBulkTagValue("Ded" + index.ToString, CStr(qtxt.Text).Trim.ToString.PadLeft(4, " "c), False)
              End If
              If ctrl.Name = "txtEmprMonPd" & index Then
                Preset.AddBulkTagValue("MonPd" + index.ToString, CStr(qtxt.Text).Trim.ToString.PadRight(2, " "c), False)
              End If
              If ctrl.Name = "txtNumOver" & index Then
                Preset.AddBulkTagValue("NumOver" + index.ToString, CStr(qtxt.Text).Trim.ToString.PadRight(3, " "c), False)
              End If

            Catch ex As Exception

            End Try
          End If
        Next


      Next

      ' Email is padded to at least 60 characters; longer text is stored whole.
      Preset.AddBulkTagValue("Email", CStr(.txtEmail.Text).Trim.ToString.PadRight(60, " "c), False)
      Preset.SaveBulkTags(PresetSystem, "PAYUIL", "00", "0001")


    End With

  End Sub

#Region "'DED'"

  ''' <summary>
  ''' Stores the title and year text as typed, with no padding.
  ''' </summary>
  Sub SaveDED580()

    With DED580

      Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
      ' The district is the first two characters of the selected item. A selection is required,
      ' and the item text must be at least two characters long, or this line throws and nothing is
      ' saved.
      Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
      Preset.AddBulkTagValue("Year", CStr(.qtxtFY.Text), False)
      Preset.SaveBulkTags(PresetSystem, "DED580", "00", "0001")
    End With
  End Sub

  ''' <summary>
  ''' Queues the district, name, run option and ten rows of selection fields, then saves them.
  ''' </summary>
  Sub SaveDEDCSB()

    With DEDCSB

      'Dist Processing
      If .qcboDistrict.ListCount = 0 Then
        ' Dist is the only tag in these routines queued with True as the third argument. With an
        ' empty list, the code is taken from the typed text, which must hold at least two
        ' characters.
        Preset.AddBulkTagValue("Dist", CStr(.qcboDistrict.Text.Substring(0, 2)), True)
      Else
        Preset.AddBulkTagValue("Dist", .qcboDistrict.Items(.qcboDistrict.SelectedIndex).ToString.Substring(0, 2), True)
      End If

      Preset.AddBulkTagValue("Name", CStr(.qtxtReportName.Text), False)
      ' The option is stored by its index, not by its text.
      Preset.AddBulkTagValue("RunOpt", CStr(.qcboRunOption.SelectedIndex.ToString), False)

      For i As Integer = 0 To 9

        Dim PrevI As Integer
        ' The suffix steps by 38 per row: rows 0, 1 and 9 produce suffixes 0, 38 and 342, so row
        ' 1's first tag is "VD38".
        PrevI = i * 38

        ' If a row fails partway, the empty Catch drops that row's remaining tags and the loop
        ' goes on to the next row. SaveBulkTags still runs.
        Try
          ' Row values are passed as they are, with no padding or blank handling.
          Preset.AddBulkTagValue("VD" & (PrevI), (.SelectionFields(i).VolDed), False)
          Preset.AddBulkTagValue("PlCode" & (PrevI), (.SelectionFields(i).PlanCode), False)
          Preset.AddBulkTagValue("Code01" & (PrevI), (.SelectionFields(i).Code01), False)
          Preset.AddBulkTagValue("Code02" & (PrevI), (.SelectionFields(i).Code02), False)
          Preset.AddBulkTagValue("Code03" & (PrevI), (.SelectionFields(i).Code03), False)
          Preset.AddBulkTagValue("Code04" & (PrevI), (.SelectionFields(i).Code04), False)
          Preset.AddBulkTagValue("Code05" & (PrevI), (.SelectionFields(i).Code05), False)
          Preset.AddBulkTagValue("Code06" & (PrevI), (.SelectionFields(i).Code06), False)
          Preset.AddBulkTagValue("Code07" & (PrevI), (.SelectionFields(i).Code07), False)
          Preset.AddBulkTagValue("Code08" & (PrevI), (.SelectionFields(i).Code08), False)
          Preset.AddBulkTagValue("Code09" & (PrevI), (.SelectionFields(i).Code09), False)
          Preset.AddBulkTagValue("Code10" & (PrevI), (.SelectionFields(i).Code10), False)
          Preset.AddBulkTagValue("SkipIH" & (PrevI), (.SelectionFields(i).SkipIH), False)
          Preset.AddBulkTagValue("SkipFR" & (PrevI), (.SelectionFields(i).SkipFreq), False)
          Preset.AddBulkTagValue("EOpt" & (PrevI), (.SelectionFields(i).EmployeeOpt), False)
          Preset.AddBulkTagValue("EOld" & (PrevI), (.SelectionFields(i).EmployeeOld), False)
          Preset.AddBulkTagValue("ENew" & (PrevI), (.SelectionFields(i).EmployeeNew), False)
          Preset.AddBulkTagValue("ROpt" & (PrevI), (.SelectionFields(i).EmployerOpt), False)
          Preset.AddBulkTagValue("ROld" & (PrevI), (.SelectionFields(i).EmployerOld), False)
          Preset.AddBulkTagValue("RNew" & (PrevI), (.SelectionFields(i).EmployerNew), False)
          Preset.AddBulkTagValue("MinOpt" & (PrevI), (.SelectionFields(i).MinimumOpt), False)
          Preset.AddBulkTagValue("MinOld" & (PrevI), (.SelectionFields(i).MinimumOld), False)
          Preset.AddBulkTagValue("MinNew" & (PrevI), (.SelectionFields(i).MinimumNew), False)
          Preset.AddBulkTagValue("MaxOpt" & (PrevI), (.SelectionFields(i).MaximumOpt), False)
          Preset.AddBulkTagValue("MaxOld" & (PrevI), (.SelectionFields(i).MaximumOld), False)
          Preset.AddBulkTagValue("MaxNew" & (PrevI), (.SelectionFields(i).MaximumNew), False)
          Preset.AddBulkTagValue("BalOpt" & (PrevI), (.SelectionFields(i).BalanceOpt), False)
          Preset.AddBulkTagValue("BalOld" & (PrevI), (.SelectionFields(i).BalanceOld), False)
          Preset.AddBulkTagValue("BalNew" & (PrevI), (.SelectionFields(i).BalanceNew), False)
          Preset.AddBulkTagValue("LimOpt" & (PrevI), (.SelectionFields(i).LimitOpt), False)
          Preset.AddBulkTagValue("LimOld" & (PrevI), (.SelectionFields(i).LimitOld), False)
          Preset.AddBulkTagValue("limNew" & (PrevI), (.SelectionFields(i).LimitNew), False)
          Preset.AddBulkTagValue("SubOpt" & (PrevI), (.SelectionFields(i).SubjectOpt), False)
          Preset.AddBulkTagValue("SubOld" & (PrevI), (.SelectionFields(i).SubjectOld), False)
          Preset.AddBulkTagValue("SubNew" & (PrevI), (.SelectionFields(i).SubjectNew), False)
          Preset.AddBulkTagValue("FrOpt" & (PrevI), (.SelectionFields(i).FreqSchedOpt), False)
          Preset.AddBulkTagValue("FrOld" & (PrevI), (.SelectionFields(i).FreqSchedOld), False)
          Preset.AddBulkTagValue("FrNew" & (PrevI), (.SelectionFields(i).FreqSchedNew), False)
        Catch ex As Exception

        End Try

      Next

      Preset.SaveBulkTags(PresetSystem, "DEDCSB", "00", "0001")
    End With

  End Sub

  ''' <summary>
  ''' Stores every combo choice by its index and the district and range boxes as raw text.
  ''' </summary>
  Sub SaveDEDCSD()

    With DEDCSD

      Preset.AddBulkTagValue("Action", .qcmbBxAction.SelectedIndex.ToString, False)
      Preset.AddBulkTagValue("DistFrom", .qcmbBxFrom.Text, False)
      Preset.AddBulkTagValue("DistTo", .qcmbBxTo.Text, False)
      Preset.AddBulkTagValue("From", .qtxtFrom.Text, False)
      Preset.AddBulkTagValue("To", .qtxtTo.Text, False)
      Preset.AddBulkTagValue("Option", .qcboOption.SelectedIndex.ToString, False)
      Preset.AddBulkTagValue("Zero", .qcboZero.SelectedIndex.ToString, False)
      Preset.AddBulkTagValue("RptOpt", .qcboReportOpt.SelectedIndex.ToString, False)
      For i As Integer = 1 To 10
        ' i.ToString("00") gives "01".."10", so these tags are BU01..BU10, not the BU1..BU10 used
        ' by the other routines. Find with True also searches nested containers, and (0) takes the
        ' first match; with no match the array is empty and indexing it throws.
        Preset.AddBulkTagValue("BU" & i.ToString("00"), .Controls.Find("qtxtBU" & i.ToString("00"), True)(0).Text, False)
      Next
      Preset.AddBulkTagValue("Name", .qtxtReportName.Text, False)
      Preset.SaveBulkTags(PresetSystem, "DEDCSD", "00", "0001")
    End With

  End Sub
#End Region

#Region "'CRD'"

  ''' <summary>
  ''' Stores one tag with the credit file text as typed.
  ''' </summary>
  Sub SaveCRDCAI()
    With CRDCAI
      Preset.AddBulkTagValue("CredFile", CStr(.qtxtCredFile.Text), False)
      Preset.SaveBulkTags(PresetSystem, "CRDCAI", "00", "0001")
    End With
  End Sub

#End Region

#Region "Saving Object Programs"

  ''' <summary>
  ''' Stores the title, the sort value and ten IDs taken from the form's UcMFSystemID1 control.
  ''' </summary>
  Sub SavePRD100()

    With PRD100

      Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
      Preset.AddBulkTagValue("Sort", CStr(.qcmbSort.SelectedValue.ToString), False)
      ' The 11-slot array is replaced by whatever GetValues returns. The loop reads indexes 0..9,
      ' so the returned array needs at least ten elements.
      Dim vals(10) As String

      vals = .UcMFSystemID1.GetValues(True)

      For i As Integer = 0 To 9
        ' Tags are numbered from 1: vals(0) goes to ID1 and vals(9) to ID10.
        Preset.AddBulkTagValue("ID" + (i + 1).ToString, CStr(vals(i).ToString), False)
      Next

      Preset.SaveBulkTags(PresetSystem, "PRD100", "00", "0001")
    End With
  End Sub
  ''' <summary>
  ''' Reads the same PRD100 fields as SavePRD100 and differs only in the program code passed to
  ''' SaveBulkTags.
  ''' </summary>
  Sub SavePRD110()

    With PRD100

      Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
      Preset.AddBulkTagValue("Sort", CStr(.qcmbSort.SelectedValue.ToString), False)
      Dim vals(10) As String

      vals = .UcMFSystemID1.GetValues(True)

      For i As Integer = 0 To 9
        Preset.AddBulkTagValue("ID" + (i + 1).ToString, CStr(vals(i).ToString), False)
      Next

      Preset.SaveBulkTags(PresetSystem, "PRD110", "00", "0001")
    End With
  End Sub
  ''' <summary>
  ''' Reads the same PRD100 fields as SavePRD100 and differs only in the program code passed to
  ''' SaveBulkTags.
  ''' </summary>
  Sub SavePRD120()

    With PRD100

      Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
      Preset.AddBulkTagValue("Sort", CStr(.qcmbSort.SelectedValue.ToString), False)
      Dim vals(10) As String

      vals = .UcMFSystemID1.GetValues(True)

      For i As Integer = 0 To 9
        Preset.AddBulkTagValue("ID" + (i + 1).ToString, CStr(vals(i).ToString), False)
      Next

      Preset.SaveBulkTags(PresetSystem, "PRD120", "00", "0001")
    End With
  End Sub


  ''' <summary>
  ''' Stores PE0910's title, mode, year, description, district and posting date as unpadded text.
  ''' </summary>
  Sub SavePE0910()

    With PE0910

      Preset.AddBulkTagValue("Title", CStr(.qtxtBxRpTitle.Text), False)
      Preset.AddBulkTagValue("Mode", CStr(.qcmbMode.SelectedValue.ToString), False)
      Preset.AddBulkTagValue("Year", CStr(.qtxtYear.Text), False)
      Preset.AddBulkTagValue("PostDesc", CStr(.qtxtPostDesc.Text), False)
      ' The same two-character district rule as SaveDED580 applies: a selected item at least two
      ' characters long is required.
      Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
      Preset.AddBulkTagValue("Date", CStr(.qdatePostingDate.DateOnScreen.ToString), False)

      Preset.SaveBulkTags(PresetSystem, "PE0910", "00", "0001")
    End With
  End Sub


#End Region

#End Region

End Class
