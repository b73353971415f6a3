' Lays out the plan column of frmBenefitsMgmt and fills its headings from whichever report object
' on frmReport has a matching retrieve value. PopulatePlans first widens the form and stacks ten
' list boxes in one column. It then walks an ElseIf chain, and the first report whose retrieve
' string matches supplies the texts for the plan labels and the column heading. Finally it adds a
' one-space item to each list box and limits qlstBxFrom to single selection. The report objects on
' frmReport must already hold their retrieve value and text box contents before this runs.
Imports TELTANORSystem.Framework
Imports TELTANORSystem.GUI

Partial Public Class frmBenefitsMgmt
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first branch of the chain whose test holds is applied. If no report matches, the
    ''' labels and heading keep their earlier text, but the layout and blank items below are still
    ''' applied.
    ''' </summary>
    Private Sub PopulatePlans()
        'add the new plan listbox
        Me.Width = 684
        ' All ten boxes share x = 450 and sit 20 pixels apart from y = 117, so qlstbx n lands at y
        ' = 117 + 20 × n. For example, qlstbx5 goes to 217 and qlstbx9 to 297, inside the
        ' 684-pixel width set just above.
        qlstbx0.Location = New System.Drawing.Point(450, 117)
        qlstbx1.Location = New System.Drawing.Point(450, 137)
        qlstbx2.Location = New System.Drawing.Point(450, 157)
        qlstbx3.Location = New System.Drawing.Point(450, 177)
        qlstbx4.Location = New System.Drawing.Point(450, 197)
        qlstbx5.Location = New System.Drawing.Point(450, 217)
        qlstbx6.Location = New System.Drawing.Point(450, 237)
        qlstbx7.Location = New System.Drawing.Point(450, 257)
        qlstbx8.Location = New System.Drawing.Point(450, 277)
        qlstbx9.Location = New System.Drawing.Point(450, 297)

        'add the plan labels
        If frmReport.BM0200.retrieve = "level code" Then
            ' Branches testing "level code" copy the matching report's five plan text boxes into
            ' qlblPlan1 to qlblPlan5. qlblPlan6 to qlblPlan10 are not written in these branches,
            ' so they keep whatever text they held before.
            qlblPlan1.Text = frmReport.BM0200.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0200.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0200.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0200.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0200.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0210.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0210.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0210.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0210.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0210.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0210.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0220.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0220.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0220.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0220.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0220.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0220.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0240.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0240.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0240.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0240.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0240.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0240.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0260.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0260.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0260.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0260.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0260.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0260.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0270.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0270.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0270.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0270.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0270.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0270.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0850.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0850.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0850.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0850.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0850.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0850.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0230.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0230.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0230.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0230.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0230.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0230.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0900.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BM0900.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0900.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0900.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0900.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0900.qtxtPlan5.Text
            ' BM0900 fills all ten labels, including qlblPlan6 to qlblPlan10, rather than only the
            ' first five.
            qlblPlan6.Text = frmReport.BM0900.qtxtPlan6.Text
            qlblPlan7.Text = frmReport.BM0900.qtxtPlan7.Text
            qlblPlan8.Text = frmReport.BM0900.qtxtPlan8.Text
            qlblPlan9.Text = frmReport.BM0900.qtxtPlan9.Text
            qlblPlan10.Text = frmReport.BM0900.qtxtPlan10.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BMI010.retrieve = "level code" Then
            qlblPlan1.Text = frmReport.BMI010.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BMI010.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BMI010.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BMI010.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BMI010.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        ElseIf frmReport.BM0800.retrieve = "package level code" Then
            ' When the retrieve value is "package level code", the package code text boxes feed
            ' the same plan labels and the heading becomes "Package Code" instead of "Plan Code".
            qlblPlan1.Text = frmReport.BM0800.qtxtPackageCode1.Text
            qlblPlan2.Text = frmReport.BM0800.qtxtPackageCode2.Text
            qlblPlan3.Text = frmReport.BM0800.qtxtPackageCode3.Text
            qlblPlan4.Text = frmReport.BM0800.qtxtPackageCode4.Text
            qlblPlan5.Text = frmReport.BM0800.qtxtPackageCode5.Text
            qlblColHeading.Text = "Package Code"

        ElseIf frmReport.BM0850.retrieve = "package level code" Then
            ' BM0850, BM0230 and BMI010 are tested a second time here, against a different string.
            ' This branch is reached only when that report's retrieve value is "package level
            ' code", since a "level code" match earlier would already have ended the chain.
            qlblPlan1.Text = frmReport.BM0850.qtxtPackageCode1.Text
            qlblPlan2.Text = frmReport.BM0850.qtxtPackageCode2.Text
            qlblPlan3.Text = frmReport.BM0850.qtxtPackageCode3.Text
            qlblPlan4.Text = frmReport.BM0850.qtxtPackageCode4.Text
            qlblPlan5.Text = frmReport.BM0850.qtxtPackageCode5.Text
            qlblColHeading.Text = "Package Code"

        ElseIf frmReport.BM0230.retrieve = "package level code" Then
            qlblPlan1.Text = frmReport.BM0230.qtxtPackageCode1.Text
            qlblPlan2.Text = frmReport.BM0230.qtxtPackageCode2.Text
            qlblPlan3.Text = frmReport.BM0230.qtxtPackageCode3.Text
            qlblPlan4.Text = frmReport.BM0230.qtxtPackageCode4.Text
            qlblPlan5.Text = frmReport.BM0230.qtxtPackageCode5.Text
            qlblColHeading.Text = "Package Code"

        ElseIf frmReport.BMI010.retrieve = "package level code" Then
            qlblPlan1.Text = frmReport.BMI010.qtxtPackageCode1.Text
            qlblPlan2.Text = frmReport.BMI010.qtxtPackageCode2.Text
            qlblPlan3.Text = frmReport.BMI010.qtxtPackageCode3.Text
            qlblPlan4.Text = frmReport.BMI010.qtxtPackageCode4.Text
            qlblPlan5.Text = frmReport.BMI010.qtxtPackageCode5.Text
            qlblColHeading.Text = "Package Code"

        ElseIf frmReport.BM0810.retrieve = "plan code new" Then
            ' BM0810 and BM0830 match on their own retrieve strings, "plan code new" and "plan
            ' code add". Each fills all ten labels and sets its own heading text.
            qlblPlan1.Text = frmReport.BM0810.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0810.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0810.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0810.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0810.qtxtPlan5.Text
            qlblPlan6.Text = frmReport.BM0810.qtxtPlan6.Text
            qlblPlan7.Text = frmReport.BM0810.qtxtPlan7.Text
            qlblPlan8.Text = frmReport.BM0810.qtxtPlan8.Text
            qlblPlan9.Text = frmReport.BM0810.qtxtPlan9.Text
            qlblPlan10.Text = frmReport.BM0810.qtxtPlan10.Text
            qlblColHeading.Text = "Plan Code From"

        ElseIf frmReport.BM0830.retrieve = "plan code add" Then
            qlblPlan1.Text = frmReport.BM0830.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0830.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0830.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0830.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0830.qtxtPlan5.Text
            qlblPlan6.Text = frmReport.BM0830.qtxtPlan6.Text
            qlblPlan7.Text = frmReport.BM0830.qtxtPlan7.Text
            qlblPlan8.Text = frmReport.BM0830.qtxtPlan8.Text
            qlblPlan9.Text = frmReport.BM0830.qtxtPlan9.Text
            qlblPlan10.Text = frmReport.BM0830.qtxtPlan10.Text
            qlblColHeading.Text = "Plan Code Have"

        ElseIf frmReport.BM0920.retrieve = "level code" Then
            ' BM0920 is tested last, so its branch applies only when none of the reports tested
            ' earlier matched.
            qlblPlan1.Text = frmReport.BM0920.qtxtPlan1.Text
            qlblPlan2.Text = frmReport.BM0920.qtxtPlan2.Text
            qlblPlan3.Text = frmReport.BM0920.qtxtPlan3.Text
            qlblPlan4.Text = frmReport.BM0920.qtxtPlan4.Text
            qlblPlan5.Text = frmReport.BM0920.qtxtPlan5.Text
            qlblColHeading.Text = "Plan Code"

        End If

        'creat a couple of blank lines
        qlstbx0.Items.Add(" ")
        ' Each box gets one single-space entry appended. Items.Add does not clear existing items,
        ' so every further call of PopulatePlans adds another blank entry to each box.
        qlstbx1.Items.Add(" ")
        qlstbx2.Items.Add(" ")
        qlstbx3.Items.Add(" ")
        qlstbx4.Items.Add(" ")
        qlstbx5.Items.Add(" ")
        qlstbx6.Items.Add(" ")
        qlstbx7.Items.Add(" ")
        qlstbx8.Items.Add(" ")
        qlstbx9.Items.Add(" ")
        ' With SelectionMode.One, qlstBxFrom allows at most one item to be selected at a time.
        qlstBxFrom.SelectionMode = SelectionMode.One
    End Sub

End Class
