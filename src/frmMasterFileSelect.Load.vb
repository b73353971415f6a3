' Prepares the shared master-file selection form when it opens, driven entirely by the value
' already held in strMFType. That value picks the window title and the routine that fills the
' list, so it must be set before the form loads. The handler then sets the toolbar icons and
' tooltips and clears twenty slots of the entry arrays. It finishes by calling SortByAlpha, so
' every list opens ordered by code. A strMFType value matched by neither Select keeps the designer
' title, loads no list, and is still passed through SortByAlpha.
Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    Private Sub frmPayrollPreList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Sets the title only; loading the list is done by the second Select below. The two
        ' Selects are kept apart, so a new type needs a case in both. Case labels mix
        ' capitalisation ("Sta Ded", "Emp Type", "pay type"), so under the default binary string
        ' comparison strMFType must match each label exactly, letter case included.
        Select Case strMFType
            Case "pay type"
                Me.Text = "Pay Type Selection"
            ' Numbered or suffixed variants such as "pay type2" get the same title as their base
            ' type. The suffix only makes a difference in code outside this handler.
            Case "pay type2"
                Me.Text = "Pay Type Selection"
            Case "pay type exclude"
                Me.Text = "Pay Type Range Selection"
            Case "pay code"
                Me.Text = "Pay Code Selection"
            Case "pay schedule"
                Me.Text = "Pay Schedule Selection"
            Case "pay schedule2"
                Me.Text = "Pay Schedule Selection"
            Case "Sta Ded"
                Me.Text = "Sta Ded Selection"
            Case "Sta Ded2"
                Me.Text = "Sta Ded Selection"
            Case "field"
                Me.Text = "Field Selection"
            Case "bargaining unit"
                Me.Text = "Bargaining Unit Selection"
            Case "Emp Type"
                Me.Text = "Employee Type Selection"
            Case "control group"
                Me.Text = "Control Group Selection"
            Case "pay location"
                Me.Text = "Pay Location Selection"
            Case "ret system"
                Me.Text = "Ret System Selection"
            Case "comment type"
                Me.Text = "Comment Type Selection"
            Case "leave group"
                Me.Text = "Leave Group Selection"
            Case "report code"
                Me.Text = "Report Code Selection"
            Case "package code"
                Me.Text = "Package Code Selection"
            Case "benefit status"
                Me.Text = "Benefit Status Selection"
            Case "plan code"
                Me.Text = "Plan Code Selection"
            Case "level code"
                Me.Text = "Level Code Selection"
            Case "package level code"
                Me.Text = "Level Code Selection"
            Case "plan range"
                Me.Text = "Plan Range Selection"
            Case "dependent code"
                Me.Text = "Dependent Code Selection"

            ' The "from", "new" and "add" plan-code variants each get their own title. All of them
            ' load through PopulatePlanCode in the second Select.
            Case "plan code from"
                Me.Text = "Plan Code From Selection"
            Case "plan code new"
                Me.Text = "Plan Code New Selection"
            Case "plan code add"
                Me.Text = "Plan Code Add Selection"
            Case "paf actions"
                Me.Text = "PAF Action Code Selection"
            Case "job code"
                Me.Text = "Job Code Selection"
            Case "job code from"
                Me.Text = "Job Code From Selection"
            Case "job code to"
                Me.Text = "Job Code To Selection"
            Case "salary schedule"
                Me.Text = "Salary Schedule Selection"
            Case "pay line 1"
                Me.Text = "Pay Line 1 Selection"
            Case "pay line 2"
                Me.Text = "Pay Line 2 Selection"
            Case "pay line 3"
                Me.Text = "Pay Line 3 Selection"
            Case "selections"
                Me.Text = "Selections Selection"
            Case "contract type"
                Me.Text = "Contract Type Selection"
            Case "work calendar"
                Me.Text = "Work Calendar Selection"
            Case "sort"
                Me.Text = "Sort Sequence Selection"
            Case "absence reason"
                Me.Text = "Absence Reason Selection"
            Case "absence reason main"
                Me.Text = "Absence Reason Main Selection"
            Case "format"
                Me.Text = "Format ID Selection"
            Case "format copy"
                Me.Text = "Copy From Selection"
            Case "job category"
                Me.Text = "Job Category Selection"
            Case "positions"
                Me.Text = "Position Selection"
            Case "pay group"
                Me.Text = "Pay Group Selection"
            Case "benefit class"
                Me.Text = "Benefit Class Selection"
            Case "bonus code"
                Me.Text = "Bonus Code Selection"
            Case "vd class"
                Me.Text = "Deduction Class Selection"
            Case "preset"
                Me.Text = "Requirements Preset Selection"
            Case "system id"
                Me.Text = "System ID Selection"
            Case "program"
                Me.Text = "Program Selection"
            Case "rule set"
                Me.Text = "Rule Set Selection"
            Case "screen"
                Me.Text = "Screen ID Selection"
            Case "pay name"
                Me.Text = "Pay Name Selection"
            Case "tran code"
                Me.Text = "Transaction Code Selection"
            Case "batch"
                Me.Text = "Batch Selection"
        End Select

        ' GetTELTANORIcon returns an Icon, which the form can use directly as its window icon.
        Me.Icon = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        ' Toolbar buttons take an Image rather than an Icon, so each icon is converted with
        ' ToBitmap. The tooltips show shortcut keys; this handler does not bind those keys itself.
        tlStrpBttnReturn.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
        tlStrpBttnReturn.ToolTipText = "Return [Ctrl+R]"
        tlStrpBttnCancel.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        tlStrpBttnCancel.ToolTipText = "Cancel [F12]"
        tlStrpBttnClear.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        tlStrpBttnSortByAlpha.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
        tlStrpBttnSortByAlpha.ToolTipText = "Sort By Code [Ctrl+B]"
        ' The description-sort button uses the same icon as the code-sort button. Only the tooltip
        ' tells the two buttons apart.
        tsbSortbyDesc.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
        tsbSortbyDesc.ToolTipText = "Sort By Description [Ctrl+Shift+B]"
        tlStrpBttnPrtScreen.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

        ' Clears entry slots 0 through 19 so that no found flag or value from earlier use survives
        ' into this load. Both arrays must hold at least 20 elements, or this loop throws
        ' IndexOutOfRangeException.
        For i = 0 To 19
            arrayEntryFound(i) = False
            ' A blank slot holds a single space, not an empty string. Any code that tests for an
            ' unused slot must compare against " ".
            arrayEntryValue(i) = " "
        Next


        ' Calls exactly one populate routine for the chosen type. Many types share a routine. For
        ' example, "pay type", "pay type2" and "pay type exclude" all call PopulatePayType, so
        ' within this handler those variants differ only in the title set above.
        Select Case strMFType
            Case "pay group"
                PopulatePayGroup()
            Case "positions"
                PopulatePosition()
            Case "job category"
                PopulateJobCategory()
            Case "pay type"
                PopulatePayType()
            Case "pay type2"
                PopulatePayType()
            Case "pay type exclude"
                PopulatePayType()
            Case "pay code"
                PopulatePayCode()
            Case "pay schedule"
                PopulatePaySched()
            Case "pay schedule2"
                PopulatePaySched()
            Case "Sta Ded"
                PopulateStaDed()
            Case "Sta Ded2"
                PopulateStaDed()
            Case "field"
                PopulateField()
            ' "sort" reuses the field list. The same field entries are offered under the title
            ' "Sort Sequence Selection".
            Case "sort"
                PopulateField()
            Case "bargaining unit"
                PopulateBargainingUnit()
            Case "Emp Type"
                PopulateEmpType()
            Case "control group"
                PopulateCtrlGp()
            Case "pay location"
                PopulatePayLocation()
            Case "ret system"
                PopulateRetSystem()
            Case "comment type"
                PopulateCmnType()
            Case "leave group"
                PopulateLeaveGroup()
            Case "report code"
                PopulateReportCode()
            Case "package code"
                PopulatePackageCode()
            Case "benefit status"
                PopulateBenefitStatus()
            Case "plan code"
                PopulatePlanCode()
            Case "plan range"
                PopulatePlanCode()
            Case "plan code from"
                PopulatePlanCode()
            Case "plan code new"
                PopulatePlanCode()
            Case "plan code add"
                PopulatePlanCode()
            Case "level code"
                PopulateLevelCode()
            Case "package level code"
                PopulateLevelCode()
            Case "dependent code"
                PopulateDependentCode()
            ' "deductions" and "deduction range" appear only in this Select and have no title case
            ' above. Their lists load, but the form keeps whatever title the designer gave it.
            Case "deductions"
                PopulateVolDed()
            Case "deduction range"
                PopulateVolDed()
            Case "paf actions"
                PopulatePAFActionCode()
            Case "job code"
                PopulateJobCode()
            Case "job code from"
                PopulateJobCode()
            Case "job code to"
                PopulateJobCode()
            Case "salary schedule"
                PopulateSalarySchedule()
            Case "pay line 1"
                PopulatePayLine()
            Case "pay line 2"
                PopulatePayLine()
            Case "pay line 3"
                PopulatePayLine()
            ' "selections" loads through PopulatePayLine, the same routine as the three pay-line
            ' types, under the title "Selections Selection".
            Case "selections"
                PopulatePayLine()
            Case "contract type"
                PopulateContractType()
            Case "work calendar"
                PopulateWorkCalendar()
            Case "absence reason"
                PopulateAbsenceReason()
            Case "absence reason main"
                PopulateAbsenceReason()
            Case "format"
                PopulateFormatID()
            Case "format copy"
                PopulateFormatID()
            Case "benefit class"
                PopulateBenClass()
            Case "bonus code"
                PopulateBonusCode()
            Case "vd class"
                PopulateDeductionClass()
            ' "preset" calls PopulatePrest, matching the title "Requirements Preset Selection" set
            ' above.
            Case "preset"
                PopulatePrest()
            Case "system id"
                PopulateSystemID()
            Case "program"
                PopulateProgram()
            Case "rule set"
                PopulateRuleSet()
            Case "screen"
                PopulateScreen()
            Case "pay name"
                PopulatePayName()
            Case "tran code"
                PopulateTranCode()
            ' "batch" is the last listed type. Any value matched by no case here leaves the list
            ' unfilled, and SortByAlpha below still runs on it.
            Case "batch"
                PopulateBatch()
        End Select

        ' Runs once after the list is filled, whichever routine filled it, so the first view is
        ' ordered by code. That matches the "Sort By Code" button, which the user can switch to
        ' description order afterwards.
        SortByAlpha()

    End Sub

End Class
