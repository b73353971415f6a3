' Sets up the pay report selection control when it loads. The paid-date range is cleared first.
' The user's PAY830SB security string is read into permission fields before the dropdown and
' default loaders run. When the report tree selection is "pay830ld", the district combo and all
' ten SSN district combos are locked. Icons and tooltips are set last, including labels on the
' hosting report form.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.QSSCUSTM


Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl

    ' Security references

    Private Sub ucBM0220_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdateDatePaidFrom.ClearDate()
        qdateDatePaidTo.ClearDate()
        GetUserSec()
        LoadHardCodedDropDowns()
        LoadDistrictDropdown()
        LoadDefaults()
        ' Locking runs after LoadDefaults, so these combos keep whatever value loading gave them
        ' but cannot be changed.
        If frmReport.selTree = "pay830ld" Then
            qcmbDistrict.Enabled = False
            qcmbSSNDi1.Enabled = False
            qcmbSSNDi2.Enabled = False
            qcmbSSNDi3.Enabled = False
            qcmbSSNDi4.Enabled = False
            qcmbSSNDi5.Enabled = False
            qcmbSSNDi6.Enabled = False
            qcmbSSNDi7.Enabled = False
            qcmbSSNDi8.Enabled = False
            qcmbSSNDi9.Enabled = False
            qcmbSSNDi10.Enabled = False
        End If
        qbttnPayCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayLocation.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' These labels belong to the shared report form, not this control.
        My.Forms.frmReport.tlStrpBttnClear.ToolTipText = "Clear Report Selections [Shift+F1]"
        My.Forms.frmReport.ClearScreenToolStripMenuItem.Text = "Clear Report Selections"
        ToolTipManager.SetToolTip(qchkAdditionalData, "Additional Detail Includes:" & vbCrLf & "- Start and End Dates" & vbCrLf & "- User Field")
    End Sub

    Private Function GetUserSec() As String
        Dim retObject As Boolean = False
        Dim dicUserAcct As New Dictionary(Of String, IMasterfileRetriever)()
        dicUserAcct = QSSXDSProxy.USERSECRequestAll(New TELTANORSystem.Databases.QSSCUSTM.USERSEC256(Nothing), EntryPoint._MySocketProxy.ServerDataType, retObject)
        ' Seventy blanks by default, so when no PAY830SB record exists, every slice below trims to
        ' an empty string.
        userSecPAY830SB = Space(70)
        For Each key As KeyValuePair(Of String, IMasterfileRetriever) In dicUserAcct
            If CoreRoutines.GetFixedLengthString(Trim(key.Key), 8, CChar(Space(1)), True).Trim = "PAY830SB" Then
                ' The parameter text is fitted to 70 characters and its trailing blanks are
                ' removed. Mid past the shortened end just returns less text.
                userSecPAY830SB = CoreRoutines.GetFixedLengthString(RTrim(CType(key.Value, USERSEC256).Parms), 70, CChar(Space(1)), True).TrimEnd()
                Exit For
            End If
        Next
        ' The slices are fixed 1-based positions: 9–11, 12–15, 16–19, 20, then 21–24.
        userSecAllowSummLevel = Trim(Mid(userSecPAY830SB, 9, 3))
        userSecAllowPayLineDetail = Trim(Mid(userSecPAY830SB, 12, 4))
        userSecAllowDeductionDetail = Trim(Mid(userSecPAY830SB, 16, 4))
        userSecAllowPosSummary = Trim(Mid(userSecPAY830SB, 20, 1))
        userSecAllowAccountDetail = Trim(Mid(userSecPAY830SB, 21, 4))

        ' Always returns an empty string. The results live in the userSec fields.
        Return ""
    End Function

End Class
