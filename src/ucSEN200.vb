' Collects the options for a report whose adjusted-date choices are seniority, previous seniority
' and miscellaneous dates, and turns them into one fixed-position parameter string. On load the
' adjusted-date dropdown is built first and then every field is reset. The two lookup buttons open
' a master-file selection form for job codes. The shared Send method builds a padded header from
' the user's number, year and site, plus a program name. It then appends GetData's output, which
' reads the controls of the frmReport.SEN200 instance rather than the calling instance.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Public Class ucSEN200


#Region "Global Variables"

    Dim source As String '03/11/2016 combined the ud200 and ud210
    Dim _IsSearching As Boolean = False
    Dim _IsProcessing As Boolean = False

    Friend retrieve As String = ""

    ''' <summary>
    ''' Backing table for qcmbAdjusted; the combo stays bound to it for the life of the control.
    ''' </summary>
    Dim _dtAdjusted As New DataTable("_dtAdjusted")

#End Region

    Private Sub ucSEN200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()  'DO THIS FIRST BEFORE CLEAR...OTHERWISE WILL CAUSE VALIDATION WARNING 12/14/2009
        ClearField()

        'ASSIGN IMAGES TO BUTTONS ON INITIAL LOAD====MOVE TO LOAD EVENT
        qbttnJobCodeFrom.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnJobCodeTo.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap


    End Sub

    ''' <summary>
    ''' Must run once per instance: Clear removes only rows, so a second call would try to add the
    ''' Key and Description columns again. Always returns an empty string.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String

        With _dtAdjusted
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))

            Dim trMiscDates As DataRow = .NewRow
            trMiscDates("Key") = "1" '1-Seniority date
            trMiscDates("Description") = "Seniority date"
            .Rows.Add(trMiscDates)
            trMiscDates = .NewRow
            trMiscDates("Key") = "2" '2-Previous seniority date
            trMiscDates("Description") = "Previous seniority date"
            .Rows.Add(trMiscDates)
            trMiscDates = .NewRow
            trMiscDates("Key") = "3" '3- Miscellaneous date
            trMiscDates("Description") = "Miscellaneous date"
            .Rows.Add(trMiscDates)
            ' Binding must come after the rows exist so that SelectedValue "1" below finds a
            ' matching Key; ClearField relies on the same binding when it resets to "1".
            qcmbAdjusted.DataSource = _dtAdjusted
            qcmbAdjusted.ValueMember = "Key"
            qcmbAdjusted.DisplayMember = "Description"
            qcmbAdjusted.SelectedValue = "1" '1-Seniority date
        End With

        Return ""
    End Function

    Private Sub qbttnJobCodeFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnJobCodeFrom.Click
        ' Passes only the first six characters of frmReport.selTree, so selTree must hold at least
        ' six characters or Substring throws.
        Dim strNextFile As String = frmReport.selTree.Substring(0, 6)
        Dim oMasterFileSelect As New frmMasterFileSelect(strNextFile, "job code from", String.Empty)
        oMasterFileSelect._frmReport = frmReport
        oMasterFileSelect.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles the Job Code To button and differs from the From handler only
    ''' in the field label passed to the selection form.
    ''' </summary>
    Private Sub qbttnPlanCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnJobCodeTo.Click
        Dim strNextFile As String = frmReport.selTree.Substring(0, 6)
        Dim oMasterFileSelect As New frmMasterFileSelect(strNextFile, "job code to", String.Empty)
        oMasterFileSelect._frmReport = frmReport
        oMasterFileSelect.Show()
    End Sub

    ''' <summary>
    ''' msgSend is an output parameter whose previous value is discarded. Each user value is
    ''' left-padded with zeros, e.g. UserDiNo "7" becomes "007". PadLeft never truncates, so longer
    ''' values shift every later position.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim myrptcode As String = "00"
        Dim mystr212 As Integer
        Dim myinfotype As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim myyear As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim mysite As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim myprogram As String = "sen200st.!pjsch.!pact         " 'modify to point to the right program to launch be it .p or .mp

        Dim myrptcode2 As String = ""
        ' Builds a run of exactly 37 spaces; with the 2-character report code and the padded 3-,
        ' 4- and 4-character user fields, the header reaches 50 characters before the program
        ' name.
        For mystr212 = 1 To 37 'there are 37 characters = any other additional characters are irrelevant for the reportsit wouldn't hurt to add another 7 spaces so that
            myrptcode2 = myrptcode2 + " "
        Next mystr212

        ' The uwasbootup program is necessary to launch other programs.

        'SEN200ST.;  REPORT PROGRAM TO SEND
        'REPORT PROGRAM TO SEND

        Dim mystrmisc As String = frmReport.SEN200.GetData() ' parameters to send to mystrmisc
        ' Concatenation order is the layout the receiving program reads by position, so any
        ' reordering or width change breaks parsing.
        msgSend = myrptcode & myinfotype & myyear & mysite & myrptcode2 & myprogram & mystrmisc

    End Sub

    ''' <summary>
    ''' Reads from frmReport.SEN200 rather than Me, so it reflects whatever instance the report form
    ''' holds. Every section has a fixed width, and empty inputs are written as spaces or padding so
    ''' that later fields keep their offsets.
    ''' </summary>
    Private Function GetData() As String
        'mystr to be passed to the program to rung
        Dim strData As New System.Text.StringBuilder(4000)
        With frmReport.SEN200
            ' Title is forced to 30 characters padded with spaces; the year is forced to 2
            ' characters padded with zeros.
            strData.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " ", True))
            strData.Append(GetFixedLengthString(.qtxtBxYr.Text, 2, "0", False))
            strData.Append(getCCYYMMDDStringFromDate(.qdateEffectiveDate.DateOnScreen))
            ' Two spaces follow each date.
            strData.Append(Space(2))
            strData.Append(.qcmbBxSsnMask.SelectedItem.ToString)
            ' IIf returns Object; the Y/N result is appended as its string form.
            strData.Append(IIf(.qchkIncludeTerm.Checked, "Y", "N"))
            strData.Append(getCCYYMMDDStringFromDate(.qdateTermDate.DateOnScreen))
            strData.Append(Space(2))
            ' Appends the Key of the chosen adjusted date, "1", "2" or "3", one character.
            strData.Append(.qcmbAdjusted.SelectedValue.ToString)
            strData.Append(IIf(.qchkPageBreak.Checked, "Y", "N"))
            strData.Append(IIf(.qchkShowActive.Checked, "Y", "N"))
            strData.Append(IIf(.qchkPrintAddress.Checked, "Y", "N"))

            '04/05/2016 added UcMFJbCat
            'selections from jbcat (cid 200-209)
            Dim brr(20) As String
            ' The array declared above is replaced by whatever GetValues returns, which must have
            ' at least 10 elements because indices 0 through 9 are read below.
            brr = .UcMFJobCategory1.GetValues(True) 'use GetValues to get all categories (master file and non master file codes)

            Dim i As Integer = 0
            Do Until i = 10 'changed to 10 because we only have 0 to 9 categories
                ' Each category takes 4 characters, e.g. "12" becomes "0012"; blank or all-space
                ' entries become four spaces, so the 10 categories always fill 40 characters.
                If Trim(brr(i)) <> "" Then
                    strData.Append(brr(i).PadLeft(4, "0")) 'prints the category to the dat file
                Else
                    strData.Append(Space(4)) 'if empty, prints a spacer instead so as not to impede array stratification later
                End If
                i += 1 'increments the value of i so that the loop goes through the next category
            Loop

            'Changed 10/04/2015 UD200qF15 ~ qF24 TO Job Code From 1~10 and UD200qT15 ~ UD200qT24 TO Job Code To ~ 10
            If .qtxtJobCodeFrom1.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom1.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo1.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom2.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom2.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo2.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom3.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom3.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo3.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom4.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom4.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo4.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom5.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom5.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo5.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom6.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom6.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo6.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom7.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom7.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo7.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom8.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom8.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo8.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom9.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom9.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo9.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If
            If .qtxtJobCodeFrom10.Text.Length > 0 Then
                strData.Append(.qtxtJobCodeFrom10.Text.PadLeft(6, "0"))
                strData.Append(.qtxtJobCodeTo10.Text.PadLeft(6, "0"))
            Else
                strData.Append(Space(12))
            End If

        End With

        Return strData.ToString()
    End Function

    ''' <summary>
    ''' Resets every input to its default. The dropdown data source must already be loaded so that
    ''' SelectedValue "1" can select a row.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qtxtBxYr.Text = ""
        qdateEffectiveDate.ClearDate()
        ' Assumes qcmbBxSsnMask has at least one item; GetData later reads SelectedItem.ToString
        ' and would fail if nothing is selected.
        qcmbBxSsnMask.SelectedIndex = 0
        qchkIncludeTerm.Checked = False
        qdateTermDate.ClearDate()
        qcmbAdjusted.SelectedValue = "1"
        qchkPageBreak.Checked = False
        qchkShowActive.Checked = False
        qchkPrintAddress.Checked = False

        '04/05/2016 added UcMFJbCat
        UcMFJobCategory1.ClearField()

        'Changed 10/04/2015 UD200qF10 ~ qF19 TO Job Code From 1~10 and UD200qT10 ~ UD200qT19 TO Job Code To ~ 10
        qtxtJobCodeFrom1.Text = ""
        qtxtJobCodeTo1.Text = ""
        qtxtJobCodeFrom2.Text = ""
        qtxtJobCodeTo2.Text = ""
        qtxtJobCodeFrom3.Text = ""
        qtxtJobCodeTo3.Text = ""
        qtxtJobCodeFrom4.Text = ""
        qtxtJobCodeTo4.Text = ""
        qtxtJobCodeFrom5.Text = ""
        qtxtJobCodeTo5.Text = ""
        qtxtJobCodeFrom6.Text = ""
        qtxtJobCodeTo6.Text = ""
        qtxtJobCodeFrom7.Text = ""
        qtxtJobCodeTo7.Text = ""
        qtxtJobCodeFrom8.Text = ""
        qtxtJobCodeTo8.Text = ""
        qtxtJobCodeFrom9.Text = ""
        qtxtJobCodeTo9.Text = ""
        qtxtJobCodeFrom10.Text = ""
        qtxtJobCodeTo10.Text = ""

    End Sub

    ''' <summary>
    ''' Only "MasterFile" is handled; it clears the job category control and the twenty job code
    ''' boxes, leaving title, year, dates, dropdowns and check boxes untouched. Any other value does
    ''' nothing.
    ''' </summary>
    Public Sub ClearField(ByVal strFieldType As String)
        Select Case strFieldType
            Case "MasterFile"

                '04/05/2016 added UcMFJbCat
                UcMFJobCategory1.ClearField()

                'Changed 10/04/2015 UD200qF10 ~ qF19 TO Job Code From 1~10 and UD200qT10 ~ UD200qT19 TO Job Code To ~ 10
                qtxtJobCodeFrom1.Text = ""
                qtxtJobCodeTo1.Text = ""
                qtxtJobCodeFrom2.Text = ""
                qtxtJobCodeTo2.Text = ""
                qtxtJobCodeFrom3.Text = ""
                qtxtJobCodeTo3.Text = ""
                qtxtJobCodeFrom4.Text = ""
                qtxtJobCodeTo4.Text = ""
                qtxtJobCodeFrom5.Text = ""
                qtxtJobCodeTo5.Text = ""
                qtxtJobCodeFrom6.Text = ""
                qtxtJobCodeTo6.Text = ""
                qtxtJobCodeFrom7.Text = ""
                qtxtJobCodeTo7.Text = ""
                qtxtJobCodeFrom8.Text = ""
                qtxtJobCodeTo8.Text = ""
                qtxtJobCodeFrom9.Text = ""
                qtxtJobCodeTo9.Text = ""
                qtxtJobCodeFrom10.Text = ""
                qtxtJobCodeTo10.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Shared by the year box and all twenty job code boxes, so numeric formatting is applied when
    ''' each of them loses focus after validation.
    ''' </summary>
    Private Sub qtbText_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxYr.Validated, qtxtJobCodeFrom10.Validated, _
                qtxtJobCodeFrom9.Validated, qtxtJobCodeFrom8.Validated, qtxtJobCodeFrom7.Validated, qtxtJobCodeFrom6.Validated, qtxtJobCodeFrom5.Validated, _
                qtxtJobCodeFrom4.Validated, qtxtJobCodeFrom3.Validated, qtxtJobCodeFrom2.Validated, qtxtJobCodeFrom1.Validated, qtxtJobCodeTo9.Validated, _
                qtxtJobCodeTo7.Validated, qtxtJobCodeTo5.Validated, qtxtJobCodeTo3.Validated, qtxtJobCodeTo1.Validated, qtxtJobCodeTo10.Validated, _
                qtxtJobCodeTo8.Validated, qtxtJobCodeTo6.Validated, qtxtJobCodeTo4.Validated, qtxtJobCodeTo2.Validated
        ' With errors ignored, a failed cast leaves qTxtBox as Nothing and the formatting call
        ' still runs; any error from either step is dropped and the event completes.
        On Error Resume Next
        Dim qTxtBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = DirectCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        FormatNumericTextBox(qTxtBox)
    End Sub


End Class
