' When the control loads, it gives its lookup buttons an icon and points both grids' file saves at
' the user's temp folder. It then runs its setup and load routines in a fixed order and clears
' both date pickers. On the report form it shows only the Clear Files toolbar button and menu
' item. SetupGrid rebuilds dtClass as ten blank rows of three columns and binds qgrdClass to it by
' column name.
Imports System.Data.SqlClient
Imports TELTANORSystem.GUI
Imports TELTANORSystem.CoreFramework
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Integration
Imports TELTANORSystem.DataFramework
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucACA100
    Inherits System.Windows.Forms.UserControl

    Private Sub ucBM0210_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' All eight lookup buttons get the same icon, and it is fetched again for each button.
        qbttnPaySched.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayCode.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayType.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnPayTypeExclude.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnStaDed.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnEmpType.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBU.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnExcludePayTypeFrom.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        ' The path ends with a backslash, so a file name can be appended directly.
        grdMain.FileSaveLocation = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"
        qgrdClass.FileSaveLocation = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"

        GetUserSec()
        LoadFieldList()
        FormatMainGrid()
        SetupGridAcct()

        LoadGrid()

        SetupGrid()
        AddLumpRules()
        LoadDistrictDropdown()
        LoadHardCodedDropDowns()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        'allow Clear Files for All
        My.Forms.frmReport.tsbClearFiles.Visible = True
        My.Forms.frmReport.mnuClearFiles.Visible = True
        My.Forms.frmReport.tsbClearBenefits.Visible = False
        My.Forms.frmReport.mnuClearBenefits.Visible = False
        My.Forms.frmReport.tsbClearOtherAll.Visible = False
        My.Forms.frmReport.mnuClearOtherAll.Visible = False
        My.Forms.frmReport.mnuClearOtherSSN.Visible = False
        My.Forms.frmReport.tsbClearOtherSSN.Visible = False
        My.Forms.frmReport.tsbClearOtherAccounts.Visible = False
        My.Forms.frmReport.mnuClearOtherAccounts.Visible = False
        My.Forms.frmReport.mnuClearReports.Visible = False
        My.Forms.frmReport.tsbClearReports.Visible = False
        UcMFAccountFields1.SetFieldLengths()
        SetupGridReports()
    End Sub

    Private Sub SetupGrid()
        Try
            With dtClass
                ' The table is rebuilt from scratch, so calling this again still leaves exactly
                ' three columns and ten rows.
                .Rows.Clear()
                .Columns.Clear()

                .Columns.Add("Class")
                .Columns.Add("HoursDay")
                .Columns.Add("LumpRule")

                Dim dr As DataRow

                ' Each row starts with every value empty, giving the grid ten blank lines for
                ' entry.
                For intIndex As Integer = 1 To 10
                    dr = .NewRow
                    .Rows.Add(dr)
                Next
            End With
        Catch ex As Exception

        End Try

        Try
            With qgrdClass
                ' With automatic columns off, only the designer's three columns appear, and each
                ' shows the dtClass column named in its DataPropertyName.
                .AutoGenerateColumns = False
                .DataSource = dtClass
                .Columns(grdcolClass.Name).DataPropertyName = "Class"
                .Columns(grdcolHoursDay.Name).DataPropertyName = "HoursDay"
                .Columns(grdcolLump.Name).DataPropertyName = "LumpRule"
            End With
        Catch ex As Exception

        End Try
    End Sub

End Class
