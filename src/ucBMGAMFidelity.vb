' Collects run settings for several batch jobs on a tabbed control and turns them into one
' fixed-layout request string. On load, the class builds in-memory lookup tables and binds them to
' its combo boxes. It then applies the user's permissions to tabs and radio buttons and resets
' dates and mask choices. The shared Send method reads the job name and tab data from the
' frmReport.BMGAFI instance and joins them after a fixed header. Which GetData builder runs, and
' which job name is returned, depends only on the currently selected tab. ClearField resets the
' controls on that tab alone.
Imports TELTANORSystem.SECURITY
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

''' <summary>
''' The combo-box tables are instance state, filled once by LoadHardCodedDropDowns, and every later
''' read of SelectedValue relies on that binding.
''' </summary>
Public Class ucBMGAMFidelity
    ''' <summary>
    ''' Six Yes/No tables with the same rows, one per Yes/No combo, so that no two combos share one
    ''' data source.
    ''' </summary>
    Dim dtYesNo1 As New DataTable("dtYesNo1")
    Dim dtYesNo2 As New DataTable("dtYesNo2")
    Dim dtYesNo3 As New DataTable("dtYesNo3")
    Dim dtYesNo4 As New DataTable("dtYesNo4")
    Dim dtYesNo5 As New DataTable("dtYesNo5")
    Dim dtYesNo6 As New DataTable("dtYesNo6")
    ''' <summary>
    ''' These initial tables are replaced in LoadHardCodedDropDowns by clones of dtYesNo1, so the
    ''' names given here do not carry over.
    ''' </summary>
    Dim dtRunMode As New DataTable("dtRunMode")
    Dim dtPackageRules As New DataTable("dtPackageRules")
    Dim dtAmountRules As New DataTable("dtAmountRules")
    Dim dtRunMode2 As New DataTable("dtRunMode")
    Dim dtPackageRules2 As New DataTable("dtPackageRules")
    Dim dtAmountRules2 As New DataTable("dtAmountRules")
    Dim dtRunMode3 As New DataTable("dtRunMode")

    Friend retrieve As String = String.Empty

    Dim holdLDistrictName As String
    Dim holdDistIndex As Integer

    Private Shared _SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    Private Shared _IsProcessing As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The order matters: the combos must be bound before anything else, and SetSecurity must run
    ''' before the radio-button choice below, because that choice reads the Visible and Enabled
    ''' flags it sets.
    ''' </summary>
    Private Sub ucJH0200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadHardCodedDropDowns()
        SetSecurity()
        qdateElection.ClearDate()
        qdatePlanPost.ClearDate()
        qdateDeactivate.ClearDate()

        qdateElection2.ClearDate()
        qdatePlanPost2.ClearDate()

        qdtpEndDate.ClearDate()

        ' Index 0 is the mask entry that GetDataBM0401 sends as a single space; the other two tabs
        ' send whatever item is selected.
        qcmbBxSsnMask.SelectedIndex = 0
        qcmbBxSsnMask2.SelectedIndex = 0
        qcmbBxSsnMask3.SelectedIndex = 0

        ' Checks the first file-prep option that is both visible and enabled, in the order BMOE01,
        ' BMOE02, BMOE03, BM0405. If none qualifies, no option is checked, and GetJobName then
        ' returns an empty name for that tab.
        If rbBMOE01.Visible AndAlso rbBMOE01.Enabled Then
            rbBMOE01.Checked = True
        ElseIf rbBMOE02.Visible AndAlso rbBMOE02.Enabled Then
            rbBMOE02.Checked = True
        ElseIf rbBMOE03.Visible AndAlso rbBMOE03.Enabled Then
            rbBMOE03.Checked = True
        ElseIf rbBM0405.Visible AndAlso rbBM0405.Enabled Then
            rbBM0405.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Each job has two separate permissions: "see" either removes the tab or hides the option, and
    ''' "launch" leaves it showing but disabled.
    ''' </summary>
    Private Function SetSecurity() As String
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanAccessFilePrep() Then
            ' A tab removed here can never be the selected tab, so its Case branch in GetJobName,
            ' GetData and ClearField is never reached for this user.
            tabctrlMain.TabPages.Remove(tabFilePrep)
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBM0400() Then
            tabctrlMain.TabPages.Remove(tabctrlBM0400)
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBM0400() Then
            tabctrlBM0400.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBM0401() Then
            tabctrlMain.TabPages.Remove(tabctrlBM0401)
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBM0401() Then
            tabctrlBM0401.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBM0410() Then
            tabctrlMain.TabPages.Remove(tabctrlDependentUpdate)
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBM0410() Then
            tabctrlDependentUpdate.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBMOE01() Then
            rbBMOE01.Visible = False
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBMOE01() Then
            rbBMOE01.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBMOE02() Then
            rbBMOE02.Visible = False
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBMOE02() Then
            rbBMOE02.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBMOE03() Then
            rbBMOE03.Visible = False
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBMOE03() Then
            rbBMOE03.Enabled = False
        End If

        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanSeeBMOE05() Then
            rbBM0405.Visible = False
        End If
        If Not UserSecurityManager.USERSEC_BMGAFIJL.CanLaunchBMOE05() Then
            rbBM0405.Enabled = False
        End If

        Return ""

    End Function
    ''' <summary>
    ''' Builds every lookup table in memory and binds each combo with ValueMember "Value" and
    ''' DisplayMember "Desc".
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        With dtYesNo1
            .Columns.Add("Value")
            .Columns.Add("Desc")
        End With

        ' These clones are taken before dtYesNo1 has any rows, so they get only the two string
        ' columns and start empty.
        dtRunMode = dtYesNo1.Clone
        dtPackageRules = dtYesNo1.Clone
        dtAmountRules = dtYesNo1.Clone

        dtPackageRules2 = dtYesNo1.Clone
        dtAmountRules2 = dtYesNo1.Clone
        dtRunMode3 = dtYesNo1.Clone

        ' A blank first row lets a combo show "no choice"; its Value of one space is what the
        ' request string carries in that position.
        Dim dr As DataRow = dtYesNo1.NewRow
        dr.Item("Value") = " "
        dr.Item("Desc") = " "
        dtYesNo1.Rows.Add(dr)

        dr = dtYesNo1.NewRow
        dr.Item("Value") = "Y"
        dr.Item("Desc") = "Yes"
        dtYesNo1.Rows.Add(dr)

        dr = dtYesNo1.NewRow
        dr.Item("Value") = "N"
        dr.Item("Desc") = "No"
        dtYesNo1.Rows.Add(dr)

        ' Copy brings the three rows along, unlike the Clone calls above.
        dtYesNo2 = dtYesNo1.Copy
        dtYesNo3 = dtYesNo1.Copy
        dtYesNo4 = dtYesNo1.Copy
        dtYesNo5 = dtYesNo1.Copy
        dtYesNo6 = dtYesNo1.Copy

        'Run Mode
        With dtRunMode
            dr = .NewRow
            dr.Item("Value") = "1"
            dr.Item("Desc") = "1 - Report Only (no update)"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            dr.Item("Desc") = "2 - Update Open Enrollment Plan Coverage / Report"
            .Rows.Add(dr)
        End With

        ' A separate copy keeps qcmbRunMode2 off the same table as qcmbRunMode. In WinForms,
        ' combos bound to one DataTable share a CurrencyManager, so choosing in one would change
        ' the other.
        dtRunMode2 = dtRunMode.Copy

        With dtRunMode3

            dr = .NewRow
            dr.Item("Value") = "1"
            dr.Item("Desc") = "1 - Report Only (no update)"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            dr.Item("Desc") = "2 - Update Dependents / Report"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "3"
            dr.Item("Desc") = "3 - Update Dependents / Update Exceptions / Report"
            .Rows.Add(dr)
        End With

        'Package Rules.
        With dtPackageRules
            dr = .NewRow
            dr.Item("Value") = "1"
            dr.Item("Desc") = "1 - Package Defaults"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            dr.Item("Desc") = "2 - Supplement"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "3"
            dr.Item("Desc") = "3 - Override"
            .Rows.Add(dr)
        End With

        dtPackageRules2 = dtPackageRules.Copy

        'Amount Rules
        With dtAmountRules
            dr = .NewRow
            dr.Item("Value") = " "
            dr.Item("Desc") = " "
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "D"
            dr.Item("Desc") = "Dynamic"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "F"
            dr.Item("Desc") = "Frozen"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "L"
            dr.Item("Desc") = "Locked"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "O"
            dr.Item("Desc") = "Override"
            .Rows.Add(dr)
        End With

        'Amount Rules
        dtAmountRules2 = dtAmountRules.Copy

        'Bind Run Mode.
        With qcmbRunMode
            ' Every run-mode and package-rule combo starts at "1", and every amount-rule and
            ' Yes/No combo starts at the blank row; the Clear methods restore these same defaults.
            .DataSource = dtRunMode
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        'Bind Run Mode.
        With qcmbRunMode2
            .DataSource = dtRunMode2
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        'Bind Mode.
        With qcmbMode
            .DataSource = dtRunMode3
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        'Bind Package rules.
        With qcmbRulesFlag
            .DataSource = dtPackageRules
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        'Bind Package rules.
        With qcmbRulesFlag2
            .DataSource = dtPackageRules2
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = "1"
        End With

        'Bind Amount rules.
        With qcmbAmountRule
            .DataSource = dtAmountRules
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        'Bind Amount rules.
        With qcmbAmountRule2
            .DataSource = dtAmountRules2
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        ' Each Yes/No combo gets its own copy of the table, for the same shared-selection reason
        ' as the run-mode copies.
        With qcmbSection125
            .DataSource = dtYesNo1
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbSection1252
            .DataSource = dtYesNo4
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbPrimary
            .DataSource = dtYesNo2
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbPrimary2
            .DataSource = dtYesNo5
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbCobra
            .DataSource = dtYesNo3
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

        With qcmbCobra2
            .DataSource = dtYesNo6
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            .SelectedValue = " "
        End With

    End Sub

    ''' <summary>
    ''' Shared, so it reads all data through the frmReport.BMGAFI instance rather than Me, and hands
    ''' the finished request back through the ByRef msgSend.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim x As Integer
        Dim ReportNo As String = "00"
        ' PadLeft only pads and never cuts, so a UserDiNo of "7" becomes "007" while a four-digit
        ' value stays four digits.
        Dim DINO As String = UserDiNo.PadLeft(3, "0"c)
        Dim Year As String = UserYear.PadLeft(4, "0"c)
        Dim site As String = UserSite.PadLeft(4, "0"c)
        Dim JobName As String

        ' If GetJobName returns an empty string, this still produces the fixed suffix alone, with
        ' no job name in front of it.
        JobName = frmReport.BMGAFI.GetJobName & ".!pjsch.!pact         "

        Dim filler As String = ""
        ' Thirty-seven spaces. With the report number, district, year and site at their padded
        ' sizes (2+3+4+4), the header before JobName is 50 characters long.
        For x = 1 To 37
            filler = filler & " "
        Next

        'Added Data for the other component of TELTANOR Emulation part.
        Dim data As String = frmReport.BMGAFI.GetData
        ' Example: with DINO "007", Year "2024" and site "0012", the message starts "0000072024"
        ' followed by "0012", then 37 spaces, then the job name with its suffix, then the tab's
        ' data.
        msgSend = ReportNo & DINO & Year & site & filler & JobName & data

    End Sub

    ''' <summary>
    ''' Maps the selected tab, and on the file-prep tab the checked option, to a job name string.
    ''' </summary>
    Public Function GetJobName() As String
        Select Case tabctrlMain.SelectedTab.Name
            Case tabFilePrep.Name
                If rbBMOE01.Checked = True Then
                    Return "bmoe01st"
                ElseIf rbBMOE02.Checked = True Then
                    Return "bmoe02st"
                ElseIf rbBMOE03.Checked = True Then
                    Return "bmoe03st"
                ElseIf rbBM0405.Checked = True Then
                    Return "bm0405st"
                End If
            Case tabctrlBM0400.Name
                Return "bm0400st"
            Case tabctrlBM0401.Name
                Return "bm0401st"
            Case tabctrlDependentUpdate.Name
                Return "bm0410st"
        End Select
        ' Reached when no file-prep option is checked or when the selected tab matches none of the
        ' cases.
        Return ""
    End Function

#Region " GetData Methods "

    ''' <summary>
    ''' Routes to the builder for the selected tab; the file-prep tab contributes nothing, so its
    ''' request is the header and job name alone.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000) ' intial capacity of 4000 characters
        With frmReport.BMGAFI
            Select Case .tabctrlMain.SelectedTab.Name
                Case .tabFilePrep.Name
                    ' Nothing to send to the server.
                Case .tabctrlBM0400.Name
                    sb.Append(GetDataBM0400)
                Case .tabctrlBM0401.Name
                    sb.Append(GetDataBM0401)
                Case .tabctrlDependentUpdate.Name
                    sb.Append(GetDataBM0410())
            End Select
        End With

        Return sb.ToString
    End Function

    ''' <summary>
    ''' The layout is: title padded to 30, one mode character, mask item, two-digit year, then the
    ''' end date as CCYYMMDD.
    ''' </summary>
    Private Function GetDataBM0410() As String
        Dim sb As New StringBuilder

        With frmReport.BMGAFI

            sb.Append(.qtxtBxRpTitle2.Text.PadRight(30, " "c))
            sb.Append(.qcmbMode.SelectedValue.ToString)

            sb.Append(.qcmbBxSsnMask2.SelectedItem)

            ' A year of "5" becomes "05"; longer input is not cut, so it shifts every later field.
            sb.Append(.qtxtBxYr.Text.PadLeft(2, "0"c))
            sb.Append(getCCYYMMDDStringFromDate(.qdtpEndDate.DateOnScreen))
        End With

        Return sb.ToString
    End Function

    ''' <summary>
    ''' The layout is: title padded to 30, run mode, mask (a space at index 0), election date, two
    ''' spaces, plan-post date, two spaces, then five one-character codes.
    ''' </summary>
    Private Function GetDataBM0401() As String
        Dim sb As New StringBuilder(4000)

        With frmReport.BMGAFI

            sb.Append(.qtxtBxRpTitle3.Text.PadRight(30, " "c))
            sb.Append(.qcmbRunMode2.SelectedValue.ToString)

            ' No mask check guards this tab, so the "Select One ..." prompt goes out as one space.
            sb.Append(If(.qcmbBxSsnMask3.SelectedIndex = 0, " ", .qcmbBxSsnMask3.SelectedItem))

            'ElectionDate
            sb.Append(getCCYYMMDDStringFromDate(.qdateElection2.DateOnScreen))

            'ActivateDate
            sb.Append(Space(2))
            sb.Append(getCCYYMMDDStringFromDate(.qdatePlanPost2.DateOnScreen))

            'DeActivateDate
            sb.Append(Space(2))

            ' Unlike the BM0400 layout, no deactivate date and no package code follow the second
            ' pair of spaces.
            sb.Append(.qcmbRulesFlag2.SelectedValue.ToString)

            sb.Append(.qcmbAmountRule2.SelectedValue.ToString)
            sb.Append(.qcmbSection1252.SelectedValue.ToString)
            sb.Append(.qcmbPrimary2.SelectedValue.ToString)
            sb.Append(.qcmbCobra2.SelectedValue.ToString)

        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The layout is: title padded to 30, run mode, mask item, then election, plan-post and
    ''' deactivate dates, each later date preceded by two spaces, then two spaces, the package code
    ''' and five one-character codes.
    ''' </summary>
    Private Function GetDataBM0400() As String

        Dim sb As New StringBuilder(4000)

        With frmReport.BMGAFI

            ' PadRight fills a 12-character title with 18 spaces; a 35-character title is left
            ' whole, so every later field moves right by 5.
            sb.Append(.qtxtBxRpTitle.Text.PadRight(30, " "c))
            sb.Append(.qcmbRunMode.SelectedValue.ToString)

            ' StringBuilder appends the item's ToString text; a Nothing selection appends nothing
            ' and shortens the record.
            sb.Append(.qcmbBxSsnMask.SelectedItem)

            'ElectionDate
            sb.Append(getCCYYMMDDStringFromDate(.qdateElection.DateOnScreen))

            'ActivateDate
            sb.Append(Space(2))
            sb.Append(getCCYYMMDDStringFromDate(.qdatePlanPost.DateOnScreen))

            'DeActivateDate
            sb.Append(Space(2))
            sb.Append(getCCYYMMDDStringFromDate(.qdateDeactivate.DateOnScreen))

            'Add US0R package code.
            sb.Append(Space(2))
            ' Only the first element of the array from GetValues(True) is sent.
            Dim pkgCode As String() = .UcMFPackageCode1.GetValues(True)
            sb.Append(pkgCode(0))

            sb.Append(.qcmbRulesFlag.SelectedValue.ToString)

            ' The rule, Section 125, primary and COBRA values are each one character, "D", "F",
            ' "L", "O", "Y", "N" or a space, taken from the bound tables.
            sb.Append(.qcmbAmountRule.SelectedValue.ToString)
            sb.Append(.qcmbSection125.SelectedValue.ToString)
            sb.Append(.qcmbPrimary.SelectedValue.ToString)
            sb.Append(.qcmbCobra.SelectedValue.ToString)
        End With

        Return sb.ToString

    End Function
#End Region

    ''' <summary>
    ''' Resets only the controls on the selected tab; the other tabs keep whatever was entered.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlMain.SelectedTab.Name
            Case tabFilePrep.Name
                ' Uses the same selection order as the load handler, so security settings still
                ' decide which option becomes checked.
                If rbBMOE01.Visible AndAlso rbBMOE01.Enabled Then
                    rbBMOE01.Checked = True
                ElseIf rbBMOE02.Visible AndAlso rbBMOE02.Enabled Then
                    rbBMOE02.Checked = True
                ElseIf rbBMOE03.Visible AndAlso rbBMOE03.Enabled Then
                    rbBMOE03.Checked = True
                ElseIf rbBM0405.Visible AndAlso rbBM0405.Enabled Then
                    rbBM0405.Checked = True
                End If
            Case tabctrlBM0400.Name
                ClearBM0400()

            Case tabctrlBM0401.Name
                ClearBM0401()

            Case tabctrlDependentUpdate.Name
                ClearBM0410()

        End Select
    End Sub

    ''' <summary>
    ''' Restores the BM0410 controls to their load-time defaults: empty title and year, mode "1",
    ''' mask index 0, cleared end date.
    ''' </summary>
    Private Sub ClearBM0410()
        'Clear the code for BM0410 tab.
        With qtxtBxRpTitle2
            .Text = ""
        End With

        With qcmbMode
            .SelectedValue = "1"
        End With

        With qcmbBxSsnMask2
            .SelectedIndex = 0
        End With

        qdtpEndDate.ClearDate()

        With qtxtBxYr
            .Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Restores the BM0401 controls to the defaults set on load, including the blank Yes/No and
    ''' amount-rule rows.
    ''' </summary>
    Private Sub ClearBM0401()
        'Clear the code for BM0401 tab.
        With qtxtBxRpTitle3
            .Text = ""
        End With

        With qcmbRunMode2
            .SelectedValue = "1"
        End With

        With qcmbBxSsnMask3
            .SelectedIndex = 0
        End With

        qdateElection2.ClearDate()
        qdatePlanPost2.ClearDate()

        With qcmbRulesFlag2
            .SelectedValue = "1"
        End With

        With qcmbAmountRule2
            .SelectedValue = " "
        End With

        With qcmbSection1252
            .SelectedValue = " "
        End With

        With qcmbPrimary2
            .SelectedValue = " "
        End With

        With qcmbCobra2
            .SelectedValue = " "
        End With
    End Sub

    ''' <summary>
    ''' Restores the BM0400 controls to their load-time defaults, including the three dates and the
    ''' package-code control.
    ''' </summary>
    Private Sub ClearBM0400()
        'Clear the code for BM0400 tab.
        With qtxtBxRpTitle
            .Text = ""
        End With

        With qcmbRunMode
            .SelectedValue = "1"
        End With

        With qcmbBxSsnMask
            .SelectedIndex = 0
        End With

        qdateElection.ClearDate()
        qdatePlanPost.ClearDate()
        qdateDeactivate.ClearDate()

        With qcmbRulesFlag
            .SelectedValue = "1"
        End With

        With qcmbAmountRule
            .SelectedValue = " "
        End With

        ' The package-code control resets itself, so whatever GetValues(True) returns next comes
        ' from its own cleared state.
        UcMFPackageCode1.ClearField()

        With qcmbSection125
            .SelectedValue = " "
        End With

        With qcmbPrimary
            .SelectedValue = " "
        End With

        With qcmbCobra
            .SelectedValue = " "
        End With
    End Sub

End Class
