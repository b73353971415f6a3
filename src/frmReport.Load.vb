#Region "Imports"
Imports System.IO
Imports RalviDor.Constants
Imports TELTANORSystem.TELTANORNetBase
#End Region

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This builds the single panel chosen by selTree, sets the form title and clear menus for it,
    ''' and then restores the position and size saved under that selTree. The panel is always added
    ''' before the final resize, so anchored panels stretch with that resize.
    ''' </summary>
    Private Sub FrmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This is set first so that it already holds the user's value when any panel below is
        ' created.
        Declarations.Preset.DI = UserDiNo

        ' The form's own icon comes from the same named-icon lookup as the toolbar images set
        ' next. It is assigned before any branch runs, so even a selTree that a security check
        ' later refuses has already set its icon and toolbar images before the form closes.
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24")

        ' The shortcut keys named in these tooltips are only text. Changing a tooltip does not
        ' change which key triggers the button.
        tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tlStrpBttnSave.ToolTipText = "Save Preset [Ctrl+A]"
        ' ToBitmap turns each looked-up Icon into a new Bitmap, because a ToolStrip item's Image
        ' property takes an Image rather than an Icon. Every button gets its own bitmap, so the
        ' single clear button and the clear drop-down, which both use the erase icon, hold
        ' separate images.
        tlStrpBttnRetrieve.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap
        tlStrpBttnRetrieve.ToolTipText = "Retrieve Preset [Ctrl+T]"
        tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        tlStrpBttnSubmit.Image = TELTANORGlobal.GetTELTANORIcon("icoEXECUTE24").ToBitmap
        ' Submit's tooltip names Ctrl+S, while Save Preset's names Ctrl+A, so the word Save and
        ' the key S belong to different buttons. Keep this pairing in mind when editing either
        ' caption.
        tlStrpBttnSubmit.ToolTipText = "Submit [Ctrl+S]"
        tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        ' Print Screen and Close name function keys, F11 and F12. The clear button names Shift+F1,
        ' and Save, Retrieve and Submit name Ctrl combinations. These captions are the only place
        ' in this method where those keys appear.
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        ' The five buttons other than the single clear button keep the images and captions set
        ' here for every selTree. No branch below changes their text or their visibility.
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        ' The clear drop-down starts hidden and the single clear button stays visible. The PAY328,
        ' ACA100, ACA200, SEN200 and PER770 branches reverse this: they hide the single button and
        ' its menu item and show the drop-down.
        tsddClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        mnuClearMenu.Visible = False
        ' Both clear-menu items start hidden on every Load. The branches below only ever set these
        ' two to True and never back to False, so a selTree that reaches none of the multi-clear
        ' branches keeps the single clear button.
        tsddClear.Visible = False

        ' This is read for every panel, but only the PAY830 and PAY833 branches use it. If the
        ' lookup yields Nothing, ToString throws here, before any panel is built.
        usersecPAYEIS = _SecuritySettings("PAYEIS").ToString

        'Original Default Form Size
        Dim defaultWidth As String = 906
        ' Both defaults are Strings holding numbers: 906 and 788 become "906" and "788" on
        ' assignment, and some branches overwrite them with quoted text such as "750". They are
        ' read only after the branches, where the saved size is looked up and where a debugger
        ' check replaces it.
        Dim defaultHeight As String = 788
        ' Exactly one branch runs. A selTree value that matches none adds no panel and sets no
        ' title, but the form still gets the saved or 906 by 788 size below.
        If selTree = "abt400" Then
            'Absence Tracking Accrual Process and Report (ABT400)
            UcABT4001 = New ucABT400
            ' Left 40 and Top 60 or 80 are the panel's margins inside the form. The same values
            ' recur in almost every branch below.
            With UcABT4001
                ' Left and Top are set while the panel has no parent yet. Once Controls.Add runs
                ' they count from the top-left of the form's client area, so 40 and 80 place the
                ' panel 40 in from the left and 80 down.
                .Left = 40
                ' ABT400 uses a Top of 80 where the ABT branches after it use 60, so its panel
                ' starts 20 lower in the client area with the same 40 left margin.
                .Top = 80
            End With
            ' Controls.Add makes the form the panel's parent, so the panel is shown, laid out and
            ' disposed together with the form. The UcABT4001 field keeps its own reference to the
            ' same instance.
            Me.Controls.Add(UcABT4001)
            ' Anchoring all four edges fixes the panel's distance to each edge at the form's
            ' current size. For example, when the saved size at the end makes the form 100 wider
            ' than designed, the panel also grows 100 wider.
            UcABT4001.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ' AutoScroll gives the panel scroll bars when its child controls reach past its
            ' visible area. With all four edges anchored, shrinking the form shrinks the panel,
            ' and scrolling then keeps every child reachable instead of cutting it off.
            UcABT4001.AutoScroll = True
            ' A zero margin lets scrolling stop right at the panel's outermost child control.
            UcABT4001.AutoScrollMargin = New Size(0, 0)
            ' The code in parentheses in the title names the panel, but the saved position and
            ' size are keyed by the selTree text. This panel therefore reads abt400LocX,
            ' abt400LocY, abt400Width and abt400Height after the branches.
            Me.Text = "Absence Tracking Accrual Process and Report ( ABT400 )"
        ElseIf selTree = "abt920" Then
            'Absence Tracking Reset and Balance Forward Process and Report (ABT920)
            ABT920 = New ucABT920
            ' The ABT920 field is given a new ucABT920 on each Load of a form instance. Whatever
            ' the field held before is replaced, and only the instance created here is added to
            ' Controls.
            With ABT920
                .Left = 40
                ' Top 60 is the margin used by most branches, 20 less than ABT400's, so this panel
                ' sits higher in the client area while keeping the same 40 left margin.
                .Top = 60
            End With
            Me.Controls.Add(ABT920)
            ABT920.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT920.AutoScroll = True
            ABT920.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Absence Tracking Reset and Balance Forward Process and Report ( ABT920 )"
        ElseIf selTree = "abt910" Then
            'Absence Tracking Transfer between Leave Groups (ABT910)
            ABT910 = New ucABT910
            ' ABT910 builds its own ucABT910 in its own field with the same 40 by 60 placement,
            ' anchoring and scrolling as ABT920. The two branches differ only in control type and
            ' title.
            With ABT910
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(ABT910)
            ABT910.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT910.AutoScroll = True
            ABT910.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Absence Tracking Transfer between Leave Groups ( ABT910 )"
        ElseIf selTree = "abt500" Then
            'Process Orphaned Activity (ABT500)
            ABT500 = New ucABT500
            ' ABT500 and ABT600 follow the same steps again. Each branch names its field on every
            ' line, so renaming a field means changing every line of its branch, including the
            ' Controls.Add call.
            With ABT500
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(ABT500)
            ABT500.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT500.AutoScroll = True
            ABT500.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Process Orphaned Activity ( ABT500 )"
        ElseIf selTree = "abt600" Then
            'Generate Paylines for Vacation Buyout (ABT600)
            ABT600 = New ucABT600
            With ABT600
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(ABT600)
            ABT600.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT600.AutoScroll = True
            ABT600.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Generate Paylines for Vacation Buyout ( ABT600 )"
        ElseIf selTree = "abt650" Then
            ' ABT650 and ABT660 have no heading comment, but each creates its own control type in
            ' a field of the same name and uses the standard 40 by 60 placement with a four-edge
            ' anchor and scrolling.
            ABT650 = New ucABT650
            With ABT650
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(ABT650)
            ABT650.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT650.AutoScroll = True
            ABT650.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Summer ABT Accrual ( ABT650 )"
        ElseIf selTree = "abt660" Then
            ABT660 = New ucABT660
            With ABT660
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(ABT660)
            ABT660.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT660.AutoScroll = True
            ABT660.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Summer SL Accrual ( ABT660 )"
        ElseIf selTree = "abt930" Then
            'Generate Bonus for Zero Used SL
            ABT930 = New ucABT930
            With ABT930
                .Left = 40
                .Top = 60
            End With
            ' ABT930 and ABT990 set Anchor and the scroll settings before Controls.Add, unlike
            ' most branches. The anchor distances are taken when the panel receives its parent,
            ' still at the form's designed size, so the panel stretches the same way as in the
            ' branches that add first.
            ABT930.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT930.AutoScroll = True
            ABT930.AutoScrollMargin = New Size(0, 0)
            Me.Controls.Add(ABT930)
            Me.Text = "Generate Bonus for Zero Used SL ( ABT930 )"
        ElseIf selTree = "abt990" Then
            'Resync Balance Total
            ABT990 = New ucABT990
            With ABT990
                .Left = 40
                .Top = 60
            End With
            ABT990.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABT990.AutoScroll = True
            ABT990.AutoScrollMargin = New Size(0, 0)
            Me.Controls.Add(ABT990)
            Me.Text = "Resync Balance Totals ( ABT990 )"
        ElseIf selTree = "abt998" Then
            'Clean up PP-LG NOT = AB-LG Trans
            ABT998 = New ucABT998
            With ABT998
                .Left = 40
                .Top = 60
            End With
            ' Dock Fill overrides the Left and Top set just above. The panel fills the form's
            ' client area and resizes with it instead of keeping fixed margins.
            ABT998.Dock = DockStyle.Fill
            ' AutoScroll still applies to a docked panel. When the form is made smaller than the
            ' panel's children need, the panel shows scroll bars instead of cutting them off.
            ABT998.AutoScroll = True
            ABT998.AutoScrollMargin = New Size(0, 0)
            Me.Controls.Add(ABT998)
            ' The form cannot be resized below 720 by 350. A smaller saved size read at the end is
            ' raised to this minimum.
            Me.MinimumSize = New Size(720, 350)
            ' ABT998 keeps the 906 by 788 defaults, so with no saved size the form opens at that
            ' size and can then be shrunk down to the 720 by 350 minimum set above.
            Me.Text = "Clean up PP-LG NOT = AB-LG Trans ( ABT998 )"
        ElseIf selTree = "bensub" Then
            ' BENSUB creates a ucBENSUB and follows the standard pattern. Its saved position and
            ' size are read under keys that begin with bensub, such as bensubWidth.
            BENSUB = New ucBENSUB
            With BENSUB
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BENSUB)
            BENSUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BENSUB.AutoScroll = True
            BENSUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Non-Pay Benefit Prelist Reports ( BENSUB )"
        ElseIf selTree = "paysub" Then
            ' PAYSUB, PAY500, PAYSHC and PAYSLP each hold their own ucPaysub instance. Only the
            ' field and the title differ among them here.
            PAYSUB1 = New ucPaysub
            With PAYSUB1
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYSUB1)
            ' PAYSUB sets its title before its Anchor and scroll settings. The order makes no
            ' difference, because the title belongs to the form and the three settings belong to
            ' the panel.
            Me.Text = "Request Payroll Pre-List Reports ( PAYSUB )"
            PAYSUB1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYSUB1.AutoScroll = True
            PAYSUB1.AutoScrollMargin = New Size(0, 0)

            ' Only the PAYSUB branch makes these two menu items visible.
            ListPayrollsToolStripMenuItem.Visible = True
            ' No line in this method hides these two items, so for every other selTree they keep
            ' whatever visibility the designer gave them.
            ShowActivePaySchedulesToolStripMenuItem.Visible = True

        ElseIf selTree = "pay500" Then
            ' PAY500 puts a separate ucPaysub in the PAY500 field. The PAYSUB1 field is not
            ' assigned for this selTree, and the two list menu items shown for PAYSUB are not made
            ' visible.
            PAY500 = New ucPaysub
            With PAY500
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY500)
            PAY500.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY500.AutoScroll = True
            PAY500.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Rate Pay Worksheet ( PAY500 )"
        ElseIf selTree = "payshc" Then
            ' PAYSHC is the third field holding a ucPaysub. Like PAY500, it leaves the two payroll
            ' list menu items as designed and sets no minimum size.
            PAYSHC = New ucPaysub
            With PAYSHC
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYSHC)
            PAYSHC.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYSHC.AutoScroll = True
            PAYSHC.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Hand & Cancel Pre-List Reports ( PAYSHC )"
        ElseIf selTree = "pyrreq" Then
            ' PYRREQ and BNRREQ both use ucReprint in separate fields. Only the title tells them
            ' apart here.
            PYRREQ = New ucReprint
            With PYRREQ
                .Left = 40
                .Top = 60
            End With
            ' PYRREQ is added before its anchor and scroll settings, and BNRREQ after them. The
            ' result is the same either way, because the form has not changed size between the two
            ' steps when the anchor distances are taken.
            Me.Controls.Add(PYRREQ)
            PYRREQ.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYRREQ.AutoScroll = True
            PYRREQ.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Reprint Payroll Reports ( PYRREQ )"
        ElseIf selTree = "bnrreq" Then
            BNRREQ = New ucReprint
            With BNRREQ
                .Left = 40
                .Top = 60
            End With
            BNRREQ.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BNRREQ.AutoScroll = True
            BNRREQ.AutoScrollMargin = New Size(0, 0)
            Me.Controls.Add(BNRREQ)
            Me.Text = "Reprint Non-Pay Benefit Payroll Reports ( BNRREQ )"
        ElseIf selTree = "payslp" Then
            ' PAYSLP is the last of the four ucPaysub fields and the only one of them that sets a
            ' MinimumSize, so of the four it alone cannot be shrunk below a fixed size.
            PAYSLP = New ucPaysub
            With PAYSLP
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYSLP)
            PAYSLP.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYSLP.AutoScroll = True
            PAYSLP.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Payroll Locking Pre-List Report ( PAYSLP )"
            ' The minimum also applies to the size restored at the end, so this form never opens
            ' smaller than 700 by 500.
            Me.MinimumSize = New Size(700, 500)
        ElseIf selTree = "bm0200" Then
            ' BM0200's control type starts with uct, where the other BM branches that create a
            ' panel use uc. The branch is otherwise the same as the BM0210 to BM0920 branches.
            BM0200 = New uctBM0200
            With BM0200
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0200)
            BM0200.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0200.AutoScroll = True
            BM0200.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Information Listing  ( BM0200 )"

        ElseIf selTree = "bm0210" Then
            ' From BM0210 on, each BM branch pairs a field named after the code with a uc control
            ' of the same code. Adding another one needs its own field, its own type and its own
            ' ElseIf here.
            BM0210 = New ucBM0210
            With BM0210
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0210)
            BM0210.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0210.AutoScroll = True
            BM0210.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Billing Report  ( BM0210 )"

        ElseIf selTree = "bm0220" Then
            BM0220 = New ucBM0220
            With BM0220
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0220)
            BM0220.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0220.AutoScroll = True
            BM0220.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Dependents Report  ( BM0220 )"
        ElseIf selTree = "bm0230" Then
            BM0230 = New ucBM0230
            With BM0230
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0230)
            BM0230.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0230.AutoScroll = True
            BM0230.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Management Cash Out Report  ( BM0230 )"
        ElseIf selTree = "bm0240" Then
            BM0240 = New ucBM0240
            With BM0240
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0240)
            BM0240.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0240.AutoScroll = True
            BM0240.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Plan Assignments Listing  ( BM0240 )"
        ElseIf selTree = "bm0250" Then
            BM0250 = New ucBM0250
            With BM0250
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0250)
            BM0250.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0250.AutoScroll = True
            BM0250.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Reconciliation Report  ( BM0250 )"
        ElseIf selTree = "bm0260" Then
            ' Unlike its neighbours, this panel gets no Anchor or AutoScroll here. It keeps the
            ' default Top and Left anchor and does not stretch when the form is resized.
            BM0260 = New ucBM0260
            With BM0260
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0260)
            ' This method gives the panel no scroll bars of its own. If the form is made smaller
            ' than the panel, any scrolling depends on the form's own settings.
            Me.Text = "Request Benefit Employee Comment Listing  ( BM0260 )"
        ElseIf selTree = "bm0270" Then
            BM0270 = New ucBM0270
            With BM0270
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0270)
            BM0270.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0270.AutoScroll = True
            BM0270.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Life Benefit Plan Listing  ( BM0270 )"
        ElseIf selTree = "bm0800" Then
            BM0800 = New ucBM0800
            With BM0800
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0800)
            BM0800.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0800.AutoScroll = True
            BM0800.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Management Roll-Over  ( BM0800 )"
        ElseIf selTree = "bm0810" Then
            BM0810 = New ucBM0810
            With BM0810
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0810)
            BM0810.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0810.AutoScroll = True
            BM0810.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Management Mass Plan Change  ( BM0810 )"
        ElseIf selTree = "bm0400" Then
            ' BM0400 and BM0410 sit among the roll-over and mass-change branches. The order of the
            ' ElseIf tests has no effect on which panel is built, because each test compares
            ' selTree with a different value.
            BM0400 = New ucBM0400
            With BM0400
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0400)
            BM0400.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0400.AutoScroll = True
            BM0400.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Open Enrollment Coverage Update  ( BM0400 )"
        ElseIf selTree = "bmgafi" Then
            ' No New here: the BMGAFI property (frmReport.ClearMenuAndPanels.Designer.vb) creates the panel on first
            ' use, so setting .Left always has an instance.
            With BMGAFI
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BMGAFI)
            BMGAFI.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BMGAFI.AutoScroll = True
            BMGAFI.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request BMG American Fidelity Import  ( BMGAFI )"
        ElseIf selTree = "bm0410" Then
            BM0410 = New ucBM0410
            With BM0410
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0410)
            BM0410.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0410.AutoScroll = True
            BM0410.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Open Enrollment Dependents Update  ( BM0410 )"
        ElseIf selTree = "bm0820" Then
            BM0820 = New ucBM0820
            With BM0820
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0820)
            BM0820.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0820.AutoScroll = True
            BM0820.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Management Mass Plan Delete  ( BM0820 )"
        ElseIf selTree = "bm0830" Then
            BM0830 = New ucBM0830
            With BM0830
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0830)
            BM0830.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0830.AutoScroll = True
            BM0830.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Management Mass Plan Add  ( BM0830 )"
        ElseIf selTree = "bm0850" Then
            BM0850 = New ucBM0850
            With BM0850
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0850)
            BM0850.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0850.AutoScroll = True
            BM0850.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefit Recalculation  ( BM0850 )"
        ElseIf selTree = "bm0900" Then
            BM0900 = New ucBM0900
            With BM0900
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0900)
            BM0900.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0900.AutoScroll = True
            BM0900.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Update Deductions from Benefits Management  ( BM0900 )"
        ElseIf selTree = "bm0920" Then
            BM0920 = New ucBM0920
            With BM0920
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BM0920)
            BM0920.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BM0920.AutoScroll = True
            BM0920.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Plan/Level Roll-Over  ( BM0920 )"

        ElseIf selTree = "bmi010" Then
            ' The three BMI branches follow the BM pattern with their own fields and control types
            ' and the same 40 by 60 placement. Their titles also keep the double space before the
            ' code.
            BMI010 = New ucBMI010
            With BMI010
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BMI010)
            BMI010.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BMI010.AutoScroll = True
            BMI010.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Pre-Invoice Selection  ( BMI010 )"
        ElseIf selTree = "bmi020" Then
            BMI020 = New ucBMI020
            With BMI020
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BMI020)
            BMI020.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BMI020.AutoScroll = True
            BMI020.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Create Benefits Employee-Customers  ( BMI020 )"
        ElseIf selTree = "bmi100" Then
            BMI100 = New ucBMI100
            With BMI100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(BMI100)
            BMI100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BMI100.AutoScroll = True
            BMI100.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Benefits Employees/CSAR Customer Listing  ( BMI100 )"
        ElseIf selTree = "ded620ld" Then
            ' The ld and sd variants build the same panel and differ here only in title. Because
            ' the settings keys follow selTree, each variant remembers its own position and size.
            DED620 = New ucDED620
            With DED620
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED620)
            DED620.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED620.AutoScroll = True
            DED620.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Employee Voluntary Deduction Analysis Report - Logon District ( DED620 )"
        ElseIf selTree = "ded620sd" Then
            ' Both DED620 branches assign the one DED620 field. Only one branch runs per Load, so
            ' within one form instance the ld and sd entries never hold two panels at the same
            ' time.
            DED620 = New ucDED620
            With DED620
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED620)
            DED620.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED620.AutoScroll = True
            DED620.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Employee Voluntary Deduction Analysis Report - Select District ( DED620 )"
        ElseIf selTree = "ded700cn" Then
            ' ded700cn is the only selTree here ending in cn, and no sd or ld variant of it
            ' appears in this method. Its keys therefore begin with ded700cn.
            DED700 = New ucDED700
            With DED700
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED700)
            DED700.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED700.AutoScroll = True
            DED700.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Westfield-Brookdale Employee Benefits Statement Report ( DED700 )"
        ElseIf selTree = "dedcsbsd" Then
            ' DEDCSB and DEDCSD follow the DED620 pattern with a Top of 80. Their titles put the
            ' code in parentheses without the inner spaces used in most other titles.
            DEDCSB = New ucDEDCSB
            With DEDCSB
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DEDCSB)
            DEDCSB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DEDCSB.AutoScroll = True
            DEDCSB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Submit Deduction Mass Change - District Selection (DEDCSB)"
        ElseIf selTree = "dedcsbld" Then
            DEDCSB = New ucDEDCSB
            With DEDCSB
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DEDCSB)
            DEDCSB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DEDCSB.AutoScroll = True
            DEDCSB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Submit Deduction Mass Change - Logon District (DEDCSB)"
        ElseIf selTree = "dedcsdsd" Then
            DEDCSD = New ucDEDCSD
            With DEDCSD
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DEDCSD)
            DEDCSD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DEDCSD.AutoScroll = True
            DEDCSD.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Submit Deduction Mass Change by District - District Selection (DEDCSD)"
        ElseIf selTree = "dedcsdld" Then
            DEDCSD = New ucDEDCSD
            With DEDCSD
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DEDCSD)
            DEDCSD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DEDCSD.AutoScroll = True
            DEDCSD.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Submit Deduction Mass Change by District - Logon District (DEDCSD)"

        ElseIf selTree = "crdcai" Then
            ' CRDCAI is the only branch with a Left of 20, so its panel sits 20 closer to the
            ' form's left edge than any other panel.
            CRDCAI = New ucCRDCAI
            With CRDCAI
                .Left = 20
                .Top = 80
            End With
            Me.Controls.Add(CRDCAI)
            CRDCAI.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            CRDCAI.AutoScroll = True
            CRDCAI.AutoScrollMargin = New Size(0, 0)
            Me.Text = "CTC Employee Credential Conversion (CRDCAI)"
            Me.Size = New Size(720, 300)

        ElseIf selTree = "cvrp20" Then
            CVRP20 = New ucCVRP20
            With CVRP20
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(CVRP20)
            CVRP20.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            CVRP20.AutoScroll = True
            CVRP20.AutoScrollMargin = New Size(0, 0)
            ' AutoSize lets the panel grow to fit its child controls, and the four-edge anchor
            ' still stretches it with the form.
            CVRP20.AutoSize = True

            Me.Text = "COVID-19 Absence Pay Report (CVRP20)"

            ' These defaults, 750 by 475, replace 906 by 788 whenever no saved size is found and
            ' whenever a debugger is attached.
            defaultWidth = "750"
            defaultHeight = "475"

        ElseIf selTree = "paf100" Then
            PAF100 = New ucPAF100
            With PAF100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAF100)
            PAF100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAF100.AutoScroll = True
            PAF100.AutoScrollMargin = New Size(0, 0)
            ' PAF100 goes back to a Top of 60 after the Top 80 panels of the DED and CVRP20
            ' branches. The margin is chosen per branch, not by group.
            Me.Text = "Request PAF Selections Report  ( PAF100 )"
        ElseIf selTree = "paf300" Or selTree = "paf302" Then
            ' PAF300 and PAF302 share one panel and one field. Only the title set below tells them
            ' apart.
            PAF300 = New ucpaf300
            With PAF300
                .Left = 40
                .Top = 60
            End With
            ' PAF300 and PAF302 place and add the panel before a title is chosen, so the panel is
            ' already on the form even if reading PRMODE below fails.
            Me.Controls.Add(PAF300)
            PAF300.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAF300.AutoScroll = True
            PAF300.AutoScrollMargin = New Size(0, 0)
            If selTree = "paf302" Then
                Me.Text = "Calculate Salary / Update Employee Positions ( PAF302 )"
            Else
                ' For PAF300 the title depends on PRMODE: a value starting with PPO names
                ' paylines, and anything else names employee positions. PAF302 never looks at
                ' PRMODE.
                If _SecuritySettings("PRMODE").StartsWith("PPO") Then
                    ' Only an uppercase PPO prefix reaches this title. StartsWith compares
                    ' case-sensitively, so a PRMODE of ppo1 or Ppo1 takes the positions title in
                    ' the Else.
                    Me.Text = "Calculate Salary / Update Paylines ( PAF300 )"
                Else
                    Me.Text = "Calculate Salary / Update Employee Positions ( PAF300 )"
                End If
            End If

        ElseIf selTree = "paf305" Then
            PAF305 = New ucPAF305
            With PAF305
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAF305)
            PAF305.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAF305.AutoScroll = True
            PAF305.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Calculate Salary / Update Employee Position ( PAF305 )"
        ElseIf selTree = "pay021" Then
            ' PAY021 combines a Top of 80, AutoSize and its own 750 by 475 defaults, the same
            ' combination CVRP20 uses, so both open at that size when nothing is saved.
            PAY021 = New ucPay021
            With PAY021
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAY021)
            PAY021.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY021.AutoScroll = True
            PAY021.AutoScrollMargin = New Size(0, 0)
            PAY021.AutoSize = True

            Me.Text = "Request ACH Distribution Report for Multi-DD ( PAY021 )"

            defaultWidth = "750"
            defaultHeight = "475"

        ElseIf selTree = "pay800sd" Then
            ' The two PAY800 branches share one field and one control type. Their titles say
            ' District Selection and Logon District, and their saved settings are keyed by
            ' pay800sd and pay800ld.
            PAY800 = New ucPAY800
            With PAY800
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY800)
            PAY800.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY800.AutoScroll = True
            PAY800.AutoScrollMargin = New Size(0, 0)
            Me.Text = "CTD Totals Used on Payroll Stubs - District Selection ( PAY800 )"
        ElseIf selTree = "pay800ld" Then
            PAY800 = New ucPAY800
            With PAY800
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY800)
            PAY800.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY800.AutoScroll = True
            PAY800.AutoScrollMargin = New Size(0, 0)
            Me.Text = "CTD Totals Used on Payroll Stubs - Logon District ( PAY800 )"
        ElseIf selTree = "pay830sd" Then
            PAY830 = New ucPay830
            With PAY830
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY830)
            PAY830.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY830.AutoScroll = True
            PAY830.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History Report - District Selection ( PAY830 )"

            ' The message is appended to the label's existing text, so whatever the panel already
            ' shows stays as its opening part. The same message is built in the PAY830 and PAY833
            ' branches for both sd and ld, so a wording change has to be made in all four.
            Dim strLblText As String = PAY830.lblBoiler.Text
            ' strSSNVersion is assigned on both sides of the single-line If below, so it always
            ' holds one of the two version strings before either message is built.
            Dim strSSNVersion As String
            ' The version quoted depends only on the server data type: QDBI servers get one
            ' version string and every other type gets the other. PAY833 quotes different version
            ' strings from PAY830.
            If _MySocketProxy.ServerDataType = "QDBI" Then strSSNVersion = "L.00.03" Else strSSNVersion = "H.00.21"
            ' Only the first three characters of PAYEIS count, and three blanks count as not
            ' defined. For example, a PAYEIS of "K47xyz" quotes the prefix K47 three times in the
            ' message. Mid does not fail on a shorter value: "K4" is quoted as K4.
            If Not usersecPAYEIS Is Nothing AndAlso Not Trim(Mid(usersecPAYEIS, 1, 3)) = "" Then
                ' The message is one concatenated expression. vbCrLf breaks the label into lines,
                ' and the doubled vbCrLf leaves a blank line between the PAYEIS statement and the
                ' version paragraph.
                strLblText = strLblText & "You have PAYEIS defined as: " _
                & Mid(usersecPAYEIS, 1, 3) _
                & ".  SSN values with a prefix of " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " will be interpreted as an EXTREF (last 6 digits of SSN) to select" & vbCrLf _
                & "the employee when the TELTANOR/OASIS program has been upgraded to support PAYEIS." & vbCrLf _
                & vbCrLf & "PAY830 versions " & strSSNVersion _
                & " and later support PAYEIS. You CAN select employees by EXTREF by entering " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " followed by the six (6)" & vbCrLf _
                & "digit EXTREF in the SSN selection field as long as your TELTANOR/OASIS system " _
                & "administrator has installed PAY830 version " _
                & strSSNVersion _
                & " or later."

                ' The label is written only once the whole message is built. Each Load creates a
                ' new panel, so the text it starts from is that panel's own initial text and the
                ' message is added to it exactly once.
                PAY830.lblBoiler.Text = strLblText
            Else
                ' With no prefix defined, nothing from PAYEIS appears in this message. Only the
                ' version string varies, chosen by the server data type as above.
                strLblText = strLblText & "You do NOT have PAYEIS defined. Contact your TELTANOR/OASIS system " _
                & "administrator to setup PAYEIS support." & vbCrLf & vbCrLf _
                & "PAY830 versions " & strSSNVersion _
                & " and later support PAYEIS. However, you do NOT have PAYEIS defined so you CANNOT select by EXTREF)" & vbCrLf _
                & "on this screen. Contact your TELTANOR/OASIS system adminstrator to setup PAYEIS support."
                PAY830.lblBoiler.Text = strLblText
            End If

        ElseIf selTree = "pay830ld" Then
            ' pay830ld repeats the pay830sd steps with its own title. The label message is built
            ' the same way from the same version choice.
            PAY830 = New ucPay830
            With PAY830
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY830)
            PAY830.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY830.AutoScroll = True
            PAY830.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History Report - Logon District ( PAY830 )"

            Dim strLblText As String = PAY830.lblBoiler.Text
            Dim strSSNVersion As String
            ' Worked example: on a server whose data type does not match the test, strSSNVersion
            ' takes the second string. With PAYEIS "   abc" the trimmed first three characters are
            ' empty, so the Else message is appended.
            If _MySocketProxy.ServerDataType = "QDBI" Then strSSNVersion = "L.00.03" Else strSSNVersion = "H.00.21"
            If Not usersecPAYEIS Is Nothing AndAlso Not Trim(Mid(usersecPAYEIS, 1, 3)) = "" Then
                strLblText = strLblText & "You have PAYEIS defined as: " _
                & Mid(usersecPAYEIS, 1, 3) _
                & ".  SSN values with a prefix of " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " will be interpreted as an EXTREF (last 6 digits of SSN) to select" & vbCrLf _
                & "the employee when the TELTANOR/OASIS program has been upgraded to support PAYEIS." & vbCrLf _
                & vbCrLf & "PAY830 versions " & strSSNVersion _
                & " and later support PAYEIS. You CAN select employees by EXTREF by entering " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " followed by the six (6)" & vbCrLf _
                & "digit EXTREF in the SSN selection field as long as your TELTANOR/OASIS system " _
                & "administrator has installed PAY830 version " _
                & strSSNVersion _
                & " or later."

                PAY830.lblBoiler.Text = strLblText
            Else
                strLblText = strLblText & "You do NOT have PAYEIS defined. Contact your TELTANOR/OASIS system " _
                & "administrator to setup PAYEIS support." & vbCrLf & vbCrLf _
                & "PAY830 versions " & strSSNVersion _
                & " and later support PAYEIS. However, you do NOT have PAYEIS defined so you CANNOT select by EXTREF" & vbCrLf _
                & "on this screen. Contact your TELTANOR/OASIS system adminstrator to setup PAYEIS support."
                PAY830.lblBoiler.Text = strLblText
            End If


        ElseIf selTree = "pay832sd" Then

            ' The PAY832 sd and ld branches build no label message, unlike the PAY830 and PAY833
            ' branches around them. They only place the panel and set the title.
            PAY832 = New ucPAY832
            With PAY832
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY832)
            PAY832.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY832.AutoScroll = True
            PAY832.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History by Payroll Report - District Selection ( PAY832 )"

        ElseIf selTree = "pay832ld" Then
            PAY832 = New ucPAY832
            With PAY832
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY832)
            PAY832.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY832.AutoScroll = True
            PAY832.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History by Payroll Report - Logon District ( PAY832 )"

        ElseIf selTree = "pay833sd" Then
            PAY833 = New ucPAY833
            With PAY833
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY833)
            PAY833.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY833.AutoScroll = True
            PAY833.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History Report - District Selection ( PAY833 )"

            Dim strLblText As String = PAY833.lblBoiler.Text
            Dim strSSNVersion As String
            If _MySocketProxy.ServerDataType = "QDBI" Then strSSNVersion = "L.00.01" Else strSSNVersion = "H.00.23"
            If Not usersecPAYEIS Is Nothing AndAlso Not Trim(Mid(usersecPAYEIS, 1, 3)) = "" Then
                ' The PAY833 message names PAY833 in both the version sentence and the
                ' installation sentence. Apart from that and the version strings, it follows the
                ' PAY830 wording line for line.
                strLblText = strLblText & "You have PAYEIS defined as: " _
                & Mid(usersecPAYEIS, 1, 3) _
                & ".  SSN values with a prefix of " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " will be interpreted as an EXTREF (last 6 digits of SSN) to select" & vbCrLf _
                & "the employee when the TELTANOR/OASIS program has been upgraded to support PAYEIS." & vbCrLf _
                & vbCrLf & "PAY833 versions " & strSSNVersion _
                & " and later support PAYEIS. You CAN select employees by EXTREF by entering " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " followed by the six (6)" & vbCrLf _
                & "digit EXTREF in the SSN selection field as long as your TELTANOR/OASIS system " _
                & "administrator has installed PAY833 version " _
                & strSSNVersion _
                & " or later."

                PAY833.lblBoiler.Text = strLblText
            Else
                strLblText = strLblText & "You do NOT have PAYEIS defined. Contact your TELTANOR/OASIS system " _
                & "administrator to setup PAYEIS support." & vbCrLf & vbCrLf _
                & "PAY833 versions " & strSSNVersion _
                & " and later support PAYEIS. However, you do NOT have PAYEIS defined so you CANNOT select by EXTREF" & vbCrLf _
                & "on this screen. Contact your TELTANOR/OASIS system adminstrator to setup PAYEIS support."
                PAY833.lblBoiler.Text = strLblText
            End If

        ElseIf selTree = "pay833ld" Then
            PAY833 = New ucPAY833
            With PAY833
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY833)
            PAY833.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY833.AutoScroll = True
            PAY833.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History Report - Logon District ( PAY833 )"

            Dim strLblText As String = PAY833.lblBoiler.Text
            Dim strSSNVersion As String
            If _MySocketProxy.ServerDataType = "QDBI" Then strSSNVersion = "L.00.01" Else strSSNVersion = "H.00.23"
            If Not usersecPAYEIS Is Nothing AndAlso Not Trim(Mid(usersecPAYEIS, 1, 3)) = "" Then
                strLblText = strLblText & "You have PAYEIS defined as: " _
                & Mid(usersecPAYEIS, 1, 3) _
                & ".  SSN values with a prefix of " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " will be interpreted as an EXTREF (last 6 digits of SSN) to select" & vbCrLf _
                & "the employee when the TELTANOR/OASIS program has been upgraded to support PAYEIS." & vbCrLf _
                & vbCrLf & "PAY833 versions " & strSSNVersion _
                & " and later support PAYEIS. You CAN select employees by EXTREF by entering " _
                & Mid(usersecPAYEIS, 1, 3) _
                & " followed by the six (6)" & vbCrLf _
                & "digit EXTREF in the SSN selection field as long as your TELTANOR/OASIS system " _
                & "administrator has installed PAY833 version " _
                & strSSNVersion _
                & " or later."

                PAY833.lblBoiler.Text = strLblText
            Else
                ' This Else message breaks its line after "by " rather than after EXTREF, so its
                ' second line starts with EXTREF. A wording change has to keep track of where each
                ' of the four copies breaks.
                strLblText = strLblText & "You do NOT have PAYEIS defined. Contact your TELTANOR/OASIS system " _
                & "administrator to setup PAYEIS support." & vbCrLf & vbCrLf _
                & "PAY833 versions " & strSSNVersion _
                & " and later support PAYEIS. However, you do NOT have PAYEIS defined so you CANNOT select by " & vbCrLf _
                & "EXTREF on this screen. Contact your TELTANOR/OASIS system adminstrator to setup PAYEIS support."
                PAY833.lblBoiler.Text = strLblText
            End If

        ElseIf selTree = "pay835sd" Then
            ' PAY835 and PAY836 are sd and ld pairs like PAY832. They place the panel and set a
            ' title, with no label message and no security check.
            PAY835 = New ucPAY835
            With PAY835
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY835)
            PAY835.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY835.AutoScroll = True
            PAY835.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History / YTD Recon. Report - District Selection ( PAY835 )"

        ElseIf selTree = "pay835ld" Then
            PAY835 = New ucPAY835
            With PAY835
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY835)
            PAY835.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY835.AutoScroll = True
            PAY835.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay History / YTD Recon. Report - Logon District ( PAY835 )"

        ElseIf selTree = "pay836sd" Then
            PAY836 = New ucPAY836
            With PAY836
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY836)
            PAY836.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY836.AutoScroll = True
            PAY836.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Update YTD from Pay History Totals - District Selection ( PAY836 )"

        ElseIf selTree = "pay836ld" Then
            PAY836 = New ucPAY836
            With PAY836
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY836)
            PAY836.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY836.AutoScroll = True
            PAY836.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Update YTD from Pay History Totals - Logon District ( PAY836 )"

        ElseIf selTree = "pay910" Then
            PAY910 = New ucPAY910
            With PAY910
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY910)
            PAY910.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY910.AutoScroll = True
            PAY910.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Mass Calculate Pay Position ( PAY910 )"

        ElseIf selTree = "pcn300" Then
            PCN300 = New ucPCN300
            With PCN300
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PCN300)
            PCN300.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN300.AutoScroll = True
            PCN300.AutoScrollMargin = New Size(0, 0)
            ' PCN300's title uses the same words as PCN300EG's, so the code in parentheses is what
            ' tells the two apart on screen.
            Me.Text = "Print Employee Contracts ( PCN300 )"
        ElseIf selTree = "pcn310" Then
            ' PCN310 reuses ucPCN300 in the PCN300 field. Only the title differs from the PCN300
            ' branch.
            PCN300 = New ucPCN300
            With PCN300
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PCN300)
            PCN300.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN300.AutoScroll = True
            PCN300.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Print Employee Contracts by SSN ( PCN310 )"

        ElseIf selTree = "pcn510" Then
            ' PCN510, PCN610 and PCN900 use a Top of 80 but, unlike their EG counterparts further
            ' down, set no AutoSize and keep the 906 by 788 defaults.
            PCN510 = New ucPCN510
            With PCN510
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN510)
            PCN510.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN510.AutoScroll = True
            PCN510.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Pay Event Listing (PCN510)"
        ElseIf selTree = "pcn610" Then
            PCN610 = New ucPCN610
            With PCN610
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN610)
            PCN610.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN610.AutoScroll = True
            PCN610.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Contract vs Payroll Balance Report (PCN610)"
        ElseIf selTree = "pcn900" Then
            PCN900 = New ucPCN900
            With PCN900
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN900)
            PCN900.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN900.AutoScroll = True
            PCN900.AutoScrollMargin = New Size(0, 0)
            ' PCN900's title matches PCN900EG's apart from the code, as PCN510 and PCN610 match
            ' theirs.
            Me.Text = "Load Pay Lines from Pay Events (PCN900)"
        ElseIf selTree = "pcn300eg" Then
            PCN300EG = New ucPCN300EG
            With PCN300EG
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN300EG)
            PCN300EG.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

            ' Here AutoSize is set before AutoScroll and in the PCN310EG branch after it. Both
            ' branches end with the same three settings.
            PCN300EG.AutoSize = True
            PCN300EG.AutoScroll = True
            PCN300EG.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Print Employee Contracts ( PCN300EG )"

            ' PCN300EG and PCN310EG share the default size of 755 by 645.
            defaultWidth = "755"
            defaultHeight = "645"

        ElseIf selTree = "pcn310eg" Then
            ' pcn310eg reuses the PCN300EG field and control type in the same way that pcn310
            ' reuses PCN300.
            PCN300EG = New ucPCN300EG
            With PCN300EG
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN300EG)
            PCN300EG.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN300EG.AutoScroll = True
            PCN300EG.AutoScrollMargin = New Size(0, 0)
            PCN300EG.AutoSize = True

            Me.Text = "Print Employee Contracts by SSN ( PCN310EG )"

            defaultWidth = "755"
            defaultHeight = "645"

        ElseIf selTree = "pcn510eg" Then
            PCN510EG = New ucPCN510EG
            With PCN510EG
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN510EG)
            PCN510EG.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN510EG.AutoScroll = True
            PCN510EG.AutoScrollMargin = New Size(0, 0)
            PCN510EG.AutoSize = True
            Me.Text = "Request Pay Event Listing (PCN510EG)"

            ' Each EG panel has its own default height: 555 here, 525 for PCN610EG and 405 for
            ' PCN900EG, all 740 wide.
            defaultWidth = "740"
            defaultHeight = "555"

        ElseIf selTree = "pcn610eg" Then
            PCN610EG = New ucPCN610EG
            With PCN610EG
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN610EG)
            PCN610EG.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN610EG.AutoScroll = True
            PCN610EG.AutoScrollMargin = New Size(0, 0)
            PCN610EG.AutoSize = True

            Me.Text = "Request Contract vs Payroll Balance Report (PCN610EG)"

            defaultWidth = "740"
            defaultHeight = "525"

        ElseIf selTree = "pcn900eg" Then
            PCN900EG = New ucPCN900EG
            With PCN900EG
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PCN900EG)
            PCN900EG.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PCN900EG.AutoScroll = True
            PCN900EG.AutoScrollMargin = New Size(0, 0)
            PCN900EG.AutoSize = True
            Me.Text = "Load Pay Lines from Pay Events (PCN900EG)"

            defaultWidth = "740"
            defaultHeight = "405"

        ElseIf selTree = "prt200" Then
            ' PRT200 and PRT300 both fill the PRTSUB field, whose name follows neither selTree.
            ' Their saved settings are keyed by prt200 and prt300.
            PRTSUB = New ucPRTSUB
            With PRTSUB
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PRTSUB)
            PRTSUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PRTSUB.AutoScroll = True
            PRTSUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Retroactive Payroll Analysis Report (PRT200)"
            ' This must come after the New above, because it reads _usersecPRTSUB from the panel
            ' just created.
            _SSManager.setUsersecString("USERSEC: " & PRTSUB._usersecPRTSUB.ToString)

        ElseIf selTree = "prt300" Then
            ' PRT300 reuses the same ucPRTSUB field and the same USERSEC call as PRT200; only the
            ' title differs.
            PRTSUB = New ucPRTSUB
            With PRTSUB
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PRTSUB)
            PRTSUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PRTSUB.AutoScroll = True
            PRTSUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Retroactive Payroll Analysis Report (PRT300)"
            ' The USERSEC text is the fixed prefix "USERSEC: " followed by the panel's value. If
            ' that value were Nothing, ToString would throw here, after the panel has already been
            ' added and titled.
            _SSManager.setUsersecString("USERSEC: " & PRTSUB._usersecPRTSUB.ToString)

        ElseIf selTree = "pyrept" Then
            PYREPT = New ucPYREPT
            With PYREPT
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PYREPT)
            PYREPT.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYREPT.AutoScroll = True
            PYREPT.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Labor and Benefits History Report  ( PYREPT )"
        ElseIf selTree = "pay328sd" Then
            PAY328 = New ucPAY328
            With PAY328
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY328)
            PAY328.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY328.AutoScroll = True
            PAY328.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request History Report from Benefit History Files - Select District ( PAY328 )"

            ' PAY328 switches to the multi-entry clear drop-down set up at the top, but without
            ' its Clear Reports entries.
            tlStrpBttnClear.Visible = False 'Hide Current Quick Clear button
            ClearScreenToolStripMenuItem.Visible = False 'Hide Current Clear Menu Item
            mnuClearMenu.Visible = True 'MNU Tag
            tsddClear.Visible = True 'Change Current Visibility of ToolStripDropDown
            ' Clear Reports is hidden on both the menu and the drop-down, so the two offer the
            ' same remaining entries.
            mnuClearReports.Visible = False 'Hide Clear Reports MNU Tag
            tsbClearReports.Visible = False 'Hide Clear Reports from Current ToolStripDropDown

        ElseIf selTree = "pay328ld" Then
            ' pay328ld repeats the six visibility changes of pay328sd, so both variants show the
            ' same clear drop-down.
            PAY328 = New ucPAY328
            With PAY328
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY328)

            PAY328.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY328.AutoScroll = True
            PAY328.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request History Report from Benefit History Files - Logon District ( PAY328 )"

            tlStrpBttnClear.Visible = False 'Hide Current Quick Clear button
            ClearScreenToolStripMenuItem.Visible = False 'Hide Current Clear Menu Item
            mnuClearMenu.Visible = True 'MNU Tag
            tsddClear.Visible = True 'Change Current Visibility of ToolStripDropDown
            mnuClearReports.Visible = False 'Hide Clear Reports MNU Tag
            tsbClearReports.Visible = False 'Hide Clear Reports from Current ToolStripDropDown
        ElseIf selTree = "pay329sd" Then
            ' PAY329 is placed like PAY328 but leaves the clear controls as set at the top, so it
            ' shows the single clear button rather than the drop-down.
            PAY329 = New ucPAY329
            With PAY329
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY329)
            PAY329.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY329.AutoScroll = True
            PAY329.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Worker's Comp Report from Benefit History Files - Select District ( PAY329 )"
        ElseIf selTree = "pay329ld" Then
            PAY329 = New ucPAY329
            With PAY329
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY329)
            PAY329.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY329.AutoScroll = True
            PAY329.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Worker's Comp Report from Benefit History Files - Logon District ( PAY329 )"
        ElseIf selTree = "vld010" Then
            VLD010 = New ucVLD010
            With VLD010
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(VLD010)
            ' VLD010, VLD011 and VLD015 get no Anchor or AutoScroll here, so each panel keeps its
            ' own size when the form is resized.
            Me.Text = "Load Employee Deductions for Payment ( VLD010 )"
        ElseIf selTree = "vld011" Then
            VLD011 = New ucVLD011
            With VLD011
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(VLD011)
            Me.Text = "Load Non-Pay Benefits Deductions for Payment ( VLD011 )"
        ElseIf selTree = "vld015" Then
            VLD015 = New ucVLD015
            With VLD015
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(VLD015)
            Me.Text = "Load Employer Benefits Cost Payment Payment ( VLD015 )"
        ElseIf selTree = "de6presd" Then
            ' de6presd and de6preld share the DE6SUB field and control type. Their titles show
            ' DE6PRE, which is not the field's name.
            DE6SUB = New ucDE6SUB
            With DE6SUB
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(DE6SUB)
            DE6SUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DE6SUB.AutoScroll = True
            DE6SUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request DE-6 Quarterly Prelist Report - Select District ( DE6PRE )"
        ElseIf selTree = "de6preld" Then
            DE6SUB = New ucDE6SUB
            With DE6SUB
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(DE6SUB)
            DE6SUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DE6SUB.AutoScroll = True
            DE6SUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request DE-6 Quarterly Prelist Report - Logon District ( DE6PRE )"
        ElseIf selTree = "de9presd" Then
            DE9PRE = New ucDE9PRE
            With DE9PRE
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(DE9PRE)
            DE9PRE.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DE9PRE.AutoScroll = True
            DE9PRE.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request DE-9 Quarterly Prelist Report - Select District ( DE9PRE )"
        ElseIf selTree = "de9preld" Then
            DE9PRE = New ucDE9PRE
            With DE9PRE
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(DE9PRE)
            DE9PRE.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DE9PRE.AutoScroll = True
            DE9PRE.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request DE-9 Quarterly Prelist Report - Logon District ( DE9PRE )"
        ElseIf selTree = "crd132xd" Then
            ' The control type is spelled ucCRD132xd with a lowercase xd, while the field uses
            ' CRD132XD. The selTree text crd132xd is what keys its saved settings.
            CRD132XD = New ucCRD132xd
            With CRD132XD
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(CRD132XD)
            CRD132XD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            CRD132XD.AutoScroll = True
            CRD132XD.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Retirement Credential Audit Report ( CRD132XD )"
        ElseIf selTree = "pyxretym" Then
            PYXRETYM = New ucPYXRETYM
            With PYXRETYM
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PYXRETYM)
            ' Anchored only to Top and Left, so the panel keeps its size and does not stretch with
            ' the form.
            PYXRETYM.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            ' AutoScroll still matters with this anchor. The panel does not shrink with the form,
            ' so scroll bars appear only when its own children reach past its fixed size.
            PYXRETYM.AutoScroll = True
            PYXRETYM.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Monthly Demographic Report ( PYXRETYM )"
        ElseIf selTree = "pycftd" Then
            PYCFTD = New ucPYCFTD
            With PYCFTD
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PYCFTD)
            PYCFTD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYCFTD.AutoScroll = True
            PYCFTD.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Update Payline FTD for Canceled Warrants ( PYCFTD )"
        ElseIf selTree = "pay580" Then
            PAY580 = New ucPAY580
            With PAY580
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY580)
            PAY580.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY580.AutoScroll = True
            PAY580.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Deferred Pay Balance Report ( PAY580 )"
        ElseIf selTree = "jh0100" Then
            JH0100 = New ucJH0100
            With JH0100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(JH0100)
            JH0100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            JH0100.AutoScroll = True
            JH0100.AutoScrollMargin = New Size(0, 0)
            Me.Width = 1000
            ' The JH0100ST lookup below runs after the panel is added and titled. If that lookup
            ' returned Nothing, ToString would throw at that point.
            Me.Text = "Request History Report ( JH0100 )"
            ' This passes JH0100ST in the same "NAME: value" shape that the PRT branches use for
            ' USERSEC.
            _SSManager.setUsersecString("JH0100ST: " & _SecuritySettings.Item("JH0100ST").ToString)
        ElseIf selTree = "jh0200" Then
            JH0200 = New ucJH0200
            With JH0200
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(JH0200)
            JH0200.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            JH0200.AutoScroll = True
            JH0200.AutoScrollMargin = New Size(0, 0)
            ' JH0200 passes no security string, unlike JH0100, and runs no access check, unlike
            ' JH0900.
            Me.Text = "Request Format Report ( JH0200 )"
        ElseIf selTree = "jh0900" Then

            ' This check runs before the panel is created. Only an uppercase N as the first
            ' character refuses access; a lowercase n or any other first character opens the
            ' report. Substring(0, 1) needs the setting to hold at least one character.
            If _SecuritySettings("JH0900ST").ToString.Substring(0, 1) = "N" Then
                ' MsgBox waits until the user dismisses it, so the form is closed only after the
                ' refusal has been acknowledged.
                MsgBox("Usersec JH0900ST is setup to not allow access to this report.")
                ' Close is called from inside Load, and Exit Sub then stops the rest of Load. No
                ' panel is added and the saved position and size are never restored.
                Me.Close()
                Exit Sub
            End If

            ' Reaching this line means the first character of JH0900ST is not an uppercase N. The
            ' panel is then built like the JH0100 and JH0200 panels.
            JH0900 = New ucJH0900
            With JH0900
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(JH0900)
            JH0900.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            JH0900.AutoScroll = True
            JH0900.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Create Job History Records ( JH0900 )"
        ElseIf selTree = "payheamr" Then
            PAYHEAMR = New ucPAYHEAMR
            With PAYHEAMR
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYHEAMR)
            PAYHEAMR.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYHEAMR.AutoScroll = True
            PAYHEAMR.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Generate Payroll Earnings Analysis CSV File ( PAYHEAMR )"
        ElseIf selTree = "paygccsc" Then
            ' Like BMGAFI, PAYGCCSC and PAYGCC create no panel here; their properties create one on
            ' first use.
            With PAYGCCSC
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYGCCSC)
            PAYGCCSC.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYGCCSC.AutoScroll = True
            PAYGCCSC.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Generate Government Compensation in California CSV File for SCO ( Hillcrest )"
        ElseIf selTree = "paygcc" Then
            With PAYGCC
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYGCC)
            PAYGCC.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYGCC.AutoScroll = True
            PAYGCC.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Generate Government Compensation in California CSV File for Brookhaven ( Brookhaven )"
        ElseIf selTree = "payheasc" Then

            ' PAYHEASC reuses ucPAYHEAMR in the PAYHEAMR field; only the title differs from the
            ' PAYHEAMR branch.
            PAYHEAMR = New ucPAYHEAMR
            With PAYHEAMR
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAYHEAMR)
            PAYHEAMR.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYHEAMR.AutoScroll = True
            PAYHEAMR.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Generate Payroll Earnings Analysis CSV File ( Hillcrest )"
        ElseIf selTree = "pyc010" Then
            ' PYC010 is built with AutoSize before its title is chosen from another form's state,
            ' so the panel exists even when no title case matches.
            PYC010 = New ucPYC010
            With PYC010
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PYC010)
            PYC010.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYC010.AutoScroll = True
            PYC010.AutoScrollMargin = New Size(0, 0)
            PYC010.AutoSize = True

            ' The title follows the tab chosen on frmPYC010. A value other than "0", "1" or "2"
            ' leaves the title as designed.
            Select Case frmPYC010.RecordTabSelected
                Case "0"
                    Me.Text = "Request Report Cycle Report"
                Case "1"
                    Me.Text = "Request Rules Report"
                Case "2"
                    Me.Text = "Request Payroll List Report"
            End Select
        ElseIf selTree = "pat100" Then
            ' The PAT branches set AutoSize with the four-edge anchor and give the form titles
            ' with no code in parentheses, so the title alone does not show which PAT entry is
            ' open.
            PAT100 = New ucPAT100
            With PAT100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT100)
            PAT100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT100.AutoScroll = True
            PAT100.AutoScrollMargin = New Size(0, 0)
            PAT100.AutoSize = True

            Me.Text = "Request Other Assignments Master Report"
        ElseIf selTree = "pat200" Then
            PAT200 = New ucPAT200
            With PAT200
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT200)
            PAT200.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT200.AutoScroll = True
            PAT200.AutoScrollMargin = New Size(0, 0)
            PAT200.AutoSize = True

            Me.Text = "Request Employee Assignment Report"
        ElseIf selTree = "pat300" Then
            PAT300 = New ucPAT300
            With PAT300
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT300)
            PAT300.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT300.AutoScroll = True
            PAT300.AutoScrollMargin = New Size(0, 0)
            PAT300.AutoSize = True

            Me.Text = "Request Requirements Preset Report"
        ElseIf selTree = "pat400" Then
            PAT400 = New ucPAT400
            With PAT400
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT400)
            PAT400.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT400.AutoScroll = True
            PAT400.AutoScrollMargin = New Size(0, 0)
            PAT400.AutoSize = True

            Me.Text = "Request Assignment/Credential Cross Reference Report"
        ElseIf selTree = "pat500" Then
            PAT500 = New ucPAT500
            With PAT500
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT500)
            PAT500.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT500.AutoScroll = True
            PAT500.AutoScrollMargin = New Size(0, 0)
            PAT500.AutoSize = True

            Me.Text = "Request Credential/Assignment Mismatch Report"
        ElseIf selTree = "pat510" Then
            PAT510 = New ucPAT510
            With PAT510
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT510)
            PAT510.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT510.AutoScroll = True
            PAT510.AutoScrollMargin = New Size(0, 0)
            PAT510.AutoSize = True

            Me.Text = "Request Credential/Assignment Mismatch Detail Report"
        ElseIf selTree = "pat520" Then
            PAT520 = New ucPAT520
            With PAT520
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAT520)
            PAT520.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAT520.AutoScroll = True
            PAT520.AutoScrollMargin = New Size(0, 0)
            PAT520.AutoSize = True

            Me.Text = "Request Employee Assignment Miscellaneous Data Report"
        ElseIf selTree = "pl0600" Then
            ' PL0600 also has a title without a program code, like the PAT branches before it, so
            ' only its saved settings carry the pl0600 name.
            PL0600 = New ucPL0600
            With PL0600
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PL0600)
            PL0600.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PL0600.AutoScroll = True
            PL0600.AutoScrollMargin = New Size(0, 0)
            PL0600.AutoSize = True

            Me.Text = "Update Payline for Ended Assignment (Enhanced Position Control)"
        ElseIf selTree = "pycsub" Then
            PYCSUB = New ucPYCSUB
            With PYCSUB
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PYCSUB)
            PYCSUB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYCSUB.AutoScroll = True
            PYCSUB.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Payroll Report Cycle Reports/Jobs ( PYCSUB )"
        ElseIf selTree = "pdr100sd" Then
            PDR100 = New ucPDR100
            With PDR100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PDR100)
            ' PDR100 gets no Anchor or AutoScroll here in either the sd or the ld variant, so the
            ' panel keeps its own size.
            Me.Text = "Re-Compute Deduction Amounts From The New Rate Table - Select District ( PDR100 )"
        ElseIf selTree = "pdr100ld" Then
            PDR100 = New ucPDR100
            With PDR100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PDR100)
            Me.Text = "Re-Compute Deduction Amounts From The New Rate Table - Logon District ( PDR100 )"

        ElseIf selTree = "prd100" Then
            ' Access needs Y, in either case, in positions 1 and 5, and something other than 0 or
            ' a space in this report's own position: 2 for PRD100, 3 for PRD110 and 4 for PRD120.
            ' For example, a PRD010 of "YY0 Y" opens PRD100 but refuses PRD110, which sees 0, and
            ' PRD120, which sees a space. Any setting shorter than five characters is refused,
            ' because Mid past the end gives no Y in position 5.
            usersecPRD010 = _SecuritySettings("PRD010").ToString
            '(Security setting not set or y in position 1 & 5 and (0 or Blank in position 2))
            If Not Mid(usersecPRD010, 1, 1).ToUpper = "Y" _
            Or Not Mid(usersecPRD010, 5, 1).ToUpper = "Y" _
            Or (Mid(usersecPRD010, 2, 1).ToUpper = "0" Or Mid(usersecPRD010, 2, 1).ToUpper = " ") Then
                ' A refusal closes the form before the panel is built. Exit Sub also skips the
                ' saved position and size restore at the end, so nothing is read or applied for
                ' this selTree.
                MessageBox.Show("You are not authorized to use this program!", "Production Report Distribution", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Close comes only after the warning has been dismissed, because MessageBox.Show
                ' waits for OK.
                Me.Close()
                Exit Sub
            End If
            ' PRD100, PRD110 and PRD120 all build ucPRD100 in the same field. They differ only in
            ' which security position is checked and in the title.
            PRD100 = New ucPRD100
            ' Each of the three PRD branches builds the panel only after its own check passes, so
            ' a refused entry leaves the PRD100 field unassigned in this Load.
            With PRD100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PRD100)
            PRD100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PRD100.AutoScroll = True
            PRD100.AutoScrollMargin = New Size(0, 0)
            PRD100.AutoSize = True
            Me.Text = "Request System ID Report ( PRD100 )"
        ElseIf selTree = "prd110" Then
            ' prd110 reads PRD010 again into the same usersecPRD010 field and tests position 3.
            ' For example, "y12 y" opens PRD100 and PRD110, whose positions 2 and 3 hold 1 and 2,
            ' but PRD120 refuses it for the space in position 4.
            usersecPRD010 = _SecuritySettings("PRD010").ToString
            '(Security setting not set or y in position 1 & 5 and (0 or Blank in position 3))
            If Not Mid(usersecPRD010, 1, 1).ToUpper = "Y" _
            Or Not Mid(usersecPRD010, 5, 1).ToUpper = "Y" _
            Or (Mid(usersecPRD010, 3, 1).ToUpper = "0" Or Mid(usersecPRD010, 3, 1).ToUpper = " ") Then
                MessageBox.Show("You are not authorized to use this program!", "Production Report Distribution", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                Exit Sub
            End If
            PRD100 = New ucPRD100
            With PRD100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PRD100)
            PRD100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PRD100.AutoScroll = True
            PRD100.AutoScrollMargin = New Size(0, 0)
            PRD100.AutoSize = True
            Me.Text = "Request Production Report Distribution Program Report ( PRD110 )"
        ElseIf selTree = "prd120" Then
            ' Or evaluates every condition, so all five Mid calls run even when position 1 already
            ' fails. That causes no error, because Mid with a start past the end returns an empty
            ' string.
            usersecPRD010 = _SecuritySettings("PRD010").ToString
            '(Security setting not set or y in position 1 & 5 and (0 or Blank in position 4))
            If Not Mid(usersecPRD010, 1, 1).ToUpper = "Y" _
            Or Not Mid(usersecPRD010, 5, 1).ToUpper = "Y" _
            Or (Mid(usersecPRD010, 4, 1).ToUpper = "0" Or Mid(usersecPRD010, 4, 1).ToUpper = " ") Then
                MessageBox.Show("You are not authorized to use this program!", "Production Report Distribution", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                Exit Sub
            End If
            PRD100 = New ucPRD100
            With PRD100
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PRD100)
            PRD100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PRD100.AutoScroll = True
            PRD100.AutoScrollMargin = New Size(0, 0)
            PRD100.AutoSize = True
            Me.Text = "Request Production Report Distribution Rule Set Report ( PRD120 )"
        ElseIf selTree = "pe0910" Then
            PE0910 = New ucPE0910
            With PE0910
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PE0910)
            PE0910.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PE0910.AutoScroll = True
            PE0910.AutoScrollMargin = New Size(0, 0)
            PE0910.AutoSize = True

            ' PE0910 uses a Top of 60 with AutoSize, like the PAT and PRD branches, rather than
            ' the Top of 80 used from CEAMAS onward.
            Me.Text = "Liquidate Remaining Payroll Encumbrances ( PE0910 )"
        ElseIf selTree = "ceamas" Then
            ' From CEAMAS to DED580 the branches use a Top of 80 with AutoSize and keep the 906 by
            ' 788 defaults, except PPTERM and SEN100, which set their own.
            CEAMAS = New ucCEAMAS
            With CEAMAS
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(CEAMAS)
            CEAMAS.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            CEAMAS.AutoScroll = True
            CEAMAS.AutoScrollMargin = New Size(0, 0)
            CEAMAS.AutoSize = True

            Me.Text = "Mass Change of Time Keeper or Admin Position ( CEAMAS )"
        ElseIf selTree = "payccd" Then
            PAYCCD = New ucPAYCCD
            With PAYCCD
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAYCCD)
            PAYCCD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYCCD.AutoScroll = True
            PAYCCD.AutoScrollMargin = New Size(0, 0)
            PAYCCD.AutoSize = True

            Me.Text = "Request CSEA Dues Calculation ( PAYCCD )"
        ElseIf selTree = "peclml" Then
            PECLML = New ucPECLML
            With PECLML
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PECLML)
            PECLML.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PECLML.AutoScroll = True
            PECLML.AutoScrollMargin = New Size(0, 0)
            PECLML.AutoSize = True

            Me.Text = "Request Classified Master List ( PECLML )"
        ElseIf selTree = "pps810" Then
            PPS810 = New ucPPS810
            With PPS810
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PPS810)
            PPS810.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PPS810.AutoScroll = True
            PPS810.AutoScrollMargin = New Size(0, 0)
            PPS810.AutoSize = True

            Me.Text = "SDP / Benefit Flag Audit Report ( PPS810 )"
        ElseIf selTree = "ppterm" Then
            PPTERM = New ucPPTERM
            With PPTERM
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PPTERM)
            PPTERM.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PPTERM.AutoScroll = True
            PPTERM.AutoScrollMargin = New Size(0, 0)
            PPTERM.AutoSize = True

            Me.Text = "Employee Auto-Termination Screen ( PPTERM )"

            ' These defaults, 750 by 400, apply only when no size is saved for ppterm or when a
            ' debugger is attached.
            defaultWidth = "750"
            defaultHeight = "400"

        ElseIf selTree = "sen100" Then
            SEN100 = New UcSEN100
            With SEN100
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SEN100)
            SEN100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SEN100.AutoScroll = True
            SEN100.AutoScrollMargin = New Size(0, 0)
            SEN100.AutoSize = True
            Me.Text = "Request Seniority Report ( SEN100 )"

            ' SEN100 gets a larger default of 800 by 675 because its panel is taller than most.
            defaultWidth = "800"
            defaultHeight = "675"

        ElseIf selTree = "payuil" Then
            PAYUIL = New ucPAYUIL
            With PAYUIL
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAYUIL)
            PAYUIL.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAYUIL.AutoScroll = True
            PAYUIL.AutoScrollMargin = New Size(0, 0)
            PAYUIL.AutoSize = True
            Me.Text = "Mass Calculate Imputed Life 8999 Value ( PAYUIL )"
        ElseIf selTree = "py1011" Then
            PY1011 = New ucPY1011
            With PY1011
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PY1011)
            PY1011.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PY1011.AutoScroll = True
            PY1011.AutoScrollMargin = New Size(0, 0)
            PY1011.AutoSize = True
            Me.Text = "Hourly/Monthly Payline Calculation ( PY1011 )"
        ElseIf selTree = "psn030" Then
            PSN030 = New ucPSN030
            With PSN030
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PSN030)
            PSN030.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PSN030.AutoScroll = True
            PSN030.AutoScrollMargin = New Size(0, 0)
            PSN030.AutoSize = True
            Me.Text = "Seniority Report - Job History ( PSN030 )"
        ElseIf selTree = "ded580ld" Then
            ' The DED580 titles spell out DED580LD and DED580SD, while the other sd and ld pairs
            ' show only the base code in the title.
            DED580 = New ucDED580
            With DED580
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED580)
            DED580.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED580.AutoScroll = True
            DED580.AutoScrollMargin = New Size(0, 0)
            DED580.AutoSize = True
            Me.Text = "Request Deferred Pay Transactions History Report - Logon District ( DED580LD )"
        ElseIf selTree = "ded580sd" Then
            DED580 = New ucDED580
            With DED580
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED580)
            DED580.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED580.AutoScroll = True
            DED580.AutoScrollMargin = New Size(0, 0)
            DED580.AutoSize = True
            Me.Text = "Request Deferred Pay Transactions History Report - Select District ( DED580SD )"
        ElseIf selTree = "apy330" Then
            ' apy330 and apy331 both create a ucAPY330 in the APY330 field. Only the code in the
            ' title differs.
            APY330 = New ucAPY330
            With APY330
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(APY330)
            APY330.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            APY330.AutoScroll = True
            APY330.AutoScrollMargin = New Size(0, 0)
            APY330.AutoSize = True
            Me.Text = "Request Load ePayable Bank Recon File ( APY330 )"
        ElseIf selTree = "apy331" Then
            APY330 = New ucAPY330
            With APY330
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(APY330)
            APY330.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            APY330.AutoScroll = True
            APY330.AutoScrollMargin = New Size(0, 0)
            APY330.AutoSize = True
            Me.Text = "Request Load ePayable Bank Recon File ( APY331 )"
        ElseIf selTree = "pay652cy" Then
            ' The selTree pay652cy builds the PAY652 panel, so its saved settings are keyed by
            ' pay652cy, not by the code in the title.
            PAY652 = New ucPAY652
            With PAY652
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAY652)
            PAY652.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY652.AutoScroll = True
            PAY652.AutoScrollMargin = New Size(0, 0)
            PAY652.AutoSize = True
            Me.Text = "Create TSA File in TSACG Format ( PAY652 )"

        ElseIf selTree = "pl0620" Then
            PL0620 = New ucPL0620
            With PL0620
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PL0620)
            PL0620.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PL0620.AutoScroll = True
            PL0620.AutoScrollMargin = New Size(0, 0)
            PL0620.AutoSize = True
            ' The minimum of 805 by 355 is used by several panels below, such as ABTI10, ABTI20,
            ' SEN200, PER770 and the SMF panels. Saved sizes below it are raised.
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "Inactive Payline for Ended Assignment ( PL0620 )"

        ElseIf selTree = "abti10" Then

            ' ABTI10 and ABTI20 set no AutoSize but share the 805 by 355 minimum with PL0620.
            ABTI10 = New ucABTI10
            With ABTI10
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(ABTI10)
            ABTI10.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABTI10.AutoScroll = True
            ABTI10.AutoScrollMargin = New Size(0, 0)
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "ABT Interface - Create CRS Download Files ( ABTI10 )"

        ElseIf selTree = "abti20" Then

            ABTI20 = New ucABTI20
            With ABTI20
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(ABTI20)
            ABTI20.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            ABTI20.AutoScroll = True
            ABTI20.AutoScrollMargin = New Size(0, 0)
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "ABT Interface - Post Absences ( ABTI20 )"

        ElseIf selTree = "aca100" Then

            ACA100 = New ucACA100
            With ACA100
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(ACA100)
            ' Anchored only to Top and Left, so the panel keeps its size and the form gains empty
            ' space instead of stretching it.
            ACA100.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            ACA100.AutoScroll = True
            ACA100.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request PPACA Analysis Report ( ACA100 )"
            ' This minimum is larger than the general 906 by 788 default. With no saved size,
            ' WinForms raises the size at the end, so the form opens at 1000 by 875.
            Me.MinimumSize = New Size(1000, 875)
            ' These four lines make the same switch to the clear drop-down as PAY328. Unlike
            ' PAY328, the Clear Reports entries stay visible here, and the Clear Tab entries keep
            ' their designed caption.
            tlStrpBttnClear.Visible = False
            ClearScreenToolStripMenuItem.Visible = False
            mnuClearMenu.Visible = True
            tsddClear.Visible = True
            ' ACA100 relabels the shared clear items instead of hiding them. Each caption is set
            ' on both the drop-down button and the menu item so the two read the same. What each
            ' item does on click is not changed here.
            tsbClearFiles.Text = "Clear Master Files"
            mnuClearFiles.Text = "Clear Master Files"
            tsbClearBenefits.Text = "Clear SSN/EXTREF"
            mnuClearBenefits.Text = "Clear SSN/EXTREF"
            tsbClearOtherAll.Text = "Clear Accounts"
            mnuClearOtherAll.Text = "Clear Accounts"
            mnuClearOtherSSN.Text = "Clear Fields"
            tsbClearOtherSSN.Text = "Clear Fields"
            ' The items named for other accounts show Clear Major Class Grid, while those named
            ' OtherAll show Clear Accounts. When tracing a click, go by the item name rather than
            ' its caption.
            tsbClearOtherAccounts.Text = "Clear Major Class Grid"
            mnuClearOtherAccounts.Text = "Clear Major Class Grid"

        ElseIf selTree = "aca200" Then

            ACA200 = New ucACA200
            With ACA200
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(ACA200)
            ' No Anchor is set here, so the panel keeps the default Top and Left anchor and does
            ' not stretch with the form.
            ACA200.AutoScroll = True
            ACA200.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request ACA Count Summary Report ( ACA200 )"
            ' ACA200's 750 by 600 minimum is below the 906 by 788 default, so with no saved size
            ' the default applies unchanged. A smaller saved size such as 700 by 550 opens at 750
            ' by 600.
            Me.MinimumSize = New Size(750, 600)
            tlStrpBttnClear.Visible = False
            ClearScreenToolStripMenuItem.Visible = False
            mnuClearMenu.Visible = True
            tsddClear.Visible = True
            ' As for ACA100, each caption is set on both the drop-down button and the menu item.
            tsbClearTab.Text = "Clear All"
            mnuClearTab.Text = "Clear All"

            ' Under ACA200 the Files item means major class ranges and the Benefits item means
            ' column definitions, so these items carry different captions than under ACA100.
            tsbClearFiles.Text = "Clear Major Class Ranges"
            mnuClearFiles.Text = "Clear Major Class Ranges"
            tsbClearBenefits.Text = "Clear Column Definitions"
            mnuClearBenefits.Text = "Clear Column Definitions"

            ' Entries that ACA200 does not use are hidden on both the drop-down and the menu,
            ' leaving Clear All and the two relabelled entries.
            tsbClearOtherAll.Visible = False
            mnuClearOtherAll.Visible = False
            mnuClearOtherSSN.Visible = False
            tsbClearOtherSSN.Visible = False
            tsbClearOtherAccounts.Visible = False
            mnuClearOtherAccounts.Visible = False

            ' Unlike ACA100, ACA200 also hides Clear Reports, as PAY328 does.
            tsbClearReports.Visible = False
            mnuClearReports.Visible = False

        ElseIf selTree = "sen200" Then

            SEN200 = New ucSEN200
            With SEN200
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SEN200)
            SEN200.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SEN200.AutoScroll = True
            SEN200.AutoScrollMargin = New Size(0, 0)
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "Job History Seniority Report ( SEN200 )"
            tlStrpBttnClear.Visible = False
            ClearScreenToolStripMenuItem.Visible = False
            mnuClearMenu.Visible = True
            tsddClear.Visible = True
            ' SEN200 keeps only Clear All and Clear Master Files; the later lines hide every other
            ' entry on both the drop-down and the menu.
            tsbClearTab.Text = "Clear All"
            mnuClearTab.Text = "Clear All"
            tsbClearFiles.Text = "Clear Master Files"
            mnuClearFiles.Text = "Clear Master Files"

            tsbClearBenefits.Visible = False
            mnuClearBenefits.Visible = False

            tsbClearOtherAll.Visible = False
            mnuClearOtherAll.Visible = False
            mnuClearOtherSSN.Visible = False
            tsbClearOtherSSN.Visible = False
            tsbClearOtherAccounts.Visible = False
            mnuClearOtherAccounts.Visible = False

            tsbClearReports.Visible = False
            mnuClearReports.Visible = False

        ElseIf selTree = "per770" Then

            PER770 = New ucPER770
            With PER770
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PER770)
            PER770.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PER770.AutoScroll = True
            PER770.AutoScrollMargin = New Size(0, 0)
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "Print Employee Attendance Sheets ( PER770 )"
            tlStrpBttnClear.Visible = False
            ClearScreenToolStripMenuItem.Visible = False
            mnuClearMenu.Visible = True
            tsddClear.Visible = True
            tsbClearTab.Text = "Clear All"
            mnuClearTab.Text = "Clear All"

            ' PER770 keeps only Clear All and Clear Optional Selections; every other entry is
            ' hidden below.
            tsbClearFiles.Text = "Clear Optional Selections"
            mnuClearFiles.Text = "Clear Optional Selections"

            tsbClearBenefits.Visible = False
            mnuClearBenefits.Visible = False

            tsbClearOtherAll.Visible = False
            mnuClearOtherAll.Visible = False
            mnuClearOtherSSN.Visible = False
            tsbClearOtherSSN.Visible = False
            tsbClearOtherAccounts.Visible = False
            mnuClearOtherAccounts.Visible = False

            tsbClearReports.Visible = False
            mnuClearReports.Visible = False

        ElseIf selTree = "smf100" Then

            ' SMF100 uses AutoSize and the 805 by 355 minimum. SMF200 and SMF300 repeat these
            ' settings with other titles.
            SMF100 = New ucSMF100
            With SMF100
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SMF100)
            SMF100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SMF100.AutoScroll = True
            SMF100.AutoScrollMargin = New Size(0, 0)
            SMF100.AutoSize = True
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "Per-Pay/STRS Match File Mismatch ( SMF100 )"

        ElseIf selTree = "smf200" Then

            ' SMF100, SMF200 and SMF300 share ucSMF100 in one field. Only the title differs here.
            SMF100 = New ucSMF100
            With SMF100
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SMF100)
            SMF100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SMF100.AutoScroll = True
            SMF100.AutoScrollMargin = New Size(0, 0)
            SMF100.AutoSize = True
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "STRS Match DB Processing: clear pending ret flags and/or generate mr-87 transactions ( SMF200 )"

        ElseIf selTree = "smf300" Then

            SMF100 = New ucSMF100
            With SMF100
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SMF100)
            SMF100.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SMF100.AutoScroll = True
            SMF100.AutoScrollMargin = New Size(0, 0)
            SMF100.AutoSize = True
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "STRS Match DB Processing: resolve MR-87 records from STRS match file ( SMF300 )"

        ElseIf selTree = "smfbmr" Then

            ' From here on, every branch except SMLOAD reuses the instance its property already holds
            ' instead of creating one. As for BMGAFI, the property creates the panel on first use.
            With SMFBMR
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SMFBMR)
            SMFBMR.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SMFBMR.AutoScroll = True
            SMFBMR.AutoScrollMargin = New Size(0, 0)
            SMFBMR.AutoSize = True

            Me.Size = New Size(SMFBMR.Width + 100, SMFBMR.Height + 170)
            Me.Text = "CalSTRS Match File Build Response File ( SMFBMR )"

        ElseIf selTree = "smload" Then

            SMLOAD = New ucSMLOAD
            With SMLOAD
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SMLOAD)
            SMLOAD.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            SMLOAD.AutoScroll = True
            SMLOAD.AutoScrollMargin = New Size(0, 0)
            SMLOAD.AutoSize = True
            Me.MinimumSize = New Size(805, 355)
            Me.Text = "Request Load of STRS Match File ( SMLOAD )"

        ElseIf selTree = "crd005" Then

            With CRD005
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(CRD005)
            CRD005.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            CRD005.AutoScroll = True
            CRD005.AutoScrollMargin = New Size(0, 0)
            CRD005.AutoSize = True
            Me.Size = New Size(CRD005.Width + 100, CRD005.Height + 170)
            Me.Text = "CTC Employee Credential File Subset ( CRD005 )"

        ElseIf selTree = "pay9sb" Then

            With PAY9SB
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAY9SB)
            PAY9SB.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY9SB.AutoScroll = True
            PAY9SB.AutoScrollMargin = New Size(0, 0)
            PAY9SB.AutoSize = True
            Me.Size = New Size(PAY9SB.Width + 100, PAY9SB.Height + 170)
            Me.Text = "Update Payroll with Summer Deferred Vol-Ded Amounts ( PAY9SB )"

        ElseIf selTree = "pyb005" Then

            ' The selTree pyb005 shows the PYB000 member, so its title names PYB000 while its
            ' saved settings are keyed by pyb005.
            With PYB000
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PYB000)
            PYB000.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYB000.AutoScroll = True
            PYB000.AutoScrollMargin = New Size(0, 0)
            PYB000.AutoSize = True
            Me.Size = New Size(PYB000.Width + 100, PYB000.Height + 170)
            Me.Text = "Update Payroll Batching Definition File ( PYB000 )"

        ElseIf selTree = "pay802sd" Then

            With PAY802
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY802)
            PAY802.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY802.AutoScroll = True
            PAY802.AutoScrollMargin = New Size(0, 0)
            Me.Size = New Size(PAY802.Width + 100, PAY802.Height + 170)
            Me.Text = "CTD Totals Used on Payroll Stubs - District Selection ( PAY802 )"

        ElseIf selTree = "pay802ld" Then

            With PAY802
                .Left = 40
                .Top = 60
            End With
            Me.Controls.Add(PAY802)
            PAY802.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PAY802.AutoScroll = True
            PAY802.AutoScrollMargin = New Size(0, 0)
            ' pay802ld places the same PAY802 member as pay802sd at 40 by 60. The two PAY802
            ' branches are the only ones from SMFBMR onward with a Top of 60.
            Me.Text = "CTD Totals Used on Payroll Stubs - Logon District ( PAY802 )"

        ElseIf selTree = "pyb400" Then

            With PYB400
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PYB400)
            PYB400.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYB400.AutoScroll = True
            PYB400.AutoScrollMargin = New Size(0, 0)
            PYB400.AutoSize = True
            Me.Size = New Size(PYB400.Width + 100, PYB400.Height + 170)
            Me.Text = "Update Payroll From Payroll Batching ( PYB400 )"

        ElseIf selTree = "pyb100" OrElse selTree = "pyb110" Then

            ' Both selTree values show the same panel and title, but each keeps its own saved
            ' position and size.
            With PYB010
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PYB010)
            PYB010.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYB010.AutoScroll = True
            PYB010.AutoScrollMargin = New Size(0, 0)
            PYB010.AutoSize = True
            Me.Size = New Size(PYB010.Width + 100, PYB010.Height + 170)
            Me.Text = "Request Payroll Batch Report ( PYB010 )"

        ElseIf selTree = "pyb200" Then

            With PYB200
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PYB200)
            PYB200.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            PYB200.AutoScroll = True
            PYB200.AutoScrollMargin = New Size(0, 0)
            PYB200.AutoSize = True
            Me.Size = New Size(PYB200.Width + 100, PYB200.Height + 170)
            Me.Text = "Request Transaction Report ( PYB200 )"

        ElseIf selTree = "pta200" Then

            With PTA200
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PTA200)
            ' With only a Top and Left anchor, the panel keeps its own size and AutoSize lets it
            ' grow to fit its children.
            PTA200.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            PTA200.AutoScroll = True
            PTA200.AutoScrollMargin = New Size(0, 0)
            PTA200.AutoSize = True
            Me.Size = New Size(PTA200.Width + 100, PTA200.Height + 170)
            Me.Text = "Generate Turnaround Documents ( PTA200 )"

        ElseIf selTree = "pta210" Then

            ' PTA210 uses the same Top-and-Left anchor with AutoSize as PTA200 and, like it, sets
            ' no minimum size, unlike PTA400 and PTA910 below.
            With PTA210
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PTA210)
            PTA210.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            PTA210.AutoScroll = True
            PTA210.AutoScrollMargin = New Size(0, 0)
            PTA210.AutoSize = True
            Me.Size = New Size(PTA210.Width + 100, PTA210.Height + 170)
            Me.Text = "Site Batch Report ( PTA210 )"

        ElseIf selTree = "pta400" Then

            ' PTA400 gets no AutoScroll or AutoSize in this method. With a fixed anchor and a
            ' minimum matching the panel's size, the form cannot be made smaller than that panel
            ' plus its margins.
            With PTA400
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PTA400)
            PTA400.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PTA400.Width + 100, PTA400.Height + 170)
            ' The minimum keeps the form 100 wider and 170 taller than the panel. For example, a
            ' 640 by 420 panel gives at least 740 by 590. This minimum still holds when the saved
            ' or default size is applied at the end.
            Me.MinimumSize = New Size(PTA400.Width + 100, PTA400.Height + 170)
            Me.Text = "Post Time and Attendance Batch ( PTA400 )"

        ElseIf selTree = "pta910" Then

            With PTA910
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PTA910)
            PTA910.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PTA910.Width + 100, PTA910.Height + 170)
            ' This uses the same rule as PTA400: at least 100 wider and 170 taller than the panel.
            Me.MinimumSize = New Size(PTA910.Width + 100, PTA910.Height + 170)
            Me.Text = "Purge Unused Time and Attendance Forms ( PTA910 )"

        ElseIf selTree = "xpir10" Then

            ' From XPIR10 through SBFUPL every branch repeats the PTA400 sizing: a Top-and-Left
            ' anchor, no scroll settings, and a minimum 100 wider and 170 taller than the panel.
            With XPIR10
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(XPIR10)
            XPIR10.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(XPIR10.Width + 100, XPIR10.Height + 170)
            ' For example, if this panel measures 700 by 450 when read, the minimum becomes 800 by
            ' 620, and a saved size of 750 by 600 opens at 800 by 620.
            Me.MinimumSize = New Size(XPIR10.Width + 100, XPIR10.Height + 170)
            Me.Text = "Lakeview Office HRS/Retirement Interface ( XPIR10 )"

        ElseIf selTree = "xpi200" Then

            With XPI200
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(XPI200)
            XPI200.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(XPI200.Width + 100, XPI200.Height + 170)
            Me.MinimumSize = New Size(XPI200.Width + 100, XPI200.Height + 170)
            Me.Text = "Riverbend District Payroll Proof Report ( XPI200 )"

        ElseIf selTree = "xpi410" Then

            With XPI410
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(XPI410)
            XPI410.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(XPI410.Width + 100, XPI410.Height + 170)
            Me.MinimumSize = New Size(XPI410.Width + 100, XPI410.Height + 170)
            Me.Text = "Riverbend District Payroll Import Report ( XPI410 )"

        ElseIf selTree = "ben310" Then

            With BEN310
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(BEN310)
            BEN310.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(BEN310.Width + 100, BEN310.Height + 170)
            ' The minimum is read from the panel's current Width and Height, so changing the
            ' panel's designed size moves the form's minimum with it.
            Me.MinimumSize = New Size(BEN310.Width + 100, BEN310.Height + 170)
            Me.Text = "Create HW Benefits From BMG / Report and Update ( BEN310 )"

        ElseIf selTree = "percecn" Then

            With PERCECN
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PERCECN)
            PERCECN.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PERCECN.Width + 100, PERCECN.Height + 170)
            Me.MinimumSize = New Size(PERCECN.Width + 100, PERCECN.Height + 170)
            Me.Text = "Personnel Certificated Contracts ( PERCECN )"

        ElseIf selTree = "ppr901" Then

            With PPR901
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PPR901)
            PPR901.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PPR901.Width + 100, PPR901.Height + 170)
            Me.MinimumSize = New Size(PPR901.Width + 100, PPR901.Height + 170)
            Me.Text = "Report/Update Teacher Salary Schedule Placement ( PPR901 )"

        ElseIf selTree = "pay698" Then

            With PAY698
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAY698)
            PAY698.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PAY698.Width + 100, PAY698.Height + 170)
            Me.MinimumSize = New Size(PAY698.Width + 100, PAY698.Height + 170)
            Me.Text = "Vendor Deduction Roster by Vendor/Employee ( PAY698 )"

        ElseIf selTree = "paf500" Then

            With PAF500
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAF500)
            PAF500.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PAF500.Width + 100, PAF500.Height + 170)
            Me.MinimumSize = New Size(PAF500.Width + 100, PAF500.Height + 170)
            Me.Text = "Personnel Board Agenda Process ( PAF500 )"

        ElseIf selTree = "paf510" Then

            With PAF510
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(PAF510)
            PAF510.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(PAF510.Width + 100, PAF510.Height + 170)
            Me.MinimumSize = New Size(PAF510.Width + 100, PAF510.Height + 170)
            Me.Text = "Open PAF Action Prelist ( PAF510 )"

        ElseIf selTree = "sbfdtr" Then

            With SBFDTR
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SBFDTR)
            SBFDTR.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(SBFDTR.Width + 100, SBFDTR.Height + 170)
            Me.MinimumSize = New Size(SBFDTR.Width + 100, SBFDTR.Height + 170)
            Me.Text = "Subfinder Detail Report and Update ( SBFDTR )"

        ElseIf selTree = "sbfupl" Then

            With SBFUPL
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(SBFUPL)
            SBFUPL.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            Me.Size = New Size(SBFUPL.Width + 100, SBFUPL.Height + 170)
            Me.MinimumSize = New Size(SBFUPL.Width + 100, SBFUPL.Height + 170)
            Me.Text = "Upload Substitute Payroll Data  ( SBFUPL )"
        ElseIf selTree = "ded622ld" Then
            ' DED622 ld and sd reuse the instance already held in the field and differ here only
            ' in title.
            With DED622
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED622)
            ' DED622 goes back to the four-edge anchor and scrolling, with no size or minimum set
            ' here, so it uses the 906 by 788 defaults.
            DED622.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED622.AutoScroll = True
            DED622.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Employee Voluntary Deduction Analysis Report - Logon District ( DED622 )"
        ElseIf selTree = "ded622sd" Then
            With DED622
                .Left = 40
                .Top = 80
            End With
            Me.Controls.Add(DED622)
            DED622.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            DED622.AutoScroll = True
            DED622.AutoScrollMargin = New Size(0, 0)
            Me.Text = "Request Employee Voluntary Deduction Analysis Report - Select District ( DED622 )"
        End If

        ' Every key is the selTree value plus a suffix in the GENERAL section. For example,
        ' pay830sd reads pay830sdLocX, pay830sdLocY, pay830sdWidth and pay830sdHeight. Two selTree
        ' values that share a panel therefore keep separate positions. The location falls back to
        ' 0,0 and the size to this panel's defaults.
        FormLocationX = QSSXDSProxy.SettingValue("GENERAL", selTree & "LocX", "0")
        FormLocationY = QSSXDSProxy.SettingValue("GENERAL", selTree & "LocY", "0")
        FormWidth = QSSXDSProxy.SettingValue("GENERAL", selTree & "Width", defaultWidth)
        ' FormLocationX, FormLocationY, FormWidth and FormHeight are not declared in this method,
        ' so the raw values read here stay available after Load ends.
        FormHeight = QSSXDSProxy.SettingValue("GENERAL", selTree & "Height", defaultHeight)
        ' With a debugger attached, the saved size is ignored and the panel's default is used. The
        ' saved location is still read and applied.
        If Debugger.IsAttached Then
            ' Under a debugger the saved sizes are replaced, but any minimum set above still
            ' raises the values. ACA100 therefore still opens at 1000 by 875, while ppterm opens
            ' at 750 by 400.
            FormWidth = defaultWidth
            FormHeight = defaultHeight
        End If
        ' A saved value that cannot be converted to Integer throws here. Both coordinates then
        ' fall back to 0,0, even if only one of them was bad.
        Try
            Dim x As Integer = FormLocationX
            Dim y As Integer = FormLocationY
            ' A negative saved coordinate converts without error and is applied as it stands.
            Dim locpoint As New Point(x, y)
            Me.Location = locpoint
        Catch ex As Exception
            Me.Location = New Point(0, 0) 'This occurred on saved invalid values
        End Try
        ' The fallback is always 906 by 788, even for panels with their own defaults. For example,
        ' a bad saved size for CVRP20 gives 906 by 788, not 750 by 475. Any MinimumSize set in a
        ' branch above still raises these values.
        Try
            ' Both conversions run before the first assignment. If either one throws, neither
            ' Width nor Height is taken from the saved values, and both fall back together.
            Dim w As Integer = FormWidth
            Dim h As Integer = FormHeight
            ' Width and Height are assigned one at a time. If a branch set a MinimumSize, WinForms
            ' raises each to that minimum.
            Me.Width = w
            Me.Height = h
        Catch ex As Exception
            Me.Width = 906
            Me.Height = 788 'This occurred on saved invalid values
        End Try
        ' This runs last so that it sees the final location and size, after either the saved
        ' values or the fallbacks have been applied.
        CoreRoutines.ValidateFormSizing(Me, Me.Width, Me.Height, 0, 0, -1, -1, -1, -1)
    End Sub
End Class
