Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.PERPAY
Imports System.Text

Partial Public Class ucACA200
    Inherits System.Windows.Forms.UserControl

    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadDistrictDropdown()
        ClearField()
    End Sub

    Private Sub LoadDistrictDropdown()

        Dim strDistrictItem As String = Nothing
        Dim sb As New StringBuilder
        With qcmbDistrict
            .Items.Clear()
            Dim intHoldLogonPos As Integer

            'Load District and exclude if its not on maintenance table
            For Each KeyVal As KeyValuePair(Of String, IMasterfileRetriever) In _DistrictDictionary
                Dim lstrCode As String = DirectCast(KeyVal.Value, DISTRICT).No
                If lstrCode = TELTANORClass.UserDiNo Then
                    ' The name is captured even for districts that are not allowed, so the
                    ' fallback items below can show it.
                    holdLDistrictName = DirectCast(KeyVal.Value, DISTRICT).Name
                End If

                If IsDistrictAllowed(lstrCode) Then
                    strDistrictItem = lstrCode & " - " & DirectCast(KeyVal.Value, DISTRICT).Name
                    ' Identical code-and-name texts are added only once.
                    If .Items.Contains(strDistrictItem) = False Then
                        .Items.Add(strDistrictItem)
                    End If
                End If
            Next

            If .Items.Count = 0 Then
                ' With no allowed districts, the list still offers the user's own district.
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
            End If

            intHoldLogonPos = -1
            For lintindex As Integer = 0 To (.Items.Count - 1)
                ' The item's code, up to the " - " separator, is compared with UserDiNo, so
                ' district codes of any length match only their own item.
                If CStr(.Items.Item(lintindex)).StartsWith(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                    .SelectedIndex = lintindex
                    intHoldLogonPos = lintindex
                    ' This index is kept only when the user's district is found in the list.
                    _intholdlogongdistpos = lintindex
                    Exit For
                End If
            Next
            'Temporary if the DISTRICT in User Profile is not listed or is discontinued
            If intHoldLogonPos < 0 Then
                ' The user's district is added at the end when no listed item matched, so the
                ' search below always finds it.
                ' holdLDistrictName stays Nothing if that district is missing from the dictionary,
                ' and the item then reads as the code with an empty name.
                .Items.Add(TELTANORClass.UserDiNo & " - " & holdLDistrictName)
                For lintindex As Integer = 0 To (.Items.Count - 1)
                    If CStr(.Items.Item(lintindex)).StartsWith(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & " - ", System.StringComparison.Ordinal) Then
                        .SelectedIndex = lintindex
                        intHoldLogonPos = lintindex
                        _intholdlogongdistpos = lintindex
                        Exit For
                    End If
                Next
            End If

        End With
    End Sub

    ''' <summary>
    ''' Any value passed in msgSend is replaced.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim lstrSpaces As String
        Dim lstrStartMsg As String = "00"
        Dim lstrDi As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim lstrYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim lintctr As Integer
        Dim lstrSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim lstrProgCd As String = "aca200st.!pjsch.!pact         "

        lstrSpaces = ""
        For lintctr = 1 To 37
            lstrSpaces = lstrSpaces & " "
        Next
        ' Send is Shared, so the data comes from the default frmReport instance, not from this
        ' control.
        Dim lstrTransaction As String = My.Forms.frmReport.ACA200.GetData()
        ' The message is fixed-width: "00", then district (3), year (4), site (4), 37 spaces, the
        ' program code with its trailing spaces, and then the transaction data. PadLeft only pads
        ' and never truncates, so a longer value shifts every later field. For example, district
        ' "7" becomes "007".
        msgSend = lstrStartMsg & lstrDi & lstrYear & lstrSite & lstrSpaces & lstrProgCd & lstrTransaction

    End Sub


End Class
