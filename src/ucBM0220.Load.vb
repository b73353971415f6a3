' Sets up the control when it first loads: it fills the fixed drop-down lists, empties the three
' date pickers and gives seven lookup buttons the same chart-of-accounts icon.
Imports TELTANORSystem.TELTANORNetBase
Partial Public Class ucBM0220
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs from the Handles clause on the control's Load event, before the control is first shown.
    ''' </summary>
    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set default values
        LoadHardCodedDropDowns()
        qdtpPlanDate.ClearDate()
        qdateBirthEnd.ClearDate()
        qdateBirthStart.ClearDate()

        ' The icon is fetched and turned into a bitmap separately for each button, not once and
        ' shared.
        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnLevelCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPlanRange.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnDependentCode.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

    End Sub
End Class
