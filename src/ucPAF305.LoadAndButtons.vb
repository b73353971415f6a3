' Sets up the PAF305 parameter screen when it loads and opens lookup pickers from its buttons. On
' load it clears the three date pickers, fills the run-type list, gives the four lookup buttons
' one shared icon, and builds the caption from the PRMODE and POSCTL security settings and the
' server data type. When POSCTL does not start with "EA", a warning is shown in a message box and
' also added to the caption. Each lookup button opens a frmMasterFileSelect for one master file
' type, passing the first six characters of frmReport.selTree and the report form itself. A shared
' helper formats a date as month, day and year digits.
Partial Public Class ucPAF305
    Inherits System.Windows.Forms.UserControl

    Private Sub ucPAF305_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'clear date fields
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
        qdateEffectiveDate.ClearDate()

        'load hard coded drop down options
        LoadHardCodedDropDowns()

        'set buttons images
        qbttnJobCode.Image = CType(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap, Image)
        qbttnBU.Image = CType(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap, Image)
        qbttnPaySchedule.Image = CType(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap, Image)
        qbttnSalarySchedule.Image = CType(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap, Image)

        'set textbox with caption 
        Dim strMessage As String = ""
        Dim strMessage2 As String = ""
        Dim strMessagePoWarning As String = ""
        Dim strTable As String = ""

        If EntryPoint._SecuritySettings("PRMODE").StartsWith("PPO") = True Then

            ' The server data type only changes which table names appear in the caption: "MPE"
            ' gives the hyphenated names, anything else the underscore names.
            If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                strTable = "d-pc-asn-header / d-pc-asn-detail"
            Else
                strTable = "pc_asn_header / pc_asn_detail"
            End If

            If EntryPoint._SecuritySettings("POSCTL").StartsWith("EA") = True Then
                strMessage = "This job will Calculate Salary and Update Employee Assignments (" & strTable & ") for Enhanced Position Control (EA)."
            Else
                strMessage = "Running 'PAF305' in Enhanced Payroll(PPO) and Standard Position Control(PO) Modes." & vbCrLf & vbCrLf & _
                    "This job will Calculate Salary and Update Employee Assignments (" & strTable & ") for Enhanced Position Control (EA)."
                ' PRMODE starting with "PPO" together with a POSCTL that does not start with "EA"
                ' points the user to PAF302; the other branch points to PAF300.
                strMessagePoWarning = "WARNING: This job is for enhanced Position Control and you are configured as Standard Position Control(PO).  Please use PAF302 to calculate salaries and update employee assignments."
            End If
        Else

            If EntryPoint._MySocketProxy.ServerDataType = "MPE" Then
                strTable = "d-pc-asn-header / d-pc-asn-detail"
            Else
                strTable = "pc_asn_header / pc_asn_detail"
            End If

            If EntryPoint._SecuritySettings("POSCTL").StartsWith("EA") = True Then
                strMessage = "Running 'PAF305' in Standard Payroll(PPO) and Enhanced Position Control(EA) Modes." & vbCrLf & vbCrLf & _
                    "This job will Calculate Salary and Update Employee Assignments (" & strTable & ") for Enhanced Position Control (EA)."
            Else
                strMessage = "Running 'PAF305' in Standard Payroll(PPO) and Standard Position Control(PO) Modes." & vbCrLf & vbCrLf & _
                    "This job will Calculate Salary and Update Employee Assignments (" & strTable & ") for Enhanced Position Control (EA)."
                strMessagePoWarning = "WARNING: This job is for enhanced Position Control andyou are configured as Standard Position Control(PO).  Please use PAF300 to calculate salaries and update employee assignments."
            End If
        End If

        ' The warning is set only in the two branches where POSCTL does not start with "EA", so EA
        ' setups see no message box.
        If strMessagePoWarning.Length > 0 Then
            MsgBox(strMessagePoWarning, MsgBoxStyle.Information, "Warning")
        End If

        If strMessage2.Length > 0 Then
            strMessage2 += vbCrLf & vbCrLf
        End If

        ' The caption always carries the two blank-line separators, even when the second message
        ' and the warning are empty, so it ends with trailing line breaks.
        qtbCaption.Text = strMessage & vbCrLf & vbCrLf & strMessage2 & vbCrLf & vbCrLf & strMessagePoWarning
    End Sub

    Private Sub LoadHardCodedDropDowns()
        'clear drop down
        qcmbRunType.Clear()

        'add new options
        qcmbRunType.AddItem("1 - Global Salary Change", "1")
        qcmbRunType.AddItem("2 - Long/Step Advance", "2")
        ' Index 0 makes "1 - Global Salary Change" the default run type.
        qcmbRunType.SelectedIndex = 0

    End Sub

    Private Sub qbttnBU_Click(sender As System.Object, e As System.EventArgs) Handles qbttnBU.Click
        ' Substring(0, 6) requires selTree to hold at least six characters, otherwise it throws
        ' ArgumentOutOfRangeException; the picker opens modeless and gets a reference to the same
        ' report form.
        Dim oForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        oForm._frmReport = frmReport
        oForm.Show()
    End Sub

    Private Sub qbttnJobCode_Click(sender As System.Object, e As System.EventArgs) Handles qbttnJobCode.Click
        Dim oForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "job code", "")
        oForm._frmReport = frmReport
        oForm.Show()
    End Sub

    Private Sub qbttnPaySchedule_Click(sender As System.Object, e As System.EventArgs) Handles qbttnPaySchedule.Click
        Dim oForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "pay schedule", "")
        oForm._frmReport = frmReport
        oForm.Show()
    End Sub

    Private Sub qbttnSalarySchedule_Click(sender As System.Object, e As System.EventArgs) Handles qbttnSalarySchedule.Click
        Dim oForm As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "salary schedule", "")
        oForm._frmReport = frmReport
        oForm.Show()
    End Sub

    ''' <summary>
    ''' Month and day are padded to two digits and the year is appended as is, so 5 March 2024
    ''' becomes "03052024".
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim myDateString As String = ""

        If myDate.Month.ToString.Length < 2 Then
            myDateString = myDateString & "0" & myDate.Month.ToString
        Else : myDateString = myDateString & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            myDateString = myDateString & "0" & myDate.Day.ToString
        Else : myDateString = myDateString & myDate.Day.ToString
        End If

        ' The year is not padded, so a year below 1000 yields a string shorter than eight
        ' characters.
        myDateString = myDateString & myDate.Year.ToString

        Return myDateString

    End Function

End Class
