' Builds the fixed-width request string for the BM0410 report from the values entered on this
' control. Load fills the run-mode list and sets starting values, and ClearField puts the same
' defaults back. GetData joins the report fields in the order given by its position table. Send
' puts a header of message type, user, year, site, filler and script name in front of those
' fields, then hands the text back through its ByRef argument.
Imports QSSNETBase
Imports QSSSystem.QSSNetBase.QSSClass
Imports System.Data.SqlClient
Imports System.Text
Imports QSSNETShared
Public Class ucBM0410
    ''' <summary>
    ''' Holds the run-mode choices that qcmbMode is bound to. LoadHardCodedDropDowns creates its
    ''' columns and rows.
    ''' </summary>
    Private dtRunMode As New DataTable("dtRunMode")

    ''' <summary>
    ''' The end date starts empty and the mask list starts on its first item, the same values
    ''' ClearField restores.
    ''' </summary>
    Private Sub ucBM0200_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        qdtpEndDate.ClearDate()
        qcmbBxSsnMask.SelectedIndex = 0
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        ' The columns are added on every call, so this method can run only once for this table.
        ' Load is where it runs.
        With dtRunMode
            .Columns.Add("Value")
            .Columns.Add("Desc")
        End With

        With dtRunMode
            Dim drow As DataRow
            drow = .NewRow
            drow("Value") = "1"
            drow("Desc") = "1 - Report Only (no update)"
            .Rows.Add(drow)
            drow = .NewRow
            drow("Value") = "2"
            drow("Desc") = "2 - Update Dependents / Report"
            .Rows.Add(drow)
            drow = .NewRow
            drow("Value") = "3"
            drow("Desc") = "3 - Update Dependents / Update Exceptions / Report"
            .Rows.Add(drow)
        End With

        With qcmbMode
            .DataSource = dtRunMode
            .ValueMember = "Value"
            .DisplayMember = "Desc"
            ' Run mode "1" is report only, with no update. ClearField selects it again.
            .SelectedValue = "1"
        End With
    End Sub

    Private Function GetData() As String
        'Positions              Value
        '139 -168               Report Title (30)
        '169 -169               Run Mode  (1) 1, 2, or 3  
        '170 -170               Dependent DataItem Value is Masked or Left or Right
        '177 -178               Benefit Year (2)
        '179 -186               End Date of Orignal Beneficiary Information (8)

        Dim strBM0410 As New StringBuilder
        ' The fields are read from the frmReport.BM0410 instance rather than from Me, so the text
        ' comes from that form's copy of this control.
        With frmReport.BM0410
            ' PadRight only makes text longer. "ABC" becomes ABC followed by 27 spaces, and a
            ' title longer than 30 characters is not shortened.
            strBM0410.Append(.qtxtBxRpTitle.Text.PadRight(30, Chr(32)))                 '139 -168               Report Title (30)
            strBM0410.Append(.qcmbMode.SelectedValue.ToString)       '169 -169               Run Mode  (1) 1, 2, or 3  
            strBM0410.Append(.qcmbBxSsnMask.SelectedItem)        '170 -170               Dependent DataItem Value is Masked or Left or Right
            ' A year of "5" becomes "05".
            strBM0410.Append(.qtxtBxYr.Text.PadLeft(2, "0"))         '177 -178               Benefit Year (2)
            strBM0410.Append(getCCYYMMDDStringFromDate(.qdtpEndDate.DateOnScreen))        '179 -186   End Date of Orignal Beneficiary Information (8)
        End With
        Return strBM0410.ToString

    End Function

    ''' <summary>
    ''' Because this method is Shared it cannot use Me, so it takes the report fields from
    ''' frmReport.BM0410.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim lmsgSend As String
        Dim MsgType As String = "00"
        ' PadLeft sets only a minimum width. A value of "7" becomes "007", and longer values are
        ' kept whole.
        Dim dINO As String = UserDiNo.PadLeft(3, "0")
        Dim DataY As String = UserYear.PadLeft(4, "0")
        Dim Site As String = UserSite.PadLeft(4, "0")
        Dim Script As String = "bm0410st.!pjsch.!pact         "
        Dim stConst As String = ""
        Dim i As Integer
        ' Builds 37 spaces of filler that sit between the site and the script name.
        For i = 1 To 37
            stConst += " "
        Next

        Dim BM0410 As String = frmReport.BM0410.GetData
        lmsgSend = MsgType & dINO & DataY & Site & stConst & Script & BM0410
        msgSend = lmsgSend
    End Sub

    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qcmbMode.SelectedValue = "1"
        qcmbBxSsnMask.SelectedIndex = 0
        qdtpEndDate.ClearDate()
        qtxtBxYr.Text = ""
    End Sub

End Class
