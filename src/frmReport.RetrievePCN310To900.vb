' Fills the input controls of several report option forms from a saved preset, one Retrieve method
' per form. Each method asks Preset.GetBulkTags to load the tag set for its report key under
' PresetSystem, with the fixed arguments "00" and "0001". Only when that call returns True does it
' read named tags through Preset.BulkTagsValue and copy them into the form's controls inside a
' With block. Text boxes take the stored string directly, while combo boxes and date pickers
' receive the string through implicit conversion, wrapped in Try blocks so a value that won't
' convert or is out of range is skipped and the control keeps what it showed before. Each method
' loads its own tag set before reading, so none relies on another having run first.
Imports QSSNETBase
Imports QSSNETShared
Imports TELTANORNetDatabases

Partial Public Class frmReport
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Loads the PCN310 preset into the controls of the form referred to as PCN300. Tags are read
	''' one by one by name, and nothing here checks that a given tag is present before using what
	''' BulkTagsValue returns for it.
	''' </summary>
	Private Sub RetrievePcn310()
		With PCN300
			' When GetBulkTags returns anything but True, the whole block is skipped, every
			' control keeps its current contents and no message is raised.
			If Preset.GetBulkTags(PresetSystem, "PCN310", "00", "0001") = True Then
				.mskFirstSSN.Text = Preset.BulkTagsValue("FirstSSN", "")
				.qtxtYear.Text = Preset.BulkTagsValue("Year", "")
				Try
					' The stored string is converted to an Integer on assignment. For example "2"
					' selects the third entry if the list holds at least three items. "" or "abc"
					' fails conversion, and "7" on a five-item list is out of range; in both cases
					' the Catch swallows the error and leaves the previous selection.
					.qcmbRequest.SelectedIndex = Preset.BulkTagsValue("Request", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					' The string is converted to a Date before it reaches the picker. An empty or
					' unparseable value, or a date outside the picker's MinDate to MaxDate range,
					' is dropped by the Catch and the picker keeps its date.
					.qdtpEffective.Value = Preset.BulkTagsValue("EffDate", "")
				Catch eAll As Exception
				    'Not Good
				End Try
				Try
					.qcmbFormat.SelectedIndex = Preset.BulkTagsValue("Format", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					.qcmbPayEvents.SelectedIndex = Preset.BulkTagsValue("PayEvent", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					.qcmbSelectionOption.SelectedIndex = Preset.BulkTagsValue("SelOpt", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					.qcmbPayInterface.SelectedIndex = Preset.BulkTagsValue("PayInter", "")
				Catch eAll As Exception
				    'Not Good
				End Try
				Try
					.qcmbSortOption.SelectedIndex = Preset.BulkTagsValue("SortOpt", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					.qcmbAddressing.SelectedIndex = Preset.BulkTagsValue("Address", "")
				Catch eAll As Exception
				    'Not good
				End Try
				Try
					.qcmbPrinter.SelectedIndex = Preset.BulkTagsValue("Printer", "")
				Catch eAll As Exception
				    'Not good
				End Try
				.qtxtPayrollNumber.Text = Preset.BulkTagsValue("PayNum", "")
				Try
					.qcmbNewContract.SelectedIndex = Preset.BulkTagsValue("NewCont", "")
				Catch eAll As Exception
				    'Not good
				End Try
				.qtxtPayrollNumber.Text = Preset.BulkTagsValue("PayNum", "")
				' Plain Text assignments are not guarded, so an exception in any of them would end
				' the method and leave the controls after it unfilled.
				.mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
				.mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
				.mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
				.mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
				.mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
				Try
					' Unlike the other combo boxes, a failed index is retried as an item. A
					' numeric tag such as "1" selects by position, while stored entry text that
					' cannot become an Integer is handed to SelectedItem so the matching entry can
					' be chosen. That second assignment sits outside any Try, so an error there is
					' not caught in this method.
					.qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask", "")
				Catch eAll As Exception
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask", "")
				End Try
			End If
		End With
	End Sub

	''' <summary>
	''' Loads the PCN510 preset into the PCN510 form. Besides the fields it shares with the other
	''' reports, it restores the title, the balance, locked and loaded selectors, a name range, and
	''' ten slots each for contract types, pay codes and control groups.
	''' </summary>
	Private Sub RetrievePCN510()
		With PCN510
			If Preset.GetBulkTags(PresetSystem, "PCN510", "00", "0001") = True Then
				.qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
				.mskFirstSSN.Text = Preset.BulkTagsValue("FirstSSN", "")
				.qtxtYear.Text = Preset.BulkTagsValue("Year", "")
				' The bare Catch discards every exception type, so a bad Request value never
				' interrupts the remaining reads.
				Try
					.qcboRequest.SelectedIndex = Preset.BulkTagsValue("Request", "")
				Catch
					' Not good
				End Try

				Try
					.qdatEffective.Value = Preset.BulkTagsValue("EffDate", "")
				Catch
					' Not good
				End Try

				Try
					.qcboSort.SelectedIndex = Preset.BulkTagsValue("SortOpt", "")
				Catch
					' Not good
				End Try

				Try
					.qcboBalanceSel.SelectedIndex = Preset.BulkTagsValue("BalSel", "")
				Catch
					' Not good
				End Try

				Try
					.qcboLockedSel.SelectedIndex = Preset.BulkTagsValue("LockSel", "")
				Catch
					' Not good
				End Try

				Try
					.qcboLoadedSel.SelectedIndex = Preset.BulkTagsValue("LoadSel", "")
				Catch
					' Not good
				End Try

				.qtxtNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
				.qtxtNameTo.Text = Preset.BulkTagsValue("NameTo", "")

				' The ten contract-type, pay-code and control-group boxes map by number to tags
				' ending in 1 to 10, with the pay-code exception noted below.
				.qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
				.qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
				.qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
				.qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
				.qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
				.qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
				.qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
				.qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
				.qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
				.qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")

				.qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
				.qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
				.qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
				.qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
				.qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
				.qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
				.qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
				.qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
				.qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
				' The tenth pay-code box is filled from the tag PayCode0, not PayCode10; keep that
				' key in mind if the boxes or tags are renamed.
				.qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")

				.qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
				.qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
				.qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
				.qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
				.qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
				.qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
				.qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
				.qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
				.qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
				.qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")

				.mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
				.mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
				.mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
				.mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
				.mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
			End If
		End With
	End Sub

	''' <summary>
	''' Loads the PCN610 preset into the PCN610 form. It fills the same contract-type, pay-code,
	''' control-group and SSN groups as PCN510, plus a NextPay text box, but has only the sort and
	''' balance selectors and no effective date.
	''' </summary>
	Private Sub RetrievePCN610()
		With PCN610
			If Preset.GetBulkTags(PresetSystem, "PCN610", "00", "0001") = True Then
				.qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
				.qtxtYear.Text = Preset.BulkTagsValue("Year", "")
				.mskFirstSSN.Text = Preset.BulkTagsValue("FirstSSN", "")

				Try
					.qcboSort.SelectedIndex = Preset.BulkTagsValue("SortOpt", "")
				Catch
					' Not good
				End Try

				' NextPay goes in as plain text with no conversion, so it needs no Try.
				.qtxtNextPay.Text = Preset.BulkTagsValue("NextPay", "")
				Try
					.qcboBalanceSel.SelectedIndex = Preset.BulkTagsValue("BalSel", "")
				Catch
					' Not good
				End Try

				.qtxtNameFrom.Text = Preset.BulkTagsValue("NameFrom", "")
				.qtxtNameTo.Text = Preset.BulkTagsValue("NameTo", "")

				.qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
				.qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
				.qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
				.qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
				.qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
				.qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
				.qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
				.qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
				.qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
				.qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")

				.qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
				.qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
				.qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
				.qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
				.qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
				.qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
				.qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
				.qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
				.qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
				.qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")

				.qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
				.qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
				.qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
				.qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
				.qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
				.qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
				.qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
				.qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
				.qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
				.qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")

				.mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
				.mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
				.mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
				.mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
				.mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
			End If
		End With
	End Sub

	''' <summary>
	''' Loads the PCN900 preset into the PCN900 form. It restores only the title, year, one selector
	''' and the grouped code and SSN fields, with no first-SSN or name-range fields.
	''' </summary>
	Private Sub RetrievePCN900()
		With PCN900
			If Preset.GetBulkTags(PresetSystem, "PCN900", "00", "0001") = True Then
				.qtxtReportTitle.Text = Preset.BulkTagsValue("Title", "")
				.qtxtYear.Text = Preset.BulkTagsValue("Year", "")

				Try
					' The run selector is filled from the tag SortOpt, the same key the other
					' reports use for their sort selectors.
					.qcboRun.SelectedIndex = Preset.BulkTagsValue("SortOpt", "")
				Catch
					' Not good
				End Try

				.qtxtContType1.Text = Preset.BulkTagsValue("CtType1", "")
				.qtxtContType2.Text = Preset.BulkTagsValue("CtType2", "")
				.qtxtContType3.Text = Preset.BulkTagsValue("CtType3", "")
				.qtxtContType4.Text = Preset.BulkTagsValue("CtType4", "")
				.qtxtContType5.Text = Preset.BulkTagsValue("CtType5", "")
				.qtxtContType6.Text = Preset.BulkTagsValue("CtType6", "")
				.qtxtContType7.Text = Preset.BulkTagsValue("CtType7", "")
				.qtxtContType8.Text = Preset.BulkTagsValue("CtType8", "")
				.qtxtContType9.Text = Preset.BulkTagsValue("CtType9", "")
				.qtxtContType10.Text = Preset.BulkTagsValue("CtType10", "")

				.qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
				.qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
				.qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
				.qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
				.qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
				.qtxtPayCode6.Text = Preset.BulkTagsValue("PayCode6", "")
				.qtxtPayCode7.Text = Preset.BulkTagsValue("PayCode7", "")
				.qtxtPayCode8.Text = Preset.BulkTagsValue("PayCode8", "")
				.qtxtPayCode9.Text = Preset.BulkTagsValue("PayCode9", "")
				' As in the other reports, the tenth pay-code box uses the tag PayCode0.
				.qtxtPayCode10.Text = Preset.BulkTagsValue("PayCode0", "")

				.qtxtCtrlGrp1.Text = Preset.BulkTagsValue("CtrGrp1", "")
				.qtxtCtrlGrp2.Text = Preset.BulkTagsValue("CtrGrp2", "")
				.qtxtCtrlGrp3.Text = Preset.BulkTagsValue("CtrGrp3", "")
				.qtxtCtrlGrp4.Text = Preset.BulkTagsValue("CtrGrp4", "")
				.qtxtCtrlGrp5.Text = Preset.BulkTagsValue("CtrGrp5", "")
				.qtxtCtrlGrp6.Text = Preset.BulkTagsValue("CtrGrp6", "")
				.qtxtCtrlGrp7.Text = Preset.BulkTagsValue("CtrGrp7", "")
				.qtxtCtrlGrp8.Text = Preset.BulkTagsValue("CtrGrp8", "")
				.qtxtCtrlGrp9.Text = Preset.BulkTagsValue("CtrGrp9", "")
				.qtxtCtrlGrp10.Text = Preset.BulkTagsValue("CtrGrp10", "")

				.mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
				.mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
				.mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
				.mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
				.mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
			End If
		End With
	End Sub

End Class
