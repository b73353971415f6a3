''' <summary>
''' A parameter screen for a benefits report run: it collects a title, sort order, run mode and up
''' to ten plan codes plus five each of bargaining units, benefit statuses and package codes. The
''' Load event sets the lookup button icons and fills the two drop-downs. Each lookup button opens a
''' frmMasterFileSelect window tied to frmReport. The shared Send reads GetData from the
''' frmReport.BM0820 instance and puts it after a fixed-layout header to build the outgoing message.
''' ClearField resets the inputs and returns the run mode to its default.
''' </summary>
Public Class ucBM0820

    Friend retrieve As String = ""
    
    ''' <summary>
    ''' All four lookup buttons get the same icon; the drop-downs must be filled here because
    ''' GetData reads their selected tags.
    ''' </summary>
    Private Sub ucBM0820_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qbttnBU.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPackageCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        LoadHardCodedDropDowns()
    End Sub
    ''' <summary>
    ''' The second argument of each AddItem is the tag that GetData sends, not the shown text.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Bargaining Unit", "1")
        qcmbBxSort.AddItem("Employee Name", "2")
        qcmbBxSort.SelectedIndex = 0
        qcmbBxRunMode.Clear()
        qcmbBxRunMode.AddItem("Update, Save Changes and Produce a Change Report", "1")
        qcmbBxRunMode.AddItem("Report Only", "2")
        ' Index 1 is "Report Only", so a new screen does not default to the update mode.
        qcmbBxRunMode.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' The lookup window takes the first six characters of frmReport.selTree and a lookup name;
    ''' Substring throws if selTree is shorter than six characters.
    ''' </summary>
    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        Dim objForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        objForm._frmReport = frmReport
        objForm.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the bargaining unit lookup, differing only in the lookup name.
    ''' </summary>
    Private Sub qbttnPackageCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPackageCode.Click
        Dim objForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "package code", "")
        objForm._frmReport = frmReport
        objForm.Show()
    End Sub

    Private Sub qbttnBenefitStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBenefitStatus.Click
        Dim objForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        objForm._frmReport = frmReport
        objForm.Show()
    End Sub

    Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPlanCode.Click
        Dim objForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "plan code", "")
        objForm._frmReport = frmReport
        objForm.Show()
    End Sub
    ''' <summary>
    ''' Builds the parameter block in a fixed field order, each value passed through
    ''' GetFixedLengthString with its width; the 4000 is only the builder's starting capacity.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New System.Text.StringBuilder(4000)

        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBxRpTitle.Text, 30))        'Report Title
        ' Sends the selected item's tag, so choosing "Employee Name" writes "2".
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qcmbBxSort.ListItemTag(frmReport.BM0820.qcmbBxSort.SelectedIndex).ToString, 1))     'Sort By
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qcmbBxRunMode.ListItemTag(frmReport.BM0820.qcmbBxRunMode.SelectedIndex).ToString(), 1))     'Run Mode
        ' One blank keeps the plan codes at their place in the layout after the two one-character
        ' codes.
        strData.Append(Space(1))                                                                        'Filler
        ' Ten plan codes at width 4 take 40 characters; an empty box is still passed with its
        ' width so later fields keep their places.
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan1.Text, 4))                'Plan Codes
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan2.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan3.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan4.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan5.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan6.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan7.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan8.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan9.Text, 4))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPlan10.Text, 4))
        ' The remaining groups are five fields each at width 2: bargaining units, then benefit
        ' statuses, then package codes.
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBU1.Text, 2))                'Bargaining Units
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBU2.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBU3.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBU4.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBU5.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBenefitStatus1.Text, 2))   'Benefit Status
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBenefitStatus2.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBenefitStatus3.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBenefitStatus4.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtBenefitStatus5.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPackageCode1.Text, 2))   'Package Code
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPackageCode2.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPackageCode3.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPackageCode4.Text, 2))
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.BM0820.qtxtPackageCode5.Text, 2))

        Return strData.ToString
    End Function
    ''' <summary>
    ''' Fills msgSend by reference rather than returning a value; being Shared, it reads the screen
    ''' through frmReport.BM0820.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim strPrgNo = "00"
        ' PadLeft only adds leading zeros, so a user number of "7" becomes "007", but a longer
        ' value is kept whole and shifts every later field.
        Dim strUserDINO = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The screen name is 30 characters including its trailing blanks; with 2, 3, 4 and 4
        ' characters before and 37 blanks, the header comes to 80 characters.
        Dim strScreenName = "bm0825st.!pjsch.!pact         "

        Dim strSpaces As String = ""
        For i = 1 To 37
            strSpaces &= " "
        Next

        Dim strData = frmReport.BM0820.GetData
        ' Field order here is the message layout: program number, user number, year, site, blanks,
        ' screen name, then the parameter block.
        msgSend = strPrgNo & strUserDINO & strUserYear & strUserSite & strSpaces & strScreenName & strData

    End Sub
    ''' <summary>
    ''' ClearControls2 runs first, and the run mode is then set back to "Report Only".
    ''' </summary>
    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qcmbBxRunMode.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' Serves only the five bargaining unit boxes: Backspace passes, and any character outside 0 to
    ''' 9 is replaced with an empty character so it is not typed.
    ''' </summary>
    Private Sub qtbMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBU1.KeyPress, qtxtBU2.KeyPress, qtxtBU3.KeyPress, qtxtBU4.KeyPress, qtxtBU5.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If (e.KeyChar < "0") Or _
               (e.KeyChar > "9") Then
                e.KeyChar = ""
            End If
        End If
    End Sub

End Class
