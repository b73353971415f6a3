' Runs the main window's life cycle and its status strip, and fills the report tree. Load closes
' any open progress display, starts the status timer, fills the date, time and user info, builds
' the tree and toolbar, and attaches the first progress handler before settings are applied. While
' the form is open, a set of handlers attached and detached in turn shows and hides a progress bar
' in the status strip as _SSCB raises StartProgress, Progress and CloseProgress. Closing saves
' settings and stops the timer in FormClosing, and then FormClosed shuts down through
' TELTANORCloseQCC and ends the process.
Imports TELTANORSystem.TELTANORNetBase
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements ITerminator


#Region "Form Events"


    ''' <summary>
    ''' Setup runs in a fixed order: the status text and timer come first, then UpdateDateTimeInfo
    ''' fills the strip at once rather than waiting for the first tick. RegisterEventDelegates
    ''' attaches the StartProgress handler before ApplySettings runs.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Application.EnableVisualStyles()

        TELTANORGlobal.CloseProgress()

        _frmMain.DisplayStatus(" ")
        ' Each tick calls tmrStatus_Tick, which refreshes the date, time and info labels;
        ' FormClosing turns the timer off again.
        tmrStatus.Enabled = True

        UpdateDateTimeInfo()
        SetupHRXTree()
        SeupToolbar()
        SetUpOtherIcons()
        ClearDisplay()
        RegisterEventDelegates()

        ApplySettings()

    End Sub
    ''' <summary>
    ''' FormClosing runs before FormClosed, and FormClosed ends the process with End, so anything
    ''' that must be saved has to be saved here. Stopping the timer keeps ticks from touching labels
    ''' during teardown.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        SaveSettings()
        tmrStatus.Enabled = False

    End Sub
    ''' <summary>
    ''' By this point FormClosing has already saved settings and stopped the timer.
    ''' </summary>
    Private Sub frmMain_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' End in the Finally stops the whole process right away, whether or not TELTANORCloseQCC
        ' throws. Any exception from it is dropped, and End does not run Dispose, Finalize or any
        ' other code after this handler.
        Try
            TELTANORClass.TELTANORCloseQCC()
        Catch ex As Exception
        Finally : End
        End Try

    End Sub
    ''' <summary>
    ''' Each call adds " - " and prgin to whatever Text holds now, so calls pile up: Text "HRX" then
    ''' a call with "PAY" gives "HRX - PAY", and a second call gives "HRX - PAY - PAY". With no
    ''' argument, only " - " is added. The return value is always an empty string. The Resize
    ''' handler separately calls SetupFormCaption on every resize.
    ''' </summary>
    Public Function UpdateCaption(Optional ByVal prgin As String = "") As String

        Text &= " - " & prgin

        Return ""

    End Function
    Private Sub frmMain_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' The caption is built from three parts: the application's friendly name, the user's
        ' district number and name joined by " - ", and the fixed text "TELTANOR/OASIS".
        CoreRoutines.SetupFormCaption(Me, TELTANORGlobal.ApplicationFriendlyName, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")

    End Sub
    ''' <summary>
    ''' No Handles clause is present, so this runs only where a handler is attached to a menu item.
    ''' Close raises FormClosing and then FormClosed, which ends the process.
    ''' </summary>
    Private Sub mnuExit_Click(sender As System.Object, e As System.EventArgs)

        Close()

    End Sub
    Private Sub mnuShowStatus_Click(sender As System.Object, e As System.EventArgs)

        ' The fixed string "TELTANOR Net GL AR" is passed as the title of the status display.
        TELTANORGlobal.ShowStatus("TELTANOR Net GL AR")

    End Sub

    ''' <summary>
    ''' No Handles clause is present, so this runs only where it is attached to a control's KeyDown.
    ''' Only the Enter key does anything; every other key falls through.
    ''' </summary>
    Private Sub txtName_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then

            ' DoEvents lets pending window messages run before the status text and the progress
            ' display change.
            System.Windows.Forms.Application.DoEvents()

            DisplayStatus("Invoking search by Last Name")
            ' The numeric and Boolean arguments go to ShowProgress as they stand; their meaning
            ' lies in TELTANORGlobal.
            TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Invoking search by Last Name", 26, True, False, 0)

        End If

    End Sub

#End Region

#Region "Menu Events"


    ''' <summary>
    ''' The menu item and the toolbar button (tsbShowHide_Click) both call Toggle, so they share a
    ''' single behavior.
    ''' </summary>
    Private Sub tsmShowHidePanel_Click(sender As System.Object, e As System.EventArgs)

        Toggle()

    End Sub

#End Region

#Region "Timer Events"

    ''' <summary>
    ''' The timer is the only recurring caller of UpdateDateTimeInfo, and it keeps the clock label
    ''' current while the form is open.
    ''' </summary>
    Private Sub tmrStatus_Tick(sender As System.Object, e As System.EventArgs) Handles tmrStatus.Tick

        UpdateDateTimeInfo()

    End Sub

#End Region

#Region "Button events"

    Private Sub tsbShowHide_Click(sender As System.Object, e As System.EventArgs)

        Toggle()

    End Sub

#End Region

#Region "Program Methods"


#Region "Get"

    ''' <summary>
    ''' Reads option "00" for "ARSCTL" and inspects its first character. Empty text and the value
    ''' "-1" skip the checks. A blank first character jumps to EOP. A first character of "1" is
    ''' overwritten in place.
    ''' </summary>
    Private Sub GetProgramOptions()

        Dim TMP As String = ""

        TMP = Generic.GetProgramOption("00", "ARSCTL")

        ' The length test has to pass before Substring(0, 1) below can run, because Substring on
        ' an empty string throws. And evaluates both sides here, which is harmless because neither
        ' side can fail.
        If TMP.Length > 0 And (TMP <> "-1") Then

            If TMP.Substring(0, 1).Trim = "" Then

                GoTo EOP

            End If

            If TMP.Substring(0, 1) = "1" Then

                ' The Mid statement replaces one character, starting at position 1, in TMP: "1ABC"
                ' becomes "5ABC", and the length stays the same.
                Mid(TMP, 1, 1) = "5"

            End If

        End If

EOP:

    End Sub

#End Region

#Region "Set"

    ''' <summary>
    ''' Security is set up for module "QPERSONNEL" and launch "HRXLaunch" in order: request,
    ''' retrieve the module, retrieve task ARS010, and then read the enabled flag for ARS010,
    ''' ARS011, ARS020 and ARS021. Each boolean call overwrites SysErr with its own result.
    ''' </summary>
    Private Sub SetUpSecurity()

        Dim SysErr As Boolean = QSSXDSProxy.SecurityRequestForModule("QPERSONNEL", "HRXLaunch")

        SysErr = QSSXDSProxy.SecurityRetrieveForModule("QPERSONNEL", "HRXLaunch")

        SysErr = QSSXDSProxy.SecurityRetrieveForTask("QPERSONNEL", "HRXLaunch", "ARS010")

        ' A flag counts as enabled only when it is exactly "Y". The comparison is against the
        ' literal "Y", so "y" or "Y " does not match.
        Dim TMP As String = QSSXDSProxy.SecurityRetrieveEnabledFlag("QPERSONNEL", "HRXLaunch", "ARS010")
        If TMP = "Y" Then
        End If

        TMP = QSSXDSProxy.SecurityRetrieveEnabledFlag("QPERSONNEL", "HRXLaunch", "ARS011")
        If TMP = "Y" Then
        End If

        TMP = QSSXDSProxy.SecurityRetrieveEnabledFlag("QPERSONNEL", "HRXLaunch", "ARS020")
        If TMP = "Y" Then
        End If


        TMP = QSSXDSProxy.SecurityRetrieveEnabledFlag("QPERSONNEL", "HRXLaunch", "ARS021")
        If TMP = "Y" Then
        End If

        ' Reads an option for task ARS010; the numeric and Boolean arguments are passed to the
        ' proxy as they stand.
        Dim RV As String = QSSXDSProxy.SecurityRetrieveTask_Option("QPERSONNEL", "HRXLaunch", "ARS010", 1, 1, False)

    End Sub

#End Region

#Region "Updates"


    ''' <summary>
    ''' Called once from Load and then on every timer tick. Short date and short time formats follow
    ''' the current culture.
    ''' </summary>
    Private Sub UpdateDateTimeInfo()

        tslDate.Text = Now.ToShortDateString

        ' modified 67423 06/24/13 was ToLongTimeString, removed seconds
        tslTime.Text = Now.ToShortTimeString

        ' modified 67383 06/6/13 added info to status bar
        Dim TMP As String = "Yr: " & TELTANORClass.UserYear & " Dist: " & TELTANORClass.UserDiNo & " Site: " & TELTANORClass.UserSite
        ' With UserYear "X1", UserDiNo "D2" and UserSite "S3", the label reads "Yr: X1 Dist: D2
        ' Site: S3".
        tslInfo.Text = TMP

    End Sub

#Region "Progress in Status Bar"


    ''' <summary>
    ''' Only StartProgress is attached at first. The three handlers below then move between two
    ''' states: idle, where only StartProgress is attached, and running, where Progress and
    ''' CloseProgress are attached. Attaching more than this here would leave duplicate
    ''' subscriptions once the cycle starts.
    ''' </summary>
    Private Sub RegisterEventDelegates()

        AddHandler _SSCB.StartProgress, AddressOf StartProgressInStatusBar

    End Sub
    ''' <summary>
    ''' Handles each Progress event, with progress written straight to the bar.
    ''' </summary>
    Private Sub UpdateProgressinStatusBar(sender As Object, progress As Integer, MSG As String)

        ' Removing and then adding keeps CloseProgress attached exactly once, even though
        ' StartProgressInStatusBar already attached it. RemoveHandler does nothing when the
        ' delegate is not attached.
        RemoveHandler _SSCB.CloseProgress, AddressOf Me.CloseProgressInStatusBar
        AddHandler _SSCB.CloseProgress, AddressOf Me.CloseProgressInStatusBar

        ' ToolStripProgressBar.Value throws ArgumentOutOfRangeException when progress falls
        ' outside the bar's Minimum to Maximum range, so the sender must stay within that range.
        Me.tspStatus.Value = progress

    End Sub
    ''' <summary>
    ''' Moves the status bar from idle to running.
    ''' </summary>
    Private Sub StartProgressInStatusBar(sender As Object)

        ' Detaching itself means a second StartProgress raised during a run does not attach
        ' Progress and CloseProgress again. Without this, each progress event would be handled
        ' twice.
        RemoveHandler _SSCB.StartProgress, AddressOf StartProgressInStatusBar

        AddHandler _SSCB.Progress, AddressOf UpdateProgressinStatusBar
        AddHandler _SSCB.CloseProgress, AddressOf Me.CloseProgressInStatusBar

        tspStatus.Visible = True

    End Sub
    ''' <summary>
    ''' Reverses StartProgressInStatusBar and returns to idle. StartProgress is attached again so
    ''' the next run can show the bar.
    ''' </summary>
    Private Sub CloseProgressInStatusBar(sender As Object)

        RemoveHandler _SSCB.Progress, AddressOf UpdateProgressinStatusBar
        RemoveHandler _SSCB.CloseProgress, AddressOf Me.CloseProgressInStatusBar

        AddHandler _SSCB.StartProgress, AddressOf Me.StartProgressInStatusBar

        tspStatus.Visible = False

    End Sub

#End Region

#End Region

#Region "Tree"

    ''' <summary>
    ''' Builds a tree with one root node, "Reports", and one child per job. Each child shows its
    ''' description with the program code in parentheses, and the lookup code is stored in Tag,
    ''' separate from the display text. The nodes appear in the order they are added unless the tree
    ''' is set to sort.
    ''' </summary>
    Private Sub SetupHRXTree()

        Dim OKEY As String = ""
        Dim DSPL As String = ""

        Dim ROOT As TreeNode = Nothing

        ' The root uses key "Root", image index 4 and selected-image index 5. Every child below
        ' uses image 2 and selected image 5.
        ROOT = tvHRX.Nodes.Add("Root", "Reports", 4, 5)

        DSPL = "Request Absense Accrual Report ( ABT400 )"
        OKEY = "ABT400"
        ' Every child shares the key "Child". TreeNodeCollection accepts duplicate keys, but a
        ' lookup by key returns only the first match, so the Tag value is what tells one child
        ' from another.
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Reset Report ( ABT920 )"
        OKEY = "ABT920"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Transfer Between Leave Groups ( ABT910 )"
        OKEY = "ABT910"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Non-Pay Benefit Pre-List Reports ( BENSUB )"
        OKEY = "BENSUB"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Payroll Pre-List Reports ( PAYSUB )"
        OKEY = "PAYSUB"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Request Payroll Locking Pre-List Report ( PAYSLP )"
        OKEY = "PAYSLP"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Rate Pay Worksheet ( PAY500 )"
        OKEY = "PAY500"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Hand & Cancel Pre-List Reports ( PAYSHC )"
        OKEY = "PAYSHC"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Reprint Payroll Reports ( PYRREQ )"
        OKEY = "PYRREQ"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "CTD Totals Used on Payroll Stubs - District Selection ( PAY800 )"
        ' When a program has two entries, the Tag adds a suffix to the code shown: "sd" for
        ' District Selection and "ld" for Logon District. Here the suffix is lowercase (PAY800sd),
        ' while entries such as DED620LD use uppercase. Code that matches these tags must use the
        ' same case unless its comparison ignores case.
        OKEY = "PAY800sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "CTD Totals Used on Payroll Stubs - Logon District ( PAY800 )"
        OKEY = "PAY800ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Payroll History Report - District Selection ( PAY830 )"
        OKEY = "PAY830sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Payroll History Report - Logon District ( PAY830 )"
        OKEY = "PAY830ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Payroll History Report - District Selection ( PAY833 )"
        OKEY = "PAY833sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Payroll History Report - Logon District ( PAY833 )"
        OKEY = "PAY833ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Pay History / YTD Recon. Report - District Selection ( PAY835 )"
        OKEY = "PAY835sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Pay History / YTD Recon. Report - Logon District ( PAY835 )"
        OKEY = "PAY835ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Update YTD from Pay History Totals - District Selection ( PAY836 )"
        OKEY = "PAY836sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Update YTD from Pay History Totals - Logon District ( PAY836 )"
        OKEY = "PAY836ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Print Employee Contracts ( PCN300 )"
        OKEY = "PCN300"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Print Employee Contracts by SSN ( PCN310 )"
        OKEY = "PCN310"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Load Employee Deductions for Payment ( VLD010 )"
        OKEY = "VLD010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Load Non-Pay Benefit Deductions for Payment ( VLD011 )"
        OKEY = "VLD011"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Load Employer Benefit Costs Payment ( VLD015 )"
        OKEY = "VLD015"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Reprint Non-Pay Benefit Payroll Reports ( BNRREQ )"
        OKEY = "BNRREQ"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 68216 07/24/13 added tvHRX changes
        DSPL = "Request Benefits Information Listing ( BM0200 )"
        OKEY = "BM0200"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Billing Report ( BM0210 )"
        OKEY = "BM0210"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Dependents Report ( BM0220 )"
        OKEY = "BM0220"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefits Management Cash Out Report ( BM0230 )"
        OKEY = "BM0230"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefits Plan Assignments Listing  ( BM0240 )"
        OKEY = "BM0240"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefits Reconciliation Report  ( BM0250 )"
        OKEY = "BM0250"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Employee Comment Listing  ( BM0260 )"
        OKEY = "BM0260"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Life Benefit Plan Listing  ( BM0270 )"
        OKEY = "BM0270"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Management Roll-Over ( BM0800 )"
        OKEY = "BM0800"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Management Mass Plan Change ( BM0810 )"
        OKEY = "BM0810"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Management Mass Delete ( BM0820 )"
        OKEY = "BM0820"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Management Mass Add ( BM0830 )"
        OKEY = "BM0830"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefit Recalculation ( BM0850 )"
        OKEY = "BM0850"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Update Deductions from Benefits Management ( BM0900 )"
        OKEY = "BM0900"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Plan/Level Roll-Over ( BM0920 )"
        OKEY = "BM0920"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefits Pre-Invoice Selection  ( BMI010 )"
        OKEY = "BMI010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Create Benefits Employee-Customers  ( BMI020 )"
        OKEY = "BMI020"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Benefits Employee/CSAR Customer Listing ( BMI100 )"
        OKEY = "BMI100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Request Employee Voluntary Deduction Analysis Report - Logon District ( DED620 )"
        ' Uppercase suffix variant: the text shows DED620, and the Tag is DED620LD, or DED620SD
        ' for the next entry.
        OKEY = "DED620LD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Request Employee Voluntary Deduction Analysis Report - Select District ( DED620 )"
        OKEY = "DED620SD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Submit Deduction Mass Change - District Selection (DEDCSB)"
        ' The DEDCSB and DEDCSD entries each come in District Selection and Logon District forms,
        ' with tags ending in SD or LD.
        OKEY = "DEDCSBSD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Submit Deduction Mass Change by District(s) - District Selection (DEDCSD)"
        OKEY = "DEDCSDSD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Submit Deduction Mass Change - Logon District (DEDCSB)"
        OKEY = "DEDCSBLD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Submit Deduction Mass Change by District(s) - Logon District (DEDCSD)"
        OKEY = "DEDCSDLD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Load of STRS Match File ( SMLOAD )"
        OKEY = "SMLOAD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "CTC Employee Credential Conversion (CRDCAI)"
        OKEY = "CRDCAI"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request PAF Selection Report ( PAF100 )"
        OKEY = "PAF100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Calculate Salary / Update Employee Position STD ( PAF300 )"
        OKEY = "PAF300"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Calculate Salary / Update Employee Position ENH ( PAF302 )"
        OKEY = "PAF302"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Calculate Salary / Update Employee Position ( PAF305 )"
        OKEY = "PAF305"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Request Labor and Benefits History Report ( PYREPT )"
        OKEY = "PYREPT"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request History Report from Benefit History Files - Select District ( PAY328 )"
        OKEY = "PAY328SD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request History Report from Benefit History Files - Logon District ( PAY328 )"
        OKEY = "PAY328LD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Worker's Comp Report from Benefit History Files - Select District ( PAY329 )"
        OKEY = "PAY329SD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Worker's Comp Report from Benefit History Files - Logon District ( PAY329 )"
        OKEY = "PAY329LD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request DE-6 Quarterly Prelist Report - Select District ( DE6PRE )"
        OKEY = "DE6PRESD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request DE-6 Quarterly Prelist Report - Logon District ( DE6PRE )"
        OKEY = "DE6PRELD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request DE-9 Prelist Report - Select District ( DE9PRE )"
        OKEY = "DE9PRESD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request DE-9 Prelist Report - Logon District ( DE9PRE )"
        OKEY = "DE9PRELD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Pay Event Listing  ( PCN510 )"
        OKEY = "PCN510"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Contract vs Payroll Balance Report  ( PCN610 )"
        OKEY = "PCN610"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Load Pay Lines from Pay Events  ( PCN900 )"
        OKEY = "PCN900"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Retirement Credential Audit Report ( CRD132XD )"
        OKEY = "CRD132XD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Retroactive Payroll Analysis Report ( PRT200 )"
        OKEY = "PRT200"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' This entry has the same display text as the PRT200 entry above, so only the code in
        ' parentheses and the Tag tell them apart.
        DSPL = "Request Retroactive Payroll Analysis Report ( PRT300 )"
        OKEY = "PRT300"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Update Payline FTD for Canceled Warrants ( PYCFTD )"
        OKEY = "PYCFTD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Deferred Pay Balance Report ( PAY580 )"
        OKEY = "PAY580"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Process Orphaned Activity ( ABT500 )"
        OKEY = "ABT500"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Generate Paylines for Vacation Buyout ( ABT600 )"
        OKEY = "ABT600"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Summer ABT Accrual ( ABT650 )"
        OKEY = "ABT650"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Summer SL Accrual ( ABT660 )"
        OKEY = "ABT660"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Generate Bonus for Zero Used SL ( ABT930 )"
        OKEY = "ABT930"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Resync Balance Totals ( ABT990 )"
        OKEY = "ABT990"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Define History Report Format ( JH0010 )"
        OKEY = "JH0010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request History Report ( JH0100 )"
        OKEY = "JH0100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Format Report ( JH0200 )"
        OKEY = "JH0200"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Create Job History Records ( JH0900 )"
        OKEY = "JH0900"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Generate Payroll Earnings Analysis CSV File ( PAYHEAMR )"
        OKEY = "PAYHEAMR"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' The display text matches the PAYHEAMR entry above, and the two differ only in code and
        ' Tag.
        DSPL = "Generate Payroll Earnings Analysis CSV File ( PAYHEASC )"
        OKEY = "PAYHEASC"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        DSPL = "Pay History by Payroll Report - District Selection ( PAY832 )"
        ' PAY832 follows the lowercase sd/ld suffix pattern of the other PAY8xx entries.
        OKEY = "PAY832sd"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Pay History by Payroll Report - Logon District ( PAY832 )"
        OKEY = "PAY832ld"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 69915 09/23/13
        DSPL = "Mass Recalculate Pay Position ( PAY910 )"
        OKEY = "PAY910"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY


        ' modified 75017 08/21/2014
        DSPL = "Define Report Cycles ( PYC010 )"
        OKEY = "PYC010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Payroll Report Cycle Reports/Jobs ( PYCSUB )"
        OKEY = "PYCSUB"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 76336 03/15/2015
        DSPL = "Maintain Requirements Preset ( PAT030 )"
        OKEY = "PAT030"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Maintain Other Assignments ( PAT010 )"
        OKEY = "PAT010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Maintain Assignment/Credential Cross Reference ( PAT040 )"
        OKEY = "PAT040"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Other Assignments Master Report ( PAT100 )"
        OKEY = "PAT100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Employee Assignment Report ( PAT200 )"
        OKEY = "PAT200"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Requirements Preset Report ( PAT300 )"
        OKEY = "PAT300"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Assignment/Credential Cross Reference Report ( PAT400 )"
        OKEY = "PAT400"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Credential/Assignment Mismatch Report ( PAT500 )"
        OKEY = "PAT500"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Credential/Assignment Mismatch Detail Report ( PAT510 )"
        OKEY = "PAT510"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Employee Assignment Miscellaneous Data Report ( PAT520 )"
        OKEY = "PAT520"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Update Payline for Ended Assignment ( PL0600 )"
        OKEY = "PL0600"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Re-compute Deduction Amounts From the new Rate Table - Select District ( PDR100SD )"
        ' Here the display text itself includes the SD or LD suffix, and it matches the Tag.
        OKEY = "PDR100SD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Re-compute Deduction Amounts From the new Rate Table - Logon District ( PDR100LD )"
        OKEY = "PDR100LD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Maintain Production Report Distribution ( PRD010 )"
        OKEY = "PRD010"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Production Report Distribution ID Report ( PRD100 )"
        OKEY = "PRD100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Production Report Distribution Program Report ( PRD110 )"
        OKEY = "PRD110"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Production Report Distribution Ruleset Report ( PRD120 )"
        OKEY = "PRD120"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Liquidate Remaining Payroll Encumbrances ( PE0910 )"
        OKEY = "PE0910"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Deferred Pay Transactions History - Logon District ( DED580LD )"
        OKEY = "DED580LD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Request Deferred Pay Transactions History - Select District ( DED580SD )"
        OKEY = "DED580SD"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 239735 03/26/2019
        DSPL = "Request Load ePayable Bank Recon File ( APY330 )"
        OKEY = "APY330"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 239731 04/11/2019
        DSPL = "Request Load ePayable Bank Recon File ( APY331 )"
        ' The display text matches the APY330 entry above; the entries differ only in code and
        ' Tag.
        OKEY = "APY331"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 253938 05/28/2019
        DSPL = "View Credentials ( CRDISP )"
        OKEY = "CRDISP"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 259090 08/13/2019
        DSPL = "Create TSA File in TSACG Format ( PAY652CY )"
        OKEY = "PAY652CY"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 268475 12/13/2019
        DSPL = "Inactive Payline for Ended Assignment ( PL0620 )"
        OKEY = "PL0620"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 296304 05/18/2021
        DSPL = "Create Absence Interface Download Files ( ABTI10 )"
        OKEY = "ABTI10"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        DSPL = "Post Absences from Interface File ( ABTI20 )"
        OKEY = "ABTI20"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' modified 339916 12/27/2023
        DSPL = "Request PPACA Analyis Report ( ACA100 )"
        OKEY = "ACA100"
        ROOT.Nodes.Add("Child", DSPL, 2, 5).Tag = OKEY

        ' ExpandAll opens the root so every child is visible when the form first appears.
        tvHRX.ExpandAll()

    End Sub

#End Region

#End Region

End Class
