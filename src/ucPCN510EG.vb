' Gathers the options for one report and packs them into a fixed-width text record that is then
' sent on as a request message. GetData reads the fields in a set order, cutting and padding each
' one to its width. Send, which is shared, builds a header and appends the record that GetData
' returns from the control held by frmReport. Each of the three lookup buttons records which kind
' of code it is picking in _LookupType and opens frmMasterFileSelect2. That form's ReturnData
' event then writes the chosen codes back into the ten matching boxes. _InteractedWithDate decides
' whether the effective date is sent or left blank.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Public Class ucPCN510EG
    Inherits UserControl

    Friend retrieve As String = ""
    ''' <summary>
    ''' Set to True only by a key press or a mouse down on qdatEffective, and read by GetData.
    ''' Nothing in this class sets it back to False, and ClearField does not either.
    ''' </summary>
    Private _InteractedWithDate As Boolean = False

#Region " Tag Related Variables "

    ''' <summary>
    ''' Holds "CT", "PC" or "CG", set by whichever lookup button was clicked last. ReturnData uses
    ''' it to choose which set of boxes to fill, and any other value, including the starting empty
    ''' string, makes ReturnData do nothing.
    ''' </summary>
    Dim _LookupType As String = ""

        ''' <summary>
        ''' Declared WithEvents so that MasterFileLookup_ReturnData stays attached. Each button
        ''' click assigns a new form here, which moves the handler to that new instance.
        ''' </summary>
        Private WithEvents MasterFileLookup As frmMasterFileSelect2

#End Region

#Region " Load Code "

        ''' <summary>
        ''' Gives the three lookup buttons the same icon and starts the effective date out cleared.
        ''' </summary>
        Private Sub ucPCN510EG_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'To set Button Image
        Me.qbtnContractType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        Me.qbttnControlGroup.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        Me.qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        'Clear Date
        Me.qdatEffective.ClearDate()

    End Sub

#End Region

#Region " Form Processes "

        ''' <summary>
        ''' The record layout is fixed by the order of the Append calls: title 30, year 2, first SSN
        ''' 9, request 1, date 10, sort 1, three selectors 1 each, name from 20, name to 20, ten
        ''' contract types of 2, ten pay codes of 2, ten control groups of 4, and five SSNs of 9. If
        ''' each GetFixedLengthString call returns exactly its width, that comes to 221 characters.
        ''' Changing any width or the order shifts every field after it.
        ''' </summary>
        Private Function GetData() As String


        Dim holdString As New System.Text.StringBuilder(2000)
        With holdString
            ' Unlike the other fields, the title is not cut first with Strings.Left, so its length
            ' is left entirely to GetFixedLengthString.
            .Append(GetFixedLengthString(Me.qtxtReportTitle.Text, 30, " "c, True))  'pass space contained in Report Tile
            .Append(GetFixedLengthString(Strings.Left(Me.qtxtYear.Text, 2), 2, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.mskFirstSSN.Text, 9), 9, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qcboRequest.Text, 1), 1, " "c, True))
            ' A date the user never touched always goes out as 10 spaces, whatever the control
            ' shows. A touched date whose text is "12/31/1899" is also sent as blanks.
            If _InteractedWithDate = True Then
                If Me.qdatEffective.Text = "12/31/1899" Then
                    .Append(Space(10))
                Else
                    .Append(GetFixedLengthString(Strings.Left(Me.qdatEffective.Text, 10), 10, " "c, True))
                End If
            Else
                .Append(Space(10))

            End If
            .Append(GetFixedLengthString(Strings.Left(Me.qcboSort.Text, 1), 1, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qcboBalanceSel.Text, 1), 1, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qcboLockedSel.Text, 1), 1, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qcboLoadedSel.Text, 1), 1, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qtxtNameFrom.Text, 20), 20, " "c, True))
            .Append(GetFixedLengthString(Strings.Left(Me.qtxtNameTo.Text, 20), 20, " "c, True))

            Dim stopct As Integer
            Dim holdtextboxname As String
            Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

            stopct = 1

            ' The boxes are found by name in Me.Controls, so qtxtContType1 through qtxtContType10
            ' must sit directly on this control. A name that is not found gives Nothing, and
            ' reading .Text on it then throws.
            Do While stopct <= 10
                holdtextboxname = "qtxtContType" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                .Append(GetFixedLengthString(Strings.Left(holdtextbox.Text, 2), 2, " "c, True))

                stopct += 1
            Loop

            stopct = 1

            Do While stopct <= 10
                holdtextboxname = "qtxtPayCode" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                .Append(GetFixedLengthString(Strings.Left(holdtextbox.Text, 2), 2, " "c, True))

                stopct += 1
            Loop

            stopct = 1

            Do While stopct <= 10
                holdtextboxname = "qtxtCtrlGrp" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                .Append(GetFixedLengthString(Strings.Left(holdtextbox.Text, 4), 4, " "c, True))

                stopct += 1
            Loop

            stopct = 1

            Dim holdmaskname As String
            Dim holdmask As MaskedTextBox

            ' Only five SSN masks exist, unlike the ten-box groups above. Each adds 9 characters,
            ' for 45 in all at the end of the record.
            Do While stopct <= 5
                holdmaskname = "mskSSN" + stopct.ToString
                holdmask = CType(Me.Controls(holdmaskname), MaskedTextBox)
                .Append(GetFixedLengthString(Strings.Left(holdmask.Text, 9), 9, " "c, True))

                stopct += 1
            Loop

        End With

        Return holdString.ToString

    End Function

    ''' <summary>
    ''' The built message comes back through msgSend. The record part is read from
    ''' My.Forms.frmReport.PCN510EG, the control on frmReport's default instance, not from any
    ''' instance that calls this. The header is "00", the DI number left-padded with zeros to 3, the
    ''' full year, the site left-padded to 4, 37 spaces and the program string. For example, a DI
    ''' number of "7" becomes "007" and a site of "12" becomes "0012". PadLeft never shortens a
    ''' value, so a longer one pushes every later field to the right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' First start with the User record 
        Dim msgtype As String = "00"
        Dim dino As String = UserDiNo.PadLeft(3, "0"c)
        Dim year As String = getFullYear(UserYear)
        Dim site As String = UserSite.PadLeft(4, "0"c)
        Dim program As String = "pcn510egst.!pjsch.!pact       "
        Dim filler1 As String = ""

        Dim stopct As Integer
        stopct = 1

        ' Builds the 37-space filler one character at a time, placed between the site and the
        ' program name.
        Do While stopct <= 37
            filler1 += " "
            stopct += 1
        Loop

        'Now Add the report Info to the string
        Dim holdrep As String = My.Forms.frmReport.PCN510EG.GetData()

        msgSend = msgtype + dino + year + site + filler1 + program + holdrep

    End Sub

    ''' <summary>
    ''' Appends MMDDYYYY to whatever dateStr already holds. The month and day are zero-padded to two
    ''' digits, so a month of 3 and a day of 7 give "03" and "07". The year is appended as it is,
    ''' with no padding.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)

        If myDate.Month.ToString.Length < 2 Then
            dateStr += "0" + myDate.Month.ToString
        Else
            dateStr += myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            dateStr += "0" + myDate.Day.ToString
        Else
            dateStr += myDate.Day.ToString
        End If

        dateStr += myDate.Year.ToString
    End Sub

        ''' <summary>
        ''' Resets every input to its default. The combo boxes go to indexes 0, 2, 1, 1 and 1, so
        ''' each must hold enough items or setting SelectedIndex throws. The same by-name lookups as
        ''' in GetData apply to the box groups here.
        ''' </summary>
        Public Sub ClearField()

            Me.qtxtReportTitle.Clear()

            Me.qtxtYear.Clear()

            Me.mskFirstSSN.Clear()

            Me.qcboRequest.SelectedIndex = 0

            Me.qdatEffective.ClearDate()

            Me.qcboSort.SelectedIndex = 2

            Me.qcboBalanceSel.SelectedIndex = 1

            Me.qcboLockedSel.SelectedIndex = 1

            Me.qcboLoadedSel.SelectedIndex = 1

            Me.qtxtNameFrom.Clear()
            Me.qtxtNameTo.Clear()

            Dim stopct As Integer
            Dim holdtextboxname As String
            Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

            stopct = 1

            Do While stopct <= 10
                holdtextboxname = "qtxtContType" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                holdtextbox.Clear()

                stopct += 1
            Loop

            stopct = 1

            Do While stopct <= 10
                holdtextboxname = "qtxtPayCode" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                holdtextbox.Clear()

                stopct += 1
            Loop

            stopct = 1

            Do While stopct <= 10
                holdtextboxname = "qtxtCtrlGrp" + stopct.ToString
                holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                holdtextbox.Clear()

                stopct += 1
            Loop

            stopct = 1

            Dim holdmaskname As String
            Dim holdmask As MaskedTextBox

            Do While stopct <= 5
                holdmaskname = "mskSSN" + stopct.ToString
                holdmask = CType(Me.Controls(holdmaskname), MaskedTextBox)
                holdmask.Clear()

                stopct += 1
            Loop

        End Sub

#End Region


        ''' <summary>
        ''' Only user key presses and mouse downs count as touching the date, so a value set from
        ''' code still leaves the date blank in GetData.
        ''' </summary>
        Private Sub qdatEffective_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qdatEffective.KeyPress
            _InteractedWithDate = True
        End Sub
        Private Sub qdatEffective_MouseDown(sender As Object, e As MouseEventArgs) Handles qdatEffective.MouseDown
            _InteractedWithDate = True
        End Sub


        ''' <summary>
        ''' Copies the ten current control group codes, in box order, into the array the lookup uses
        ''' for highlighting, and marks the lookup as "CG". Show opens the form modelessly and
        ''' returns at once, so the picked values arrive later through ReturnData. Any exception
        ''' here leaves the form unopened and the user is not told.
        ''' </summary>
        Private Sub qbttnControlGroup_Click(sender As Object, e As EventArgs) Handles qbttnControlGroup.Click

            Try

                '' Stored passed values
                Dim holdValues As String() = New String(9) {}

                ' Store passed values
                Dim position As Integer
                Dim stopct As Integer
                Dim holdtextboxname As String
                Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                position = 0

                stopct = 1

                Do While stopct <= 10
                    holdtextboxname = "qtxtCtrlGrp" + stopct.ToString
                    holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    holdValues(position) = holdtextbox.Text.ToString()
                    position += 1
                    stopct += 1
                Loop

                ''Store which Meny picker lookup is being called 
                _LookupType = "CG"

                'set to start table, number of values in table, array that contains values to highlight, and any values to screen out
                MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ControlGroup, 10, holdValues, "")


                MasterFileLookup.Show()

            Catch ex As Exception
                Return

            End Try

        End Sub

        ''' <summary>
        ''' Works the same way as the control group button, but for the ten pay code boxes, and
        ''' marks the lookup as "PC".
        ''' </summary>
        Private Sub qbttnPayCode_Click(sender As Object, e As EventArgs) Handles qbttnPayCode.Click

            Try

                '' Stored passed values
                Dim holdValues As String() = New String(9) {}

                ' Store passed values
                Dim position As Integer
                Dim stopct As Integer
                Dim holdtextboxname As String
                Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                position = 0

                stopct = 1

                Do While stopct <= 10
                    holdtextboxname = "qtxtPayCode" + stopct.ToString
                    holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    holdValues(position) = holdtextbox.Text.ToString()
                    position += 1
                    stopct += 1
                Loop

                ''Store which Meny picker lookup is being called 
                _LookupType = "PC"

                'set to start table, number of values in table, array that contains values to highlight, and any values to screen out
                MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PayCode, 10, holdValues, "")


                MasterFileLookup.Show()

            Catch ex As Exception
                Return

            End Try

        End Sub

        ''' <summary>
        ''' Works the same way for the ten contract type boxes and marks the lookup as "CT", so a
        ''' later ReturnData fills qtxtContType1 to 10.
        ''' </summary>
        Private Sub qbtnContractType_Click(sender As Object, e As EventArgs) Handles qbtnContractType.Click

            Try

                '' Stored passed values
                Dim holdValues As String() = New String(9) {}

                ' Store passed values
                Dim position As Integer
                Dim stopct As Integer
                Dim holdtextboxname As String
                Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                position = 0

                stopct = 1

                Do While stopct <= 10
                    holdtextboxname = "qtxtContType" + stopct.ToString
                    holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    holdValues(position) = holdtextbox.Text.ToString()
                    position += 1
                    stopct += 1
                Loop

                ''Store which Meny picker lookup is being called 
                _LookupType = "CT"

                'set to start table, number of values in table, array that contains values to highlight, and any values to screen out
                MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ContractType, 10, holdValues, "")


                MasterFileLookup.Show()

            Catch ex As Exception
                Return

            End Try

        End Sub


        ''' <summary>
        ''' Writes holdValues(0) through holdValues(9) into boxes 1 to 10 of the set chosen by
        ''' _LookupType. With an array of only 3 items, boxes 1 to 3 are updated, then the fourth
        ''' read throws. The exception is caught, and boxes 4 to 10 keep their old text.
        ''' </summary>
        Public Sub MasterFileLookup_ReturnData(ByVal holdValues() As String) Handles MasterFileLookup.ReturnData

            Try
                ' Lookup Data from Meny Picker Form
                Select Case _LookupType
                    Case "CT"
                        Dim stopct As Integer
                        Dim holdtextboxname As String = ""
                        Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                        stopct = 1
                        Do While stopct <= 10
                            holdtextboxname = "qtxtContType" + stopct.ToString
                            holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                            holdtextbox.Text = holdValues(stopct - 1)
                            stopct += 1
                        Loop

                    Case "PC"
                        Dim stopct As Integer
                        Dim holdtextboxname As String = ""
                        Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                        stopct = 1
                        Do While stopct <= 10
                            holdtextboxname = "qtxtPayCode" + stopct.ToString
                            holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                            holdtextbox.Text = holdValues(stopct - 1)
                            stopct += 1
                        Loop

                    Case "CG"
                        Dim stopct As Integer
                        Dim holdtextboxname As String = ""
                        Dim holdtextbox As TELTANORSystem.GUI.Controls.TELTANORTextBox

                        stopct = 1
                        Do While stopct <= 10
                            holdtextboxname = "qtxtCtrlGrp" + stopct.ToString
                            holdtextbox = CType(Me.Controls(holdtextboxname), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                            holdtextbox.Text = holdValues(stopct - 1)
                            stopct += 1
                        Loop

                End Select

            Catch ex As Exception
                Return

            End Try

        End Sub

End Class
