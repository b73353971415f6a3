' Prepares the selection dialog each time it loads, driven by the retrieve string that a report
' object on frmReport holds to name the kind of code the user is picking. Load chooses a caption,
' then fills the status strip and toolbar images, hides surplus qlstbx list boxes, sizes the form,
' blanks the plan and level labels, and finally calls the Populate routine or pair for that mode.
' The caption, visibility, sizing and Populate steps each test the retrieve values in their own If
' chain. A report or mode added to one chain must be added to the others, or the caption, layout
' and contents will disagree. Within each chain only the first matching branch runs.
#Region "Imports"

Imports RalviDor.TELTANOREnums
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.Databases.TELTANORNetDatabases
Imports TELTANORSystem.Databases.TELTANORNetDatabases.TELTANORNetDatabases
Imports TELTANORSystem.Databases.TELTANORNetDatabases.TELTANORNetDatabases.QSSODBCHandler
Imports TELTANORSystem.RestClients.TELTANORNetRestClients
Imports TELTANORSystem.RestClients.TELTANORNetRestClients.Benefits.Package

#End Region



Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load is raised once per form instance, before it is first displayed, so every step below
    ''' sets up a fresh dialog. The later steps rely on the visibility and size values set earlier
    ''' in this same method.
    ''' </summary>
    Private Sub frmPayrollPreList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' VB's Or evaluates every operand rather than stopping at the first match, so all nineteen
        ' retrieve values are read on each test. String = compares exactly under the default
        ' Option Compare Binary, so "Bargaining Unit" would not match.
        If frmReport.BM0200.retrieve = "bargaining unit" Or
            frmReport.BM0210.retrieve = "bargaining unit" Or
            frmReport.BM0220.retrieve = "bargaining unit" Or
            frmReport.BM0240.retrieve = "bargaining unit" Or
            frmReport.BM0250.retrieve = "bargaining unit" Or
            frmReport.BM0260.retrieve = "bargaining unit" Or
            frmReport.BM0270.retrieve = "bargaining unit" Or
            frmReport.BM0800.retrieve = "bargaining unit" Or
            frmReport.BM0810.retrieve = "bargaining unit" Or
            frmReport.BM0820.retrieve = "bargaining unit" Or
            frmReport.BM0830.retrieve = "bargaining unit" Or
            frmReport.BM0850.retrieve = "bargaining unit" Or
            frmReport.BMI010.retrieve = "bargaining unit" Or
            frmReport.BMI020.retrieve = "bargaining unit" Or
            frmReport.BM0900.retrieve = "bargaining unit" Or
            frmReport.PAY833.retrieve = "bargaining unit" Or
            frmReport.PAF300.retrieve = "bargaining unit" Or
            frmReport.PAF305.retrieve = "bargaining unit" Or
            frmReport.BM0230.retrieve = "bargaining unit" Then
            Me.Text = "Bargaining Unit Selection"

        ElseIf frmReport.BM0200.retrieve = "report code" Or
                frmReport.BM0210.retrieve = "report code" Or
                frmReport.BM0220.retrieve = "report code" Or
                frmReport.BM0240.retrieve = "report code" Or
                frmReport.BM0250.retrieve = "report code" Or
                frmReport.BM0260.retrieve = "report code" Or
                frmReport.BM0270.retrieve = "report code" Or
                frmReport.BM0800.retrieve = "report code" Or
                frmReport.BMI010.retrieve = "report code" Or
                frmReport.BMI020.retrieve = "report code" Or
                frmReport.BM0850.retrieve = "report code" Then
            ' This branch is reached only when no bargaining unit value matched, so a report whose
            ' retrieve matches two lists takes the earlier caption.
            Me.Text = "Report Code Selection"

        ElseIf frmReport.BM0200.retrieve = "package code" Or
               frmReport.BM0210.retrieve = "package code" Or
               frmReport.BM0810.retrieve = "package code" Or
               frmReport.BM0820.retrieve = "package code" Or
               frmReport.BMI010.retrieve = "package code" Or
               frmReport.BM0830.retrieve = "package code" Or
               frmReport.BM0900.retrieve = "package code" Or
               frmReport.BM0800.retrieve = "package level code" Or
               frmReport.BM0850.retrieve = "package level code" Or
               frmReport.BMI010.retrieve = "package level code" Or
               frmReport.BM0230.retrieve = "package level code" Then
            ' This caption also covers "package level code" from BM0800, BM0850, BMI010 and
            ' BM0230. The Populate chain below fills those with PopulatePlans and
            ' PopulateLevelCode rather than PopulatePackageCode.
            Me.Text = "Package Code Selection"

        ElseIf frmReport.BM0200.retrieve = "benefit status" Or
                frmReport.BM0210.retrieve = "benefit status" Or
                frmReport.BM0220.retrieve = "benefit status" Or
                frmReport.BM0240.retrieve = "benefit status" Or
                frmReport.BM0250.retrieve = "benefit status" Or
                frmReport.BM0260.retrieve = "benefit status" Or
                frmReport.BM0270.retrieve = "benefit status" Or
                frmReport.BM0800.retrieve = "benefit status" Or
                frmReport.BM0810.retrieve = "benefit status" Or
                frmReport.BM0820.retrieve = "benefit status" Or
                frmReport.BM0830.retrieve = "benefit status" Or
                frmReport.BM0850.retrieve = "benefit status" Or
                frmReport.BMI010.retrieve = "benefit status" Or
                frmReport.BMI020.retrieve = "benefit status" Or
                frmReport.BM0900.retrieve = "benefit status" Or
                frmReport.BM0230.retrieve = "benefit status" Then
            Me.Text = "Benefit Status Selection"

        ElseIf frmReport.BM0200.retrieve = "plan code" Or
                frmReport.BM0210.retrieve = "plan code" Or
                frmReport.BM0220.retrieve = "plan code" Or
                frmReport.BM0240.retrieve = "plan code" Or
                frmReport.BM0250.retrieve = "plan code" Or
                frmReport.BM0260.retrieve = "plan code" Or
                frmReport.BM0270.retrieve = "plan code" Or
                frmReport.BM0820.retrieve = "plan code" Or
                frmReport.BM0850.retrieve = "plan code" Or
                frmReport.BM0900.retrieve = "plan code" Or
                frmReport.BM0920.retrieve = "plan code" Or
                frmReport.BMI010.retrieve = "plan code" Or
                frmReport.BM0230.retrieve = "plan code" Then
            ' Plan range modes get their own caption further down, although the Populate chain
            ' treats plan code and plan range alike.
            Me.Text = "Plan Code Selection"

        ElseIf frmReport.BM0200.retrieve = "level code" Or
                frmReport.BM0210.retrieve = "level code" Or
                frmReport.BM0220.retrieve = "level code" Or
                frmReport.BM0240.retrieve = "level code" Or
                frmReport.BM0250.retrieve = "level code" Or
                frmReport.BM0260.retrieve = "level code" Or
                frmReport.BM0270.retrieve = "level code" Or
                frmReport.BM0800.retrieve = "level code" Or
                frmReport.BM0850.retrieve = "level code" Or
                frmReport.BM0900.retrieve = "level code" Or
                frmReport.BM0920.retrieve = "level code" Or
                frmReport.BMI010.retrieve = "level code" Or
                frmReport.BM0230.retrieve = "level code" Then
            Me.Text = "Level Code Selection"

        ElseIf frmReport.BM0200.retrieve = "plan range" Or
                frmReport.BM0210.retrieve = "plan range" Or
                frmReport.BM0220.retrieve = "plan range" Or
                frmReport.BM0240.retrieve = "plan range" Or
                frmReport.BM0250.retrieve = "plan range" Or
                frmReport.BM0260.retrieve = "plan range" Or
                frmReport.BM0270.retrieve = "plan range" Or
                frmReport.BM0920.retrieve = "plan range" Or
                frmReport.BMI010.retrieve = "plan range" Or
                frmReport.BM0850.retrieve = "plan range" Then
            ' Of the plan range reports, only BM0200, BM0210 and BMI010 get the narrow layout
            ' below. The others fall to the third visibility branch, which leaves qlstbx2 to
            ' qlstbx4 showing.
            Me.Text = "Plan Range Selection"

        ElseIf frmReport.BM0220.retrieve = "dependent code" Then
            Me.Text = "Dependent Code Selection"

        ElseIf frmReport.BM0810.retrieve = "plan code from" Or
                frmReport.BMI010.retrieve = "plan code from" Or
                frmReport.BM0830.retrieve = "plan code from" Then
            ' "plan code from" is a separate mode string from "plan code", so it needs its own
            ' entries in every chain.
            Me.Text = "Plan Code From Selection"

        ElseIf frmReport.BM0810.retrieve = "plan code new" Then
            Me.Text = "Plan Code New Selection"

        ElseIf frmReport.BM0830.retrieve = "plan code add" Then
            Me.Text = "Plan Code Add Selection"

        ElseIf frmReport.BM0900.retrieve = "pay schedule" Or
            frmReport.PAF300.retrieve = "pay schedule" Or
            frmReport.PAF305.retrieve = "pay schedule" Then
            ' Pay schedule is the one mode here shared by BM0900 and the PAF300 and PAF305
            ' reports.
            Me.Text = "Pay Schedule Selection"

        ElseIf frmReport.BM0900.retrieve = "pay code" Then
            Me.Text = "Pay Code Selection"

        ElseIf frmReport.PAF300.retrieve = "job code" Or
               frmReport.PAF305.retrieve = "job code" Then
            Me.Text = "Job Code Selection"


        ElseIf frmReport.BM0900.retrieve = "pay location" Then
            Me.Text = "Pay Location Selection"

        ElseIf frmReport.BM0900.retrieve = "control group" Then
            Me.Text = "Control Group Selection"

        ElseIf frmReport.BM0900.retrieve = "deductions" Then
            ' If no branch matches, Me.Text keeps the caption the form already had.
            Me.Text = "Deduction Selection"

        End If

        ' When UserYear holds two digits such as "24", the fixed "20" prefix makes the label read
        ' "Yr: 2024   Dist: " followed by UserDiNo.
        tslInfo.Text = "Yr: 20" + UserYear + "   Dist: " + UserDiNo + "   Site: " + UserSite
        ' ToShortDateString and ToShortTimeString format by the current culture. The date and time
        ' are captured once here and nothing in this method refreshes them.
        tslDate.Text = Date.Today.ToShortDateString.ToString
        tslTime.Text = Date.Now.ToShortTimeString.ToString

        ' GetTELTANORIcon's result is assigned straight to Me.Icon and converted with ToBitmap for
        ' each toolbar button, so each call yields an Icon.
        Me.Icon = GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        ' The bracketed keys in these tooltips are display text only. Setting ToolTipText binds no
        ' shortcut.
        tlStrpBttnReturn.Image = GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
        tlStrpBttnReturn.ToolTipText = "Return [Ctrl+R]"

        tlStrpBttnCancel.Image = GetTELTANORIcon("icoCANCEL24").ToBitmap
        tlStrpBttnCancel.ToolTipText = "Cancel [F12]"

        tlStrpBttnClear.Image = GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"

        tlStrpBttnSortByAlpha.Image = GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
        tlStrpBttnSortByAlpha.ToolTipText = "Sort By Alpha-Beta [Ctrl+B]"

        tlStrpBttnPrtScreen.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

        'SET HEIGHT AND WIDTH OF THE SELECTION BOXES
        If frmReport.BM0200.retrieve = "plan range" Or
        frmReport.BM0210.retrieve = "plan range" Or
            frmReport.BMI010.retrieve = "plan range" Then
            ' Plan range for BM0200, BM0210 or BMI010 hides qlstbx2 through qlstbx19, the most of
            ' any branch.
            qlstbx2.Visible = False
            qlstbx3.Visible = False
            qlstbx4.Visible = False
            qlstbx5.Visible = False
            qlstbx6.Visible = False
            qlstbx7.Visible = False
            qlstbx8.Visible = False
            qlstbx9.Visible = False
            qlstbx10.Visible = False
            qlstbx11.Visible = False
            qlstbx12.Visible = False
            qlstbx13.Visible = False
            qlstbx14.Visible = False
            qlstbx15.Visible = False
            qlstbx16.Visible = False
            qlstbx17.Visible = False
            qlstbx18.Visible = False
            qlstbx19.Visible = False

        ElseIf frmReport.BM0220.retrieve = "dependent code" Or
            frmReport.PAY833.retrieve = "bargaining unit" Or
                frmReport.BM0810.retrieve = "plan code from" Or
                frmReport.BM0820.retrieve = "plan code" Or
                frmReport.BM0900.retrieve = "plan code" Or
                frmReport.BM0900.retrieve = "level code" Or
                frmReport.BM0830.retrieve = "plan code from" Or
                frmReport.BM0810.retrieve = "plan code new" Or
                frmReport.BM0830.retrieve = "plan code add" Then
            ' These modes keep qlstbx2 to qlstbx9 and hide qlstbx10 upward. The list includes
            ' PAY833 bargaining unit and BM0900 plan code and level code, which otherwise share
            ' branches with reports that hide more.
            qlstbx10.Visible = False
            qlstbx11.Visible = False
            qlstbx12.Visible = False
            qlstbx13.Visible = False
            qlstbx14.Visible = False
            qlstbx15.Visible = False
            qlstbx16.Visible = False
            qlstbx17.Visible = False
            qlstbx18.Visible = False
            qlstbx19.Visible = False

        ElseIf Not frmReport.BM0900.retrieve = "package code" And
            Not frmReport.BM0900.retrieve = "deductions" Then
            ' Not binds more loosely than =, so each test reads Not (retrieve = ...). This branch
            ' therefore runs for every mode the two earlier branches missed, even when no retrieve
            ' value matches at all. Only BM0900 package code and deductions skip it and keep every
            ' list box visible.
            qlstbx5.Visible = False
            qlstbx6.Visible = False
            qlstbx7.Visible = False
            qlstbx8.Visible = False
            qlstbx9.Visible = False
            qlstbx10.Visible = False
            qlstbx11.Visible = False
            qlstbx12.Visible = False
            qlstbx13.Visible = False
            qlstbx14.Visible = False
            qlstbx15.Visible = False
            qlstbx16.Visible = False
            qlstbx17.Visible = False
            qlstbx18.Visible = False
            qlstbx19.Visible = False
        End If

        'SET FORM HEIGHT AND WIDTH
        Me.Height = 471
        ' The base size is applied after the visibility pass and before the BM0900 override below.
        ' Every mode therefore starts at 471 by 610 with qlstBxFrom at 182 by 199.
        Me.Width = 610

        'SET SELECTION BOX DIMENSIONS
        qlstBxFrom.Size = New Size(182, 199)

        'CLEAR VARIOUS LABELS
        qlblColHeading.Text = ""
        ' Both column headings, qlblPlan1 to qlblPlan20 and qlblLevel1 to qlblLevel20, are blanked
        ' here, so all of them start empty when the Populate call at the end runs.
        qlblPlan1.Text = ""
        qlblPlan2.Text = ""
        qlblPlan3.Text = ""
        qlblPlan4.Text = ""
        qlblPlan5.Text = ""
        qlblPlan6.Text = ""
        qlblPlan7.Text = ""
        qlblPlan8.Text = ""
        qlblPlan9.Text = ""
        qlblPlan10.Text = ""
        qlblPlan11.Text = ""
        qlblPlan12.Text = ""
        qlblPlan13.Text = ""
        qlblPlan14.Text = ""
        qlblPlan15.Text = ""
        qlblPlan16.Text = ""
        qlblPlan17.Text = ""
        qlblPlan18.Text = ""
        qlblPlan19.Text = ""
        qlblPlan20.Text = ""
        qlblColHeading2.Text = ""
        qlblLevel1.Text = ""
        qlblLevel2.Text = ""
        qlblLevel3.Text = ""
        qlblLevel4.Text = ""
        qlblLevel5.Text = ""
        qlblLevel6.Text = ""
        qlblLevel7.Text = ""
        qlblLevel8.Text = ""
        qlblLevel9.Text = ""
        qlblLevel10.Text = ""
        qlblLevel11.Text = ""
        qlblLevel12.Text = ""
        qlblLevel13.Text = ""
        qlblLevel14.Text = ""
        qlblLevel15.Text = ""
        qlblLevel16.Text = ""
        qlblLevel17.Text = ""
        qlblLevel18.Text = ""
        qlblLevel19.Text = ""
        qlblLevel20.Text = ""

        ' These are the same two BM0900 modes that kept all list boxes visible above, so the tall
        ' layout goes with the full set of boxes.
        If frmReport.BM0900.retrieve = "package code" Or
           frmReport.BM0900.retrieve = "deductions" Then

            ' The form and qlstBxFrom both grow by 197: 471 to 668, and 199 to 396. All of the
            ' extra height goes to the From list.
            Me.Height = 668
            qlstBxFrom.Size = New Size(182, 396)
        End If

        ' This chain's lists are not copies of the caption chain. Package level code and some plan
        ' code modes are routed through later branches, so check both chains when changing a mode.
        If frmReport.BM0200.retrieve = "bargaining unit" Or
            frmReport.BM0210.retrieve = "bargaining unit" Or
            frmReport.BM0220.retrieve = "bargaining unit" Or
            frmReport.BM0240.retrieve = "bargaining unit" Or
            frmReport.BM0250.retrieve = "bargaining unit" Or
            frmReport.BM0260.retrieve = "bargaining unit" Or
            frmReport.BM0270.retrieve = "bargaining unit" Or
            frmReport.BM0800.retrieve = "bargaining unit" Or
            frmReport.BM0810.retrieve = "bargaining unit" Or
            frmReport.BM0820.retrieve = "bargaining unit" Or
            frmReport.BM0830.retrieve = "bargaining unit" Or
            frmReport.BM0850.retrieve = "bargaining unit" Or
            frmReport.BM0900.retrieve = "bargaining unit" Or
            frmReport.BMI010.retrieve = "bargaining unit" Or
            frmReport.BMI020.retrieve = "bargaining unit" Or
            frmReport.PAY833.retrieve = "bargaining unit" Or
            frmReport.PAF300.retrieve = "bargaining unit" Or
            frmReport.PAF305.retrieve = "bargaining unit" Or
            frmReport.BM0230.retrieve = "bargaining unit" Then
            PopulateBargainingUnit()

        ElseIf frmReport.BM0200.retrieve = "report code" Or
            frmReport.BM0210.retrieve = "report code" Or
            frmReport.BM0220.retrieve = "report code" Or
            frmReport.BM0240.retrieve = "report code" Or
            frmReport.BM0250.retrieve = "report code" Or
            frmReport.BM0260.retrieve = "report code" Or
            frmReport.BM0270.retrieve = "report code" Or
            frmReport.BM0800.retrieve = "report code" Or
            frmReport.BMI010.retrieve = "report code" Or
            frmReport.BMI020.retrieve = "report code" Or
            frmReport.BM0850.retrieve = "report code" Then
            PopulateReportCode()

        ElseIf frmReport.BM0200.retrieve = "package code" Or
                frmReport.BM0210.retrieve = "package code" Or
                frmReport.BM0810.retrieve = "package code" Or
                frmReport.BM0820.retrieve = "package code" Or
           frmReport.BM0900.retrieve = "package code" Or
           frmReport.BMI010.retrieve = "package code" Or
           frmReport.BM0830.retrieve = "package code" Then
            ' Because this branch comes first, BM0900 and BMI010 package code are filled here
            ' without PopulateLevels. The later package code branch serves only BM0850, BM0800 and
            ' BM0230.
            PopulatePackageCode()

        ElseIf frmReport.BM0200.retrieve = "benefit status" Or
                frmReport.BM0210.retrieve = "benefit status" Or
                frmReport.BM0220.retrieve = "benefit status" Or
                frmReport.BM0240.retrieve = "benefit status" Or
                frmReport.BM0250.retrieve = "benefit status" Or
                frmReport.BM0260.retrieve = "benefit status" Or
                frmReport.BM0270.retrieve = "benefit status" Or
                frmReport.BM0800.retrieve = "benefit status" Or
                frmReport.BM0810.retrieve = "benefit status" Or
                frmReport.BM0820.retrieve = "benefit status" Or
                frmReport.BM0830.retrieve = "benefit status" Or
                frmReport.BM0850.retrieve = "benefit status" Or
                frmReport.BM0900.retrieve = "benefit status" Or
                frmReport.BMI010.retrieve = "benefit status" Or
                frmReport.BMI020.retrieve = "benefit status" Or
                frmReport.BM0230.retrieve = "benefit status" Then
            PopulateBenefitStatus()

        ElseIf frmReport.BM0200.retrieve = "plan code" Or
                frmReport.BM0210.retrieve = "plan code" Or
                frmReport.BM0220.retrieve = "plan code" Or
                frmReport.BM0850.retrieve = "plan code" Or
                frmReport.BM0230.retrieve = "plan code" Or
                frmReport.BM0240.retrieve = "plan code" Or
                frmReport.BM0250.retrieve = "plan code" Or
                frmReport.BM0260.retrieve = "plan code" Or
                frmReport.BM0270.retrieve = "plan code" Or
                frmReport.BM0900.retrieve = "plan code" Or
                frmReport.BM0920.retrieve = "plan code" Or
                frmReport.BMI010.retrieve = "plan code" Or
                frmReport.BM0200.retrieve = "plan range" Or
                frmReport.BM0210.retrieve = "plan range" Or
                frmReport.BM0220.retrieve = "plan range" Or
                frmReport.BM0240.retrieve = "plan range" Or
                frmReport.BM0250.retrieve = "plan range" Or
                frmReport.BM0260.retrieve = "plan range" Or
                frmReport.BM0270.retrieve = "plan range" Or
                frmReport.BM0920.retrieve = "plan range" Or
                frmReport.BMI010.retrieve = "plan range" Or
                frmReport.BM0810.retrieve = "plan code from" Or
                frmReport.BMI010.retrieve = "plan code from" Or
                frmReport.BM0830.retrieve = "plan code from" Or
                frmReport.BM0850.retrieve = "plan range" Then
            ' Plan code, plan range and plan code from modes share this pair. A plan range mode
            ' differs from plan code only in its caption and in how many list boxes the visibility
            ' pass left showing.
            PopulateLevels()
            PopulatePlanCode()

        ElseIf frmReport.BM0200.retrieve = "level code" Or
                frmReport.BM0210.retrieve = "level code" Or
                frmReport.BM0220.retrieve = "level code" Or
                frmReport.BM0240.retrieve = "level code" Or
                frmReport.BM0250.retrieve = "level code" Or
                frmReport.BM0260.retrieve = "level code" Or
                frmReport.BM0270.retrieve = "level code" Or
                frmReport.BM0800.retrieve = "level code" Or
                frmReport.BM0850.retrieve = "level code" Or
                frmReport.BM0900.retrieve = "level code" Or
                frmReport.BM0920.retrieve = "level code" Or
                frmReport.BMI010.retrieve = "level code" Or
                frmReport.BM0230.retrieve = "level code" Then
            ' Level code modes use PopulatePlans before PopulateLevelCode, the same pair the
            ' package level code branch calls further down.
            PopulatePlans()
            PopulateLevelCode()

        ElseIf frmReport.BM0220.retrieve = "dependent code" Then
            ' Only BM0220 reaches this call, and the second visibility branch has already hidden
            ' qlstbx10 upward for it.
            PupulateDependentCode()

        ElseIf frmReport.BM0850.retrieve = "package code" Or
                frmReport.BMI010.retrieve = "package code" Or
                frmReport.BM0800.retrieve = "package code" Or
                frmReport.BM0900.retrieve = "package code" Or
                frmReport.BM0230.retrieve = "package code" Then
            ' BM0850, BM0800 and BM0230 package code reach this branch. Unlike the earlier package
            ' code branch, it runs PopulateLevels first.
            PopulateLevels()
            PopulatePackageCode()

        ElseIf frmReport.BM0850.retrieve = "package level code" Or
        frmReport.BMI010.retrieve = "package level code" Or
        frmReport.BM0800.retrieve = "package level code" Or
            frmReport.BM0230.retrieve = "package level code" Then
            ' BM0850, BMI010, BM0800 and BM0230 package level code are filled the same way as
            ' level code, despite their Package Code caption.
            PopulatePlans()
            PopulateLevelCode()

        ElseIf frmReport.BM0820.retrieve = "plan code" Or
                     frmReport.BMI010.retrieve = "plan code" Then
            ' BMI010 plan code is taken by the earlier plan code branch, so only BM0820 plan code
            ' arrives here. It gets PopulatePlanCode without the PopulateLevels call the other
            ' plan code modes receive.
            PopulatePlanCode()

        ElseIf frmReport.BM0810.retrieve = "plan code new" Or
                     frmReport.BM0830.retrieve = "plan code add" Then
            ' The new and add plan modes call PopulatePlans before PopulatePlanCode, where the
            ' plan code modes above call PopulateLevels.
            PopulatePlans()
            PopulatePlanCode()

        ElseIf frmReport.BM0900.retrieve = "pay schedule" Or
                     frmReport.PAF300.retrieve = "pay schedule" Or
                     frmReport.PAF305.retrieve = "pay schedule" Then
            ' This one call serves the pay schedule mode for BM0900, PAF300 and PAF305 alike.
            PopulatePaySchedCode()

        ElseIf frmReport.BM0900.retrieve = "pay code" Then
            ' Pay code, pay location, control group and deductions are BM0900-only modes, each
            ' filled by a single routine.
            PopulatePayCode()

        ElseIf frmReport.PAF300.retrieve = "job code" Or
                     frmReport.PAF305.retrieve = "job code" Then

        ElseIf frmReport.BM0900.retrieve = "pay location" Then
            PopulatePayLocCode()

        ElseIf frmReport.BM0900.retrieve = "control group" Then
            PopulateControlGroupCode()

        ElseIf frmReport.BM0900.retrieve = "deductions" Then
            ' Deductions pairs with the tall layout and fully visible list boxes set above. If no
            ' branch in this chain matches, no Populate routine runs and the dialog opens with
            ' only the cleared labels.
            PopulateDeductionCode()

        End If

    End Sub

End Class
