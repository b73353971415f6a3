' Sets up the PCN300EG report control when it loads, and opens master file lookups for its
' contract type and pay code boxes. On load, the value of frmReport.selTree picks a layout. For
' "pcn300eg" the five lookup buttons get an icon. For "pcn310eg" those buttons, their labels and
' their code text boxes are hidden, and the SSN and mask controls are moved into the freed space.
' Either way the effective date is cleared and the fixed dropdown lists are filled last. Each
' lookup button gathers its ten text boxes into an array, records its kind in _LookupType and
' shows a new lookup form held in MasterFileLookup.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.QSSNETShared

Partial Public Class ucPCN300EG
    Inherits System.Windows.Forms.UserControl

#Region " Member Variables/Properties "
#Region " MEMBER VARIABLES "


    ''' <summary>
    ''' Declared WithEvents so that handlers bound to it follow whichever lookup form it points at;
    ''' each button click replaces it with a new form.
    ''' </summary>
    Private WithEvents MasterFileLookup As frmMasterFileSelect2
#End Region
#End Region


#Region " Methods "

#Region " Form Loading "

    Private Sub ucPCN300EG_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any value other than the two cases leaves every control as designed, and the date clear
        ' and dropdown fill below still run.
        Select Case frmReport.selTree
            Case "pcn300eg"
                qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnPaySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnSalarySchedule.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnWorkCal.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
                qbttnContractType.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
            Case "pcn310eg"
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
                ' Text boxes are found by name among this control's direct children, so
                ' qtxtContractType1 through qtxtContractType10 must all exist there; a missing one
                ' yields Nothing, the property set throws, and the load ends there.
                For i = 1 To 10
                    Dim strTag As String = "qtxtContractType" & i.ToString

                    Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                    qtxtBox.Enabled = False
                    qtxtBox.Visible = False
                Next

                TeltanorLabel12.Visible = False
                For i = 1 To 10
                    Dim strTag As String = "qtxtPayCode" & i.ToString

                    Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                    qtxtBox.Enabled = False
                    qtxtBox.Visible = False
                Next

                TeltanorLabel13.Visible = False
                For i = 1 To 10
                    Dim strTag As String = "qtxtSalSched" & i.ToString

                    Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                    qtxtBox.Enabled = False
                    qtxtBox.Visible = False
                Next

                TeltanorLabel14.Visible = False
                For i = 1 To 10
                    Dim strTag As String = "qtxtWorkCal" & i.ToString

                    Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                    qtxtBox.Enabled = False
                    qtxtBox.Visible = False
                Next

                TeltanorLabel15.Visible = False
                ' The pay schedule group has twenty boxes, unlike the ten in each of the other
                ' groups.
                For i = 1 To 20
                    Dim strTag As String = "qtxtPaySched" & i.ToString

                    Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                    qtxtBox.Enabled = False
                    qtxtBox.Visible = False
                Next

                ' This is the vertical gap between label rows. For example, TeltanorLabel21 at
                ' Y=40 and TeltanorLabel2 at Y=66 give 26.
                Dim TopInterval As Integer = TeltanorLabel2.Location.Y - TeltanorLabel21.Location.Y
                ' Vertical step between two stacked input rows, used to place the SSN boxes and
                ' the mask combo box one row apart.
                Dim TopIncrement As Integer = qdtpEffective.Location.Y - qtxtYear.Location.Y
                ' Horizontal gap between two neighbouring boxes: with qtxtContractType1 at X=100
                ' and width 50, and qtxtContractType2 at X=160, the gap is 10.
                Dim LeftInterval As Integer = qtxtContractType2.Location.X - qtxtContractType1.Location.X - qtxtContractType1.Width

                ' This right-aligns the label with TeltanorLabel21. For example, X=20 and width
                ' 120 with a label width of 80 give X=60.
                TeltanorLabel16.Location = New Point(TeltanorLabel21.Location.X + TeltanorLabel21.Width - TeltanorLabel16.Width, TeltanorLabel10.Location.Y + TopInterval)
                ' This depends on TeltanorLabel16 having been moved on the line above.
                qlblSsnMask.Location = New Point(TeltanorLabel21.Location.X + TeltanorLabel21.Width - qlblSsnMask.Width, TeltanorLabel16.Location.Y + TopInterval)
                ' Its X comes from qcmbBxSsnMask before that combo box is moved at the end of this
                ' branch, so it uses the design position; its Y puts it on the same row as
                ' qlblSsnMask.
                qlblSsnMaskExp.Location = New Point(qcmbBxSsnMask.Location.X + qcmbBxSsnMask.Width + LeftInterval, TeltanorLabel16.Location.Y + TopInterval)
                mskSSN1.Location = New Point(mskFirstSSN.Location.X, qtxtPayrollNumber.Location.Y + TopIncrement)
                ' Each SSN box sits one width plus the gap to the right of the previous one, and
                ' all of them use mskSSN1's width; with mskSSN1 at X=100, width 60 and a gap of
                ' 10, the boxes land at 170, 240, 310 and 380.
                mskSSN2.Location = New Point(mskSSN1.Location.X + mskSSN1.Width + LeftInterval, mskSSN1.Location.Y)
                mskSSN3.Location = New Point(mskSSN2.Location.X + mskSSN1.Width + LeftInterval, mskSSN1.Location.Y)
                mskSSN4.Location = New Point(mskSSN3.Location.X + mskSSN1.Width + LeftInterval, mskSSN1.Location.Y)
                mskSSN5.Location = New Point(mskSSN4.Location.X + mskSSN1.Width + LeftInterval, mskSSN1.Location.Y)
                ' Placed one row below the SSN boxes and aligned with mskFirstSSN.
                qcmbBxSsnMask.Location = New Point(mskFirstSSN.Location.X, mskSSN1.Location.Y + TopIncrement)

        End Select

        ' Runs for every report type, after any layout change.
        qdtpEffective.ClearDate()
        LoadHardCodedDropDowns()

    End Sub


    ''' <summary>
    ''' Fills each fixed dropdown with display text and a string code, then picks its default by
    ''' position.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        qcmbRequest.Clear()
        qcmbRequest.AddItem("Full Year", "1")
        qcmbRequest.AddItem("Retro", "2")
        qcmbRequest.AddItem("Arrears", "3")
        qcmbRequest.SelectedIndex = 0

        qcmbFormat.Clear()
        qcmbFormat.AddItem("None", "1")
        qcmbFormat.AddItem("Compressed", "2")
        qcmbFormat.AddItem("Page", "3")
        ' Index 2 selects "Page".
        qcmbFormat.SelectedIndex = 2

        qcmbPayEvents.Clear()
        qcmbPayEvents.AddItem("Use on-line pay events", "1")
        qcmbPayEvents.AddItem("Use computed pay events", "2")
        qcmbPayEvents.SelectedIndex = 0

        qcmbSelectionOption.Clear()
        qcmbSelectionOption.AddItem("Selection only", "1")
        qcmbSelectionOption.AddItem("Entire employee", "2")
        ' Index 1 selects "Entire employee".
        qcmbSelectionOption.SelectedIndex = 1

        qcmbPayInterface.Clear()
        qcmbPayInterface.AddItem("None", "1")
        qcmbPayInterface.AddItem("Report only", "2")
        qcmbPayInterface.AddItem("Report/Create", "3")
        qcmbPayInterface.SelectedIndex = 0

        qcmbSortOption.Clear()
        qcmbSortOption.AddItem("Name", "1")
        qcmbSortOption.AddItem("Pay location/Name", "2")
        qcmbSortOption.AddItem("Pay code/Name", "3")
        qcmbSortOption.SelectedIndex = 0

        qcmbAddressing.Clear()
        qcmbAddressing.AddItem("None", "1")
        qcmbAddressing.AddItem("Employee address", "2")
        qcmbAddressing.AddItem("Pay Location", "3")
        ' Index 2 selects "Pay Location".
        qcmbAddressing.SelectedIndex = 2

        qcmbPrinter.Clear()
        qcmbPrinter.AddItem("Contract Printer", "1")
        qcmbPrinter.AddItem("Default Printer Enviornment", "2")
        qcmbPrinter.SelectedIndex = 0

        qcmbNewContract.Clear()
        qcmbNewContract.AddItem("No", "0")
        qcmbNewContract.AddItem("Yes", "1")
        qcmbNewContract.SelectedIndex = 0

        ' No items are added to this one here, so it must already hold at least one when this
        ' runs.
        qcmbBxSsnMask.SelectedIndex = 0

    End Sub
#End Region

#Region " Dropdown Management "

    ''' <summary>
    '''     <para>Button click event, provides user with the appropriate master file lookup for search.</para>
    ''' </summary>
    Private Sub qbttnContractType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnContractType.Click

        Try
            ' Ten slots, indexes 0 to 9, one for each text box.
            Dim ArrayCodeLine(9) As String

            Dim i, y As Integer

            ' Get info from text boxes
            For i = 1 To 10
                Dim strTag As String = "qtxtContractType" & i.ToString
                Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                ' y trails i by one, so qtxtContractType1 goes into slot 0 and qtxtContractType10
                ' into slot 9.
                ArrayCodeLine(y) = qtxtBox.Text.ToString
                y = y + 1
            Next

            ' Set to "CT" here and to "PC" by the pay code button, so code that reads it later can
            ' tell which lookup was opened.
            _LookupType = "CT"
            'Load master file lookup form
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.ContractType, 10, ArrayCodeLine, "")
            ' If a text box is missing or the form fails to build, control lands in the empty
            ' Catch, so no lookup opens and no error is shown.
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    '''     <para>Button click event, provides user with the appropriate master file lookup for search.</para>
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click

        Try
            Dim ArrayCodeLine(9) As String

            Dim i, y As Integer

            ' Get info from text boxes
            For i = 1 To 10
                Dim strTag As String = "qtxtPayCode" & i.ToString
                Dim qtxtBox As TELTANORTextBox = Me.Controls(strTag)
                ' Same mapping as in the contract type handler: qtxtPayCode1 goes into slot 0
                ' through qtxtPayCode10 into slot 9.
                ArrayCodeLine(y) = qtxtBox.Text.ToString
                y = y + 1
            Next

            _LookupType = "PC"
            'Load master file lookup form
            MasterFileLookup = New frmMasterFileSelect2(frmMasterFileSelect2.Masterfile.PayCode, 10, ArrayCodeLine, "")
            ' Each click builds and shows a new form and points MasterFileLookup at it.
            MasterFileLookup.Show()

        Catch ex As Exception

        End Try

    End Sub

#End Region
#End Region

End Class
