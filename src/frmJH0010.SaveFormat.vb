' Validates a report-format entry form, turns it into one header record plus up to 200 field
' records, and sends them to the server through the shared socket proxy. BuildFieldParm checks the
' format ID, description and every grid row, calling EditFieldRow per row to total each line's
' width. It then fills _SaveDIFormat and _SaveDFormat, which SaveFormat and SaveFields serialize
' as sub-commands 03 and 04; SaveDone sends an empty sub-command 05. Each send registers the
' callbacks and spins on Application.DoEvents until _IsProcessing turns False. The control
' handlers enable or lock inputs according to the inactive flag and whether a format ID is held.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.QSSCUSTM
Imports SharedControls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class frmJH0010
	Inherits System.Windows.Forms.Form

#Region "Database Functions"
	Private Function BuildFieldParm() As Boolean

		BuildFieldParm = False

		' Focusing the ID box first leaves any cell edit in progress in the grid before the rows
		' are read.
		qtxtFormatID.Focus()

		If qtxtFormatID.Text.Trim = "" Then
			DisplayMsg("Format ID is required.")
			qtxtFormatID.Focus()
			Return False
		End If

		' The existence check runs only while booFormatIDRead is False. Typing in the ID box
		' resets that flag, so a changed ID is checked again.
		If booFormatIDRead = False Then
			' The lookup key is the user's DiNo made three characters long with "0" as the fill
			' character, followed by the upper-cased format ID.
			Dim loBookUserID As Integer = TELTANORClass.UserDiNo
			Dim loScreenMissing As String = GetFixedLengthString(loBookUserID.ToString.Trim, 3, "0"c, False) _
									  & qtxtFormatID.Text.ToUpper
			GetFormat(EntryPoint._MySocketProxy, loScreenMissing)
			If booRecordFound = True Then
				DisplayMsg("The Format ID already exists.")
				Return False
			End If
		End If

		If qtxtDescription.Text.Trim = "" Then
			DisplayMsg("Format Description is required.")
			qtxtDescription.Focus()
			Return False
		End If

		ReDim HLineLength(9)
		ReDim DLineLength(9)
		ReDim FLineLength(9)
		ReDim GLineLength(9)

		Dim loCount As Integer
		' Each of the 200 grid rows is checked and its size is added to its line's total. The
		' first bad row stops the save.
		For loCount = 0 To 199
			If EditFieldRow(loCount) = False Then
				Return False
			End If
		Next loCount

		Dim loFieldSize As Integer = CInt(qddSize.Text.ToString)
		' For example, D3 fields of sizes 30 and 60 total 90, so a limit of 80 rejects line D3.
		For loCount = 1 To 9
			If HLineLength(loCount) > loFieldSize Then
				DisplayMsg("Line H" & loCount & " is too long.  The limit is " & loFieldSize)
				Return False
			End If
			If DLineLength(loCount) > loFieldSize Then
				DisplayMsg("Line D" & loCount & " is too long.  The limit is " & loFieldSize)
				Return False
			End If
			If FLineLength(loCount) > loFieldSize Then
				DisplayMsg("Line F" & loCount & " is too long.  The limit is " & loFieldSize)
				Return False
			End If
			If GLineLength(loCount) > loFieldSize Then
				DisplayMsg("Line G" & loCount & " is too long.  The limit is " & loFieldSize)
				Return False
			End If
		Next loCount

		With _SaveDIFormat
			.DiNo = TELTANORClass.UserDiNo
			.FormatId = qtxtFormatID.Text.ToUpper
			.FormatName = qtxtDescription.Text
			.ReportSize = qddSize.SelectedValue.ToString
			.ReportType = qcmbType.SelectedValue.ToString
			.ActiveFlag = qcmbInactive.SelectedValue.ToString
		End With

		Dim loChangeFlag As Boolean = False
		Dim loFormatCtr As Integer = 0
		' Only rows with a non-blank Size (column 4) become field records. _SaveDFormat grows by
		' one slot per such row, and loFormatCtr counts the completed records.
		For loCount = 0 To 199
			Try
				If qgrdFields.Item(4, loCount).Value IsNot Nothing AndAlso qgrdFields.Item(4, loCount).Value.ToString.Trim <> "" Then
					loChangeFlag = True
					ReDim Preserve _SaveDFormat(loFormatCtr)
					With _SaveDFormat(loFormatCtr)
						.DiNo = TELTANORClass.UserDiNo
						.FormatId = qtxtFormatID.Text.ToUpper
						Dim loCheckItem As DataRow()
						' The field number is padded to three digits with leading zeros to match
						' FldNum in the field-name table. Only the first matching row's FldName is
						' used.
						loCheckItem = EntryPoint._FieldNameDataTable.Select("FldNum = " _
										 & qgrdFields.Item(0, loCount).Value.ToString.PadLeft(3, "0"c))
						.FieldName = loCheckItem(0)("FldName").ToString
						' Title, divider and justify are optional cells; a missing value leaves
						' that member as it was.
						Try
							.FieldTitle = qgrdFields.Item(2, loCount).Value.ToString
						Catch ex As Exception
						End Try
						.FieldSize = CInt(qgrdFields.Item(4, loCount).Value.ToString)
						Try
							.FieldDivider = qgrdFields.Item(5, loCount).Value.ToString
						Catch ex As Exception
						End Try
						Dim loInsert As String = ""
						Try
							loInsert = qgrdFields.Item(6, loCount).Value.ToString
							Select Case loInsert
								Case "Right"
									.FieldJustify = "R"
								Case "Left"
									.FieldJustify = "L"
								Case "Center"
									.FieldJustify = "C"
								Case " "
									.FieldJustify = " "
							End Select
						Catch ex As Exception
						End Try

						' The section letter is stored as an area code: H becomes A, G becomes B,
						' D stays D and F stays F. The second character of Line becomes LineIdNo.
						Dim loSect As String = qgrdFields.Item(3, loCount).Value.ToString.Substring(0, 1)
						Select Case loSect
							Case "H", "h"
								.LineIdArea = "A"
							Case "G", "g"
								.LineIdArea = "B"
							Case "D", "d"
								.LineIdArea = "D"
							Case "F", "f"
								.LineIdArea = "F"
						End Select
						.LineIdNo = qgrdFields.Item(3, loCount).Value.ToString.Substring(1, 1)

						loFormatCtr = loFormatCtr + 1
					End With
				End If
			Catch ex As Exception
				' A slot is added before its record is filled. So when a failure happens
				' mid-record, Length is loFormatCtr + 1, and the unfinished slot is dropped. If
				' the failure happens before any slot is added, Length equals loFormatCtr and the
				' row is passed over.
				If loChangeFlag AndAlso _SaveDFormat.Length > loFormatCtr Then
					ReDim Preserve _SaveDFormat(loFormatCtr - 1)
					DisplayMsg("The entered line could not be read.")
					qgrdFields.Focus()
					qgrdFields.CurrentCell = qgrdFields.Item(0, loCount)
					Return False
				End If
			End Try
		Next loCount

		If loChangeFlag = False Then
			DisplayMsg("At least one field must be entered.")
			Return False
		End If

		Return True

	End Function
	Private Function EditFieldRow(ByVal intRow As Integer) As Boolean

		EditFieldRow = False

		' Rows with no value in column 7 are not checked.
		If qgrdFields.GetCellValue(7, intRow) Is Nothing Then
			Return True
		End If

		qgrdFields.GetCellValue(7, intRow).ToString()
		' A row whose Field, Line and Size cells are all empty counts as blank and passes.
		If qgrdFields.Item(0, intRow).Value Is Nothing OrElse qgrdFields.Item(0, intRow).Value.ToString.Length = 0 Then
			If qgrdFields.Item(3, intRow).Value Is Nothing OrElse qgrdFields.Item(3, intRow).Value.ToString.Length = 0 Then
				If qgrdFields.Item(4, intRow).Value Is Nothing OrElse qgrdFields.Item(4, intRow).Value.ToString.Length = 0 Then
					Return True
				End If
			End If
		End If

		Try
			If qgrdFields.Item(0, intRow).Value.ToString() = "" Then
				DisplayMsg("The entered line has missing fields.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(0, intRow)
				Return False
			End If
		Catch ex As Exception
			DisplayMsg("The entered line has missing fields.")
			qgrdFields.Focus()
			qgrdFields.CurrentCell = qgrdFields.Item(0, intRow)
			Return False
		End Try

		Try
			If qgrdFields.Item(3, intRow).Value.ToString() = "" Then
				DisplayMsg("The entered line has missing fields.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(3, intRow)
				Return False
			End If

			' The second character of Line must be a digit from 1 to 9, because it indexes the
			' line-length arrays.
			If Not IsNumeric(Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1)) _
			 Or Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1) = "0" Then
				DisplayMsg("The second character of Line must be 1 - 9.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(3, intRow)
				Return False
			End If

			' The size text and the digit index are converted implicitly. For example, Line "h2"
			' with Size "15" adds 15 to HLineLength(2).
			Select Case Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 1, 1)
				Case "H", "h"
					HLineLength(Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1)) _
					  += qgrdFields.Item(4, intRow).Value.ToString
				Case "G", "g"
					GLineLength(Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1)) _
					  += qgrdFields.Item(4, intRow).Value.ToString
				Case "D", "d"
					DLineLength(Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1)) _
					  += qgrdFields.Item(4, intRow).Value.ToString()
				Case "F", "f"
					FLineLength(Strings.Mid(qgrdFields.Item(3, intRow).Value.ToString, 2, 1)) _
					  += qgrdFields.Item(4, intRow).Value.ToString()
				Case Else
					DisplayMsg("The first character of Line must be H, G, D, or F.")
					qgrdFields.Focus()
					qgrdFields.CurrentCell = qgrdFields.Item(3, intRow)
					Return False
			End Select
		Catch ex As Exception
			If qgrdFields.Item(3, intRow).Value Is Nothing Then
				DisplayMsg("The entered line has missing fields.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(3, intRow)
				Return False
			End If
		End Try

		Try
			If qgrdFields.Item(4, intRow).Value.ToString() = "" Then
				DisplayMsg("The entered line has missing fields.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(4, intRow)
				Return False
			End If
			If Not IsNumeric(qgrdFields.Item(4, intRow).Value.ToString()) Then
				DisplayMsg("Size must be numeric.")
				qgrdFields.Focus()
				qgrdFields.CurrentCell = qgrdFields.Item(4, intRow)
				Return False
			End If
		Catch ex As Exception
			DisplayMsg("The entered line has missing fields.")
			qgrdFields.Focus()
			qgrdFields.CurrentCell = qgrdFields.Item(4, intRow)
			Return False
		End Try

		Return True

	End Function
	''' <summary>
	''' Sends the format header (sub-command 03) built from _SaveDIFormat, followed by the count of
	''' field records that will follow.
	''' </summary>
	Protected Friend Function SaveFormat(ByRef SearchSocket As TELTANORSocketProxy) As String

		Dim strMessage As String = Nothing

		Dim loView As String
		'***************************************************
		'* Build out the masterfile string
		'***************************************************
		Dim loSaveCount As Integer
		' When _SaveDFormat was never created, reading Length throws, and the count is taken as 0.
		Try
			loSaveCount = _SaveDFormat.Length
		Catch
			loSaveCount = 0
		End Try

		' The record count is appended as three digits, so 12 field records add "012".
		loView = _SaveDIFormat.AsString(EntryPoint._MySocketProxy.ServerDataType) & loSaveCount.ToString.PadLeft(3, "0"c)
		'****************************************************
		'* Setup the data socket call back delegate
		'****************************************************
		EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
		EntryPoint._HRSCB.ResetRecords()
		DisplayMsg("Registering Callback Delegate..")
		AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
		AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
		'*****************************************************
		'* Assign the search socket object we will use
		'*****************************************************
		DisplayMsg("Sending query to server..")
		_SearchSocket = SearchSocket
		_SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
		Dim loCommand As New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "05", "03", "00", "N", loView)
		' The flag must be set before sending; the wait loop below runs until it becomes False.
		_IsProcessing = True
		With _SearchSocket
			.CommandInfo = loCommand
			.SendCommand(.TaskInfo, .CommandInfo)
		End With
		'*****************************************************
		'* Send the query and wait for the response
		'*****************************************************
		DisplayMsg("Query sent waiting for server..")
		While _IsProcessing
			' DoEvents keeps the form pumping messages while it waits, so the socket callbacks can
			' run on the UI thread.
			Application.DoEvents()
		End While

	End Function
	''' <summary>
	''' Sends the field records (sub-command 04) in batches of at most 100 records, each batch as
	''' one command and each followed by a wait for the reply.
	''' </summary>
	Protected Friend Function SaveFields(ByRef SearchSocket As TELTANORSocketProxy) As String

		Dim strMessage As String = Nothing

		'****************************************************************** 
		'* Loop for every group of 100 fields that need to be written
		'******************************************************************
		Dim loSaveCount As Integer = 1
		' At most two batches are sent, which matches the 200 grid rows that BuildFieldParm reads.
		If _SaveDFormat.Length > 100 Then
			loSaveCount = 2
		End If
		Dim loWhichHundred As Integer
		For loWhichHundred = 1 To loSaveCount
			Dim loView As String = ""
			Dim loHowManyTimes As Integer
			' With 150 records, batch 1 sends indexes 0 to 99 (loHowManyTimes = 99), and batch 2
			' sends 150 - 1 - 100 = 49 more, which is indexes 100 to 149. With exactly 100
			' records, the single batch sends 0 to 99.
			If _SaveDFormat.Length < 100 * loWhichHundred Then
				loHowManyTimes = _SaveDFormat.Length - 1 - (loWhichHundred - 1) * 100
			Else
				loHowManyTimes = 99
			End If
			Dim loCount As Integer
			For loCount = 0 To loHowManyTimes
				' Records are concatenated with no separator, each in the server's data type.
				loView += _SaveDFormat(loCount + (loWhichHundred - 1) * 100).AsString(EntryPoint._MySocketProxy.ServerDataType)
			Next loCount
			'****************************************************
			'* Setup the data socket call back delegate
			'****************************************************
			EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
			EntryPoint._HRSCB.ResetRecords()
			DisplayMsg("Registering Callback Delegate..")
			AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
			AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
			'*****************************************************
			'* Assign the search socket object we will use
			'*****************************************************
			DisplayMsg("Sending query to server..")
			_SearchSocket = SearchSocket
			_SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
			Dim loCommand As New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "05", "04", "00", "N", loView)
			_IsProcessing = True
			With _SearchSocket
				.CommandInfo = loCommand
				.SendCommand(.TaskInfo, .CommandInfo)
			End With
			'*****************************************************
			'* Send the query and wait for the response
			'*****************************************************
			DisplayMsg("Query sent waiting for server..")
			While _IsProcessing
				Application.DoEvents()
			End While
		Next loWhichHundred

	End Function
	''' <summary>
	''' Sends sub-command 05 with an empty payload. It uses the same callback registration and wait
	''' loop as the other two sends.
	''' </summary>
	Protected Friend Function SaveDone(ByRef SearchSocket As TELTANORSocketProxy) As String

		Dim strMessage As String = Nothing

		Dim loView As String = ""
		'****************************************************
		'* Setup the data socket call back delegate
		'****************************************************
		EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
		EntryPoint._HRSCB.ResetRecords()
		DisplayMsg("Registering Callback Delegate..")
		AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
		AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
		'*****************************************************
		'* Assign the search socket object we will use
		'*****************************************************
		DisplayMsg("Sending query to server..")
		_SearchSocket = SearchSocket
		_SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
		Dim loCommand As New TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "05", "05", "00", "N", loView)
		_IsProcessing = True
		With _SearchSocket
			.CommandInfo = loCommand
			.SendCommand(.TaskInfo, .CommandInfo)
		End With
		'*****************************************************
		'* Send the query and wait for the response
		'*****************************************************
		DisplayMsg("Query sent waiting for server..")
		While _IsProcessing
			Application.DoEvents()
		End While

	End Function
#End Region

#Region "Controls"
	''' <summary>
	''' Any change to the ID clears the held ID and the read flag. This forces a new existence check
	''' on the next save and makes District, Copy From and Retrieve usable again.
	''' </summary>
	Private Sub qtxtFormatID_TextChanged(sender As Object, e As EventArgs) Handles qtxtFormatID.TextChanged
		strHoldFormatID = ""
		booFormatIDRead = False
		qcmbDistrict.Enabled = True
		qtxtCopyFrom.Enabled = True
		tsmRetrieve.Enabled = True
		tlStrpBttnRetrieve.Enabled = True
	End Sub
	''' <summary>
	''' Status "I" locks every input and shows the inactive label. Otherwise editing is restored,
	''' and District, Copy From and Retrieve are re-enabled only when no format ID is held.
	''' </summary>
	Private Sub qcmbInactive_TextChanged(sender As Object, e As EventArgs) Handles qcmbInactive.TextChanged
		If qcmbInactive.SelectedValue.ToString = "I" Then
			qtxtCopyFrom.Enabled = False
			qtxtDescription.Enabled = False
			qcmbDistrict.Enabled = False
			qcmbType.Enabled = False
			qddSize.Enabled = False
			qgrdFields.Editable = False
			tsmRetrieve.Enabled = False
			tlStrpBttnRetrieve.Enabled = False

			qlblInactive.Visible = True
		Else
			If strHoldFormatID = "" Then
				qtxtCopyFrom.Enabled = True
				qcmbDistrict.Enabled = True
				tsmRetrieve.Enabled = True
				tlStrpBttnRetrieve.Enabled = True
			End If
			qtxtDescription.Enabled = True
			qcmbType.Enabled = True
			qddSize.Enabled = True
			qgrdFields.Editable = True

			qlblInactive.Visible = False
		End If
	End Sub
	''' <summary>
	''' Stores this user's restriction parameters for the JH0010ST entry in usersecJH0010, made 70
	''' characters long. When no key matches, the value stays at four spaces. If several keys match,
	''' the last one read wins.
	''' </summary>
	Private Sub GetUserSec()

		Dim loReturn As Boolean = False
		Dim loUserSec As New Dictionary(Of String, IMasterfileRetriever)
		loUserSec = QSSXDSProxy.USERSECRequestAll(New USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, loReturn)
		usersecJH0010 = "    "

		For Each current As KeyValuePair(Of String, IMasterfileRetriever) In loUserSec
			' Each key is made eight characters long and trimmed before it is compared.
			Dim prop As String = GetFixedLengthString(current.Key.Trim, 8, " "c, True)
			If prop.Trim = "JH0010ST" Then
				'  Get restriction parms
				usersecJH0010 = GetFixedLengthString(CType(current.Value, USERSEC256).Parms, 70, " "c, True)
			End If
		Next current

	End Sub
	Private Sub mnuClearSettings_Click(sender As Object, e As EventArgs) Handles mnuClearSettings.Click

		Dim confirmClearSettings As New Text.StringBuilder
		confirmClearSettings.AppendLine("This action will delete all your custom settings for this application.")
		confirmClearSettings.AppendLine("Are you sure you want to proceed?")
		' The flag records only the answer. No is the default button, and answering No sets the
		' flag back to False, which cancels an earlier Yes.
		booClearSettingsOnExit = (MsgBox(confirmClearSettings.ToString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes)

	End Sub
	Private Sub LoadSettings()
		LoadFormDMEensions()
	End Sub
#End Region

End Class
