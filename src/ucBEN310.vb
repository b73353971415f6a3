' Screen for the BEN310 job. It offers two run modes, collects the mode and two dates, and wraps
' them in the outgoing message. On load the mode table is built and bound before ClearField runs,
' because ClearField selects mode "1" and that value must already be in the bound list.
Imports System.Text
Imports System.Data
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucBEN310
   Inherits UserControl

#Region "Private data Storage"
   Dim dtMode As New DataTable("dtMode")
#End Region

#Region "Private Methods"
   Private Sub ucBM0220_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
      LoadHardCodedDropDowns()
      ClearField()
   End Sub

   Private Function LoadHardCodedDropDowns() As String
      With dtMode
         .Columns.Clear()
         ' Columns and rows are cleared first, so a second call rebuilds the table instead of
         ' throwing on duplicate column names.
         .Rows.Clear()

         .Columns.Add("Key", Type.GetType("System.String"))
         .Columns.Add("Description", Type.GetType("System.String"))

         Dim dtRow As DataRow = .NewRow
         dtRow("Key") = "1"
         dtRow("Description") = "Compute & Report HW Benefits"
         .Rows.Add(dtRow)

         dtRow = .NewRow
         dtRow("Key") = "2"
         dtRow("Description") = "Update GL from Computed HW Benefits"
         .Rows.Add(dtRow)


      End With


      With qcmbMode
         .DataSource = dtMode
         .ValueMember = "Key"
         .DisplayMember = "Description"
         .SelectedValue = "1"
      End With
      Return ""
   End Function
   ''' <summary>
   ''' Sends the mode key, then the post date, then the benefit date, each date converted by
   ''' getMMDDCCYYStringFromDate.
   ''' </summary>
   Private Function GetData() As String
      Dim sb As New StringBuilder(4000)

      With frmReport.BEN310
         sb.Append(.qcmbMode.SelectedValue.ToString)
         sb.Append(getMMDDCCYYStringFromDate(.qdtpPostDate.DateOnScreen))
         sb.Append(getMMDDCCYYStringFromDate(.qdtpBenefitDate.DateOnScreen))
      End With

      Return sb.ToString
   End Function


#End Region

#Region "Public Methods"
   Public Shared Sub Send(ByRef msgSend As String)
      Dim strScreenId As String = "00"
      Dim strUserDiNo As String = UserDiNo.PadLeft(3, "0"c)
      Dim strBudgetYear As String = UserYear.PadLeft(4, "0"c)
      Dim strBudgetBldg As String = UserSite.PadLeft(4, "0"c)
      Dim strProgramID As String = "ben310st.!pjsch.!pact         "
      Dim strData As String = frmReport.BEN310.GetData()
      ' Layout: "00", then the user number zero-padded to 3, the year to 4, the site to 4, 37
      ' spaces, the program ID, and finally GetData's fields. PadLeft never shortens, so user "7"
      ' becomes "007", but a longer value would shift every later field.
      msgSend = strScreenId & strUserDiNo & strBudgetYear & strBudgetBldg & Space(37) & strProgramID & strData

   End Sub


   Public Sub ClearField()
      ClearControls2(Me.Controls)
      qcmbMode.SelectedValue = "1"
   End Sub

#End Region


End Class
