' Fills the benefits-management form's level labels and list boxes from a selection made on one of
' the report forms reached through frmReport, and loads master-file lookup tables. PopulateLevels
' checks each report form's retrieve value in a fixed order and, on the first match, copies that
' form's level, package-level or plan-to text boxes into this form's qlblLevel labels. It also
' sets the form width and column heading. Each of the other Populate methods makes a single
' getMasterfile call through EntryPoint._MySocketProxy with a four-character table key, padded
' with trailing spaces when the code is shorter.
Option Explicit On


Imports System.Windows.Forms
Imports System.Linq

Imports TELTANORNetDatabases

Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads shared state on the report forms held by frmReport, so those forms must already carry
    ''' their retrieve value and level entries before this runs. It only copies text into labels and
    ''' never queries anything itself.
    ''' </summary>
    Private Sub PopulateLevels()

        ' The ElseIf chain stops at the first match, so the order decides which form wins when
        ' more than one is in a matching mode. For example, if both BM0200 and BM0900 have
        ' retrieve = "plan code", only BM0200's five levels are shown. If nothing matches, the
        ' width, heading and labels keep their current values. The list-box seeding below still
        ' runs.
        If frmReport.BM0200.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0200.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0200.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0200.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0200.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0200.qtxtLevel5.Text
        ElseIf frmReport.BM0210.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0210.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0210.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0210.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0210.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0210.qtxtLevel5.Text
        ElseIf frmReport.BM0220.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0220.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0220.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0220.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0220.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0220.qtxtLevel5.Text
        ElseIf frmReport.BM0240.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0240.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0240.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0240.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0240.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0240.qtxtLevel5.Text
        ElseIf frmReport.BM0260.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0260.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0260.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0260.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0260.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0260.qtxtLevel5.Text
        ElseIf frmReport.BM0270.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0270.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0270.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0270.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0270.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0270.qtxtLevel5.Text

            ''START BM0850
        ElseIf frmReport.BM0850.retrieve = "plan code" Then
            ' BM0850 and BMI010 are each tested twice, once for "plan code" and once for "package
            ' code". A single retrieve value can satisfy only one of the two tests. The plan case
            ' reads qtxtLevel boxes and the package case reads qtxtPackageLevel boxes, but both
            ' show the same "Level Code" heading.
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0850.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0850.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0850.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0850.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0850.qtxtLevel5.Text
        ElseIf frmReport.BMI010.retrieve = "plan code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BMI010.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BMI010.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BMI010.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BMI010.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BMI010.qtxtLevel5.Text
        ElseIf frmReport.BM0850.retrieve = "package code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0850.qtxtPackageLevel1.Text
            qlblLevel2.Text = frmReport.BM0850.qtxtPackageLevel2.Text
            qlblLevel3.Text = frmReport.BM0850.qtxtPackageLevel3.Text
            qlblLevel4.Text = frmReport.BM0850.qtxtPackageLevel4.Text
            qlblLevel5.Text = frmReport.BM0850.qtxtPackageLevel5.Text
        ElseIf frmReport.BMI010.retrieve = "package code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BMI010.qtxtPackageLevel1.Text
            qlblLevel2.Text = frmReport.BMI010.qtxtPackageLevel2.Text
            qlblLevel3.Text = frmReport.BMI010.qtxtPackageLevel3.Text
            qlblLevel4.Text = frmReport.BMI010.qtxtPackageLevel4.Text
            qlblLevel5.Text = frmReport.BMI010.qtxtPackageLevel5.Text
            ''END BM0850

            ''START BM0800
        ElseIf frmReport.BM0800.retrieve = "package code" Then
            ' For BM0800 only the "package code" mode is checked here, so a BM0800 in "plan code"
            ' mode falls through the rest of the chain.
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0800.qtxtPackageLevel1.Text
            qlblLevel2.Text = frmReport.BM0800.qtxtPackageLevel2.Text
            qlblLevel3.Text = frmReport.BM0800.qtxtPackageLevel3.Text
            qlblLevel4.Text = frmReport.BM0800.qtxtPackageLevel4.Text
            qlblLevel5.Text = frmReport.BM0800.qtxtPackageLevel5.Text
            ''END BM0800
            ''START 0230
        ElseIf frmReport.BM0230.retrieve = "plan code" Then
            ' BM0230 appears after BM0800 in the chain. Any earlier form in a matching mode
            ' therefore takes priority over it.
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0230.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0230.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0230.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0230.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0230.qtxtLevel5.Text
        ElseIf frmReport.BM0230.retrieve = "package code" Then
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0230.qtxtPackageLevel1.Text
            qlblLevel2.Text = frmReport.BM0230.qtxtPackageLevel2.Text
            qlblLevel3.Text = frmReport.BM0230.qtxtPackageLevel3.Text
            qlblLevel4.Text = frmReport.BM0230.qtxtPackageLevel4.Text
            qlblLevel5.Text = frmReport.BM0230.qtxtPackageLevel5.Text
            ''END 0230

        ElseIf frmReport.BM0810.retrieve = "plan code from" Then
            ' In "plan code from" mode the labels hold the ten plan-to boxes, not level codes, and
            ' the heading changes to "Plan Code To". This and the BM0830 and BM0900 branches are
            ' the only ones that write qlblLevel6 through qlblLevel10. The five-entry branches
            ' leave those labels as they were.
            Width = 684
            qlblColHeading2.Text = "Plan Code To"
            qlblLevel1.Text = frmReport.BM0810.qtxtPlanTo1.Text
            qlblLevel2.Text = frmReport.BM0810.qtxtPlanTo2.Text
            qlblLevel3.Text = frmReport.BM0810.qtxtPlanTo3.Text
            qlblLevel4.Text = frmReport.BM0810.qtxtPlanTo4.Text
            qlblLevel5.Text = frmReport.BM0810.qtxtPlanTo5.Text
            qlblLevel6.Text = frmReport.BM0810.qtxtPlanTo6.Text
            qlblLevel7.Text = frmReport.BM0810.qtxtPlanTo7.Text
            qlblLevel8.Text = frmReport.BM0810.qtxtPlanTo8.Text
            qlblLevel9.Text = frmReport.BM0810.qtxtPlanTo9.Text
            qlblLevel10.Text = frmReport.BM0810.qtxtPlanTo10.Text
        ElseIf frmReport.BM0830.retrieve = "plan code from" Then
            ' This branch mirrors BM0810 box for box. It is reached only when BM0810 is not in
            ' "plan code from" mode.
            Width = 684
            qlblColHeading2.Text = "Plan Code To"
            qlblLevel1.Text = frmReport.BM0830.qtxtPlanTo1.Text
            qlblLevel2.Text = frmReport.BM0830.qtxtPlanTo2.Text
            qlblLevel3.Text = frmReport.BM0830.qtxtPlanTo3.Text
            qlblLevel4.Text = frmReport.BM0830.qtxtPlanTo4.Text
            qlblLevel5.Text = frmReport.BM0830.qtxtPlanTo5.Text
            qlblLevel6.Text = frmReport.BM0830.qtxtPlanTo6.Text
            qlblLevel7.Text = frmReport.BM0830.qtxtPlanTo7.Text
            qlblLevel8.Text = frmReport.BM0830.qtxtPlanTo8.Text
            qlblLevel9.Text = frmReport.BM0830.qtxtPlanTo9.Text
            qlblLevel10.Text = frmReport.BM0830.qtxtPlanTo10.Text
        ElseIf frmReport.BM0900.retrieve = "plan code" Then
            ' BM0900 keeps the "Level Code" heading but, unlike the other plan-code branches,
            ' copies ten level boxes instead of five.
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0900.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0900.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0900.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0900.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0900.qtxtLevel5.Text
            qlblLevel6.Text = frmReport.BM0900.qtxtLevel6.Text
            qlblLevel7.Text = frmReport.BM0900.qtxtLevel7.Text
            qlblLevel8.Text = frmReport.BM0900.qtxtLevel8.Text
            qlblLevel9.Text = frmReport.BM0900.qtxtLevel9.Text
            qlblLevel10.Text = frmReport.BM0900.qtxtLevel10.Text
        ElseIf frmReport.BM0920.retrieve = "plan code" Then
            ' BM0920 is the last test. When every earlier form is in some other mode and this one
            ' is too, no branch applies.
            Width = 684
            qlblColHeading2.Text = "Level Code"
            qlblLevel1.Text = frmReport.BM0920.qtxtLevel1.Text
            qlblLevel2.Text = frmReport.BM0920.qtxtLevel2.Text
            qlblLevel3.Text = frmReport.BM0920.qtxtLevel3.Text
            qlblLevel4.Text = frmReport.BM0920.qtxtLevel4.Text
            qlblLevel5.Text = frmReport.BM0920.qtxtLevel5.Text
        End If

        ' Adds one item made of a single space to each of the ten list boxes, whichever branch
        ' ran. The add is unconditional, so calling this method again appends another blank item
        ' each time.
        qlstbx0.Items.Add(" ")
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
        qlstbx5.Items.Add(" ")
        qlstbx6.Items.Add(" ")
        qlstbx7.Items.Add(" ")
        qlstbx8.Items.Add(" ")
        qlstbx9.Items.Add(" ")

        ' Limits qlstBxFrom to a single selected item, whatever mode it was in before.
        qlstBxFrom.SelectionMode = SelectionMode.One

    End Sub

    ''' <summary>
    ''' Each of these Populate methods differs only in the table key passed to getMasterfile. The
    ''' key here is "BU" padded to four characters with two spaces.
    ''' </summary>
    Private Sub PopulateBargainingUnit()
        ' The padded spaces are part of the key argument. Trimming them would pass a shorter
        ' string than the fully used codes such as "BMPK" or "BMLC".
        getMasterfile(EntryPoint._MySocketProxy, "BU  ")
    End Sub

    Private Sub PopulateReportCode()
        getMasterfile(EntryPoint._MySocketProxy, "RC  ")
    End Sub

    ''' <summary>
    ''' The BM-prefixed keys fill all four characters, so they need no padding.
    ''' </summary>
    Private Sub PopulatePackageCode()
        getMasterfile(EntryPoint._MySocketProxy, "BMPK")
    End Sub
    Private Sub PopulateBenefitStatus()
        getMasterfile(EntryPoint._MySocketProxy, "BMBS")
    End Sub
    Private Sub PopulatePlanCode()
        getMasterfile(EntryPoint._MySocketProxy, "BMPC")
    End Sub
    Private Sub PopulateLevelCode()
        getMasterfile(EntryPoint._MySocketProxy, "BMLC")
    End Sub
    ''' <summary>
    ''' Works like the other Populate methods, with the key "BMDC".
    ''' </summary>
    Private Sub PupulateDependentCode()
        getMasterfile(EntryPoint._MySocketProxy, "BMDC")
    End Sub
    Private Sub PopulatePaySchedCode()
        getMasterfile(EntryPoint._MySocketProxy, "PS  ")
    End Sub
    Private Sub PopulatePayCode()
        getMasterfile(EntryPoint._MySocketProxy, "PC  ")
    End Sub
    Private Sub PopulatePayLocCode()
        ' "LOC" is three characters, so it gets a single trailing space to reach four.
        getMasterfile(EntryPoint._MySocketProxy, "LOC ")
    End Sub
    Private Sub PopulateControlGroupCode()
        getMasterfile(EntryPoint._MySocketProxy, "CG  ")
    End Sub
    Private Sub PopulateDeductionCode()
        ' Last of the master-file loaders. It uses the "VD" key padded with two spaces, like the
        ' other two-letter codes.
        getMasterfile(EntryPoint._MySocketProxy, "VD  ")
    End Sub

End Class
