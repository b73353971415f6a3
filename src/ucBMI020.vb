' Fills a report's selection panel and turns the user's choices into one fixed-width request
' string. On load it fills the terms, tax ID and customer type lists from three server requests,
' loads the fixed choice lists and sets up the credit account entry control. Each Get function
' attaches a receive handler and a timeout handler to the shared _HRSCB callback, sends a command
' through _MySocketProxy, then pumps UI messages until one of those handlers clears _IsSearching
' and _IsProcessing. Because of this, the three loads run strictly one after another. Send puts
' the user's district, year and site in front of the string that GetData builds. Account lookup
' opens a separate lookup screen, and a background worker polls for its answer and hands it back
' to the UI thread.
Option Explicit On

Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Public Class ucBMI020

    ''' <summary>
    ''' Holds the user's security parameters as read by GetUserSec, which widens it to 70
    ''' characters. LoadHardCodedDropDowns reads positions 0 and 5 to 6 of it, so GetUserSec must
    ''' run first.
    ''' </summary>
    Dim userSecBMINVC As String = "  "
    Private source As String
    ''' <summary>
    ''' Each Get function sets this before sending, and its receive or timeout handler clears it.
    ''' The Get function spins on both flags to wait for the reply.
    ''' </summary>
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Friend internalAcctControl As New TELTANORAccountClass
    Friend retrieve As String = ""
    Private x As String

    ''' <summary>
    ''' Fetches all user security entries and keeps the parameters of the entry whose key, after
    ''' trimming, is BMINVC.
    ''' </summary>
    Private Sub GetUserSec()

        Dim toSecCVOWKL As Boolean = False
        Dim userXDS As New Generic.Dictionary(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever)

        userXDS = QSSXDSProxy.USERSECRequestAll(New TELTANORSystem.Databases.QSSCUSTM.USERSEC256(Nothing), _MySocketProxy.ServerDataType, toSecCVOWKL)

        ' Reset to 70 blanks before the scan, so the field still has 70 characters when no entry
        ' matches and the substring reads in LoadHardCodedDropDowns stay in range.
        userSecBMINVC = Space(70)


        For Each entry As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In userXDS
            ' The key is trimmed, fixed to 8 characters and trimmed again before the comparison.
            ' If several entries match, the last one seen wins.
            If CoreRoutines.GetFixedLengthString(Trim(entry.Key), 8, Space(1), True).Trim = "BMINVC" Then
                userSecBMINVC = CoreRoutines.GetFixedLengthString(Trim(CType(entry.Value, TELTANORSystem.Databases.QSSCUSTM.USERSEC256).Parms), 70, Space(1), True)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Receive handler for the terms request. It splits the cached reply into records, sorts them
    ''' and adds one item per record to the terms list on frmReport.BMI020. Characters 3 to 6 become
    ''' the tag and "code - description" becomes the text. For example, a record whose characters 3
    ''' to 6 are ABCD gets tag ABCD and text "ABCD - " followed by characters 7 to 36.
    ''' </summary>
    Private Sub ProcessACTRCVTerms(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Dim nRecords() As String

        ' Every status detaches this handler. Any status other than 04 goes on to read
        ' whatever records were cached.
        Select Case MH.strStatus
            Case "03"			'RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTerms)
            Case "04"			'NO RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTerms)
                _IsProcessing = False
                _IsSearching = False
                Exit Sub
            Case Else			'ERROR STATUS
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTerms)
        End Select


        Dim nCount As Integer
        nRecords = _HRSCB.Records
        ' An empty cache shows up as a null first slot. The flags are cleared so the waiting Get
        ' function returns with the list left empty.
        If nRecords(0) Is Nothing Then
            _IsProcessing = False
            _IsSearching = False
            Exit Sub
        End If

        Dim RecArray() As String
        ' SplitRecords is given 62 here, 46 for tax IDs and 23 for customer types.
        RecArray = frmMain.SplitRecords(nRecords, 62)

        ' Whole records are sorted, so the leading three characters decide the order before the
        ' code does.
        Array.Sort(RecArray)
        ' The substrings below need each record to be at least 37 characters long. A shorter
        ' record throws, the empty Catch ends the loop, and the items already added stay.
        Try

            With frmReport.BMI020.qcbTerms
                For nCount = 0 To UBound(RecArray)
                    .AddItem(RecArray(nCount).Substring(3, 4) & " - " & RecArray(nCount).Substring(7, 30), RecArray(nCount).Substring(3, 4))
                Next nCount
            End With


        Catch ex As Exception


        End Try

        ' The flags are cleared on every path through this handler, which releases both waiting
        ' loops in GetACTRCVTerms.
        _IsProcessing = False
        _IsSearching = False
    End Sub


    ''' <summary>
    ''' Requests the terms list with message 40 and sub-message 01, then blocks until the reply or a
    ''' timeout has been handled. The cache is put into record mode and emptied, and both handlers
    ''' are attached, before the command goes out. That way a fast reply is not missed and is not
    ''' mixed with an earlier request's records.
    ''' </summary>
    Private Function GetACTRCVTerms(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As String
        Dim strMessageIDSnd As String = ""
        Dim strSubmsgIDSnd As String = ""
        Dim strMsgTextSnd As String = ""
        Dim strDataSnd As String = Nothing
        strMessageIDSnd = "40"
        strSubmsgIDSnd = "01"
        ' The message text is "0", then the user's district number, then trailing blanks.
        strMsgTextSnd = "0" & (TELTANORClass.UserDiNo & _
        "                                                                                          ")

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTerms)
        AddHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutTerms)

        ' TaskInfo must be set before the command is built, because ServerCommandInfo takes it as
        ' its first argument.
        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRBMMN", "GENERAL")

        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, _
                                                                          strMessageIDSnd, _
                                                                          strSubmsgIDSnd, _
                                                                          "00", _
                                                                          "N", _
                                                                          strMsgTextSnd))

        ' Application.DoEvents lets the UI thread run the receive and timeout handlers, which are
        ' the only places in this class that clear these flags.
        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While
        qcbTerms.Sorted = True

Exit_Function:
        Return strDataSnd
    End Function

    ''' <summary>
    ''' Timeout handler for the terms request. It detaches both handlers, ignoring any error from
    ''' the removal, and clears the flags so GetACTRCVTerms stops waiting with whatever items were
    ''' already added. Removing with a new delegate works because delegates compare equal by target
    ''' and method.
    ''' </summary>
    Private Sub HandleTimeoutTerms(sender As Object)

        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTerms)
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutTerms)
        Catch ex As Exception
        End Try


        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Receive handler for the tax ID request. It has the same shape as ProcessACTRCVTerms but
    ''' fills qcbTaxID. Here only statuses 03 and 04 detach the handler; any other status goes
    ''' straight on to read the cache with the handler still attached.
    ''' </summary>
    Private Sub ProcessACTRCVTaxID(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Dim nRecords() As String

        Select Case MH.strStatus
            Case "03"			'RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTaxID)
            Case "04"			'NO RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTaxID)
                _IsProcessing = False
                _IsSearching = False
                Exit Sub
            Case Else			'ERROR STATUS

        End Select


        Dim nCount As Integer
        nRecords = _HRSCB.Records
        If nRecords(0) Is Nothing Then
            _IsProcessing = False
            _IsSearching = False
            Exit Sub
        End If

        Dim RecArray() As String
        RecArray = frmMain.SplitRecords(nRecords, 46)

        Array.Sort(RecArray)
        Try

            With frmReport.BMI020.qcbTaxID
                For nCount = 0 To UBound(RecArray)
                    ' As with terms, each record needs at least 37 characters, or the empty Catch
                    ' ends the loop early.
                    .AddItem(RecArray(nCount).Substring(3, 4) & " - " & RecArray(nCount).Substring(7, 30), RecArray(nCount).Substring(3, 4))
                Next nCount
            End With


        Catch ex As Exception


        End Try

        _IsProcessing = False
        _IsSearching = False
    End Sub


    ''' <summary>
    ''' Same request sequence as GetACTRCVTerms, but with message 41. It fills the tax ID list
    ''' through ProcessACTRCVTaxID and HandleTimeoutTaxID.
    ''' </summary>
    Private Function GetACTRCVTaxID(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As String
        Dim strMessageIDSnd As String = ""
        Dim strSubmsgIDSnd As String = ""
        Dim strMsgTextSnd As String = ""
        Dim strDataSnd As String = Nothing
        strMessageIDSnd = "41"
        strSubmsgIDSnd = "01"
        strMsgTextSnd = "0" & (TELTANORClass.UserDiNo & _
            "                                                                                          ")

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTaxID)
        AddHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutTaxID)

        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRBMMN", "GENERAL")

        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, _
                                                                          strMessageIDSnd, _
                                                                          strSubmsgIDSnd, _
                                                                          "00", _
                                                                          "N", _
                                                                          strMsgTextSnd))

        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While
        qcbTaxID.Sorted = True

Exit_Function:
        Return strDataSnd
    End Function

    ''' <summary>
    ''' Timeout counterpart of HandleTimeoutTerms for the tax ID request. It detaches both tax ID
    ''' handlers and releases the waiting loops.
    ''' </summary>
    Private Sub HandleTimeoutTaxID(sender As Object)

        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVTaxID)
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutTaxID)
        Catch ex As Exception
        End Try


        _IsSearching = False
        _IsProcessing = False
    End Sub


    ''' <summary>
    ''' Receive handler for the customer type request. Unlike the other two lists, characters 3 to
    ''' 22 of each record serve as both text and tag, so GetData later sends the whole 20-character
    ''' value. As with tax IDs, a status other than 03 or 04 reads the cache without detaching the
    ''' handler.
    ''' </summary>
    Private Sub ProcessACTRCVCustType(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Dim nRecords() As String

        Select Case MH.strStatus
            Case "03"			'RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVCustType)
            Case "04"			'NO RECORDS AVAILABLE
                RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVCustType)
                _IsProcessing = False
                _IsSearching = False
                Exit Sub
            Case Else			'ERROR STATUS

        End Select


        Dim nCount As Integer
        nRecords = _HRSCB.Records
        If nRecords(0) Is Nothing Then
            _IsProcessing = False
            _IsSearching = False
            Exit Sub
        End If

        Dim RecArray() As String
        RecArray = frmMain.SplitRecords(nRecords, 23)

        Array.Sort(RecArray)
        Try

            With frmReport.BMI020.qcbCustormerType
                For nCount = 0 To UBound(RecArray)
                    ' Records shorter than 23 characters make Substring throw, and the empty Catch
                    ' stops the loop.
                    .AddItem(RecArray(nCount).Substring(3, 20), RecArray(nCount).Substring(3, 20))
                Next nCount
            End With


        Catch ex As Exception


        End Try

        _IsProcessing = False
        _IsSearching = False
    End Sub


    ''' <summary>
    ''' Same sequence again, with message 42, for customer types.
    ''' </summary>
    Private Function GetACTRCVCustType(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As String
        Dim strMessageIDSnd As String = ""
        Dim strSubmsgIDSnd As String = ""
        Dim strMsgTextSnd As String = ""
        Dim strDataSnd As String = Nothing
        strMessageIDSnd = "42"
        strSubmsgIDSnd = "01"
        strMsgTextSnd = "0" & (TELTANORClass.UserDiNo & _
            "                                                                                          ")

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVCustType)
        AddHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutCustType)

        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRBMMN", "GENERAL")

        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, _
                                                                          strMessageIDSnd, _
                                                                          strSubmsgIDSnd, _
                                                                          "00", _
                                                                          "N", _
                                                                          strMsgTextSnd))

        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While
        qcbCustormerType.Sorted = True

Exit_Function:
        Return strDataSnd
    End Function

    ''' <summary>
    ''' Timeout counterpart for the customer type request, with the same detach-and-release steps as
    ''' the other two.
    ''' </summary>
    Private Sub HandleTimeoutCustType(sender As Object)

        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessACTRCVCustType)
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeoutCustType)
        Catch ex As Exception
        End Try


        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Order matters here. The three list requests run one at a time because each blocks until its
    ''' flags clear, and a list gets its first item selected only if it received any items.
    ''' GetUserSec must come before LoadHardCodedDropDowns, and the account control must be set up
    ''' before its clip text is taken.
    ''' </summary>
    Private Sub ucBMI020_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        qbttnBU.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnRC.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap
        qbttnBenefitStatus.Image = TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap

        GetACTRCVTerms(_MySocketProxy)
        If qcbTerms.ListCount > 0 Then
            qcbTerms.SelectedIndex = 0
        End If

        GetACTRCVTaxID(_MySocketProxy)
        If qcbTaxID.ListCount > 0 Then
            qcbTaxID.SelectedIndex = 0
        End If

        GetACTRCVCustType(_MySocketProxy)
        If qcbCustormerType.ListCount > 0 Then
            qcbCustormerType.SelectedIndex = 0
        End If

        GetUserSec()

        LoadHardCodedDropDowns()

        SetUpAccountDataEntry(qacCreditAccount, objDistrict)
        ' strDefaultAcct keeps the control's clip text as it stands right after setup.
        strDefaultAcct = qacCreditAccount.ClipText

    End Sub

    ''' <summary>
    ''' Fills the fixed choice lists; each item's tag is what GetData sends. The create-and-link
    ''' option is added only when character 0 of the security parameters is "Y" and characters 5 and
    ''' 6 are "YY". Otherwise "Report Only" (tag 1) is the only choice.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()

        qcmbBxSort.Clear()
        qcmbBxSort.AddItem("Employee Name", "1")
        qcmbBxSort.AddItem("Bargaining Unit/Name", "2")
        qcmbBxSort.AddItem("Benefit Status/Name", "3")
        qcmbBxSort.SelectedIndex = 0

        qcbReportOnly.Clear()
        qcbReportOnly.AddItem("Report Only", "1")
        If userSecBMINVC.Substring(0, 1) = "Y" And (userSecBMINVC.Substring(5, 2) = "YY") Then
            qcbReportOnly.AddItem("Report, Create and Link Customers", "2")

        End If
        qcbReportOnly.SelectedIndex = 0

        ' Each of the three Yes/No lists starts on a blank entry tagged with a single space.
        ' GetData sends that space when the user chooses nothing.
        qcmbSection125.Clear()
        qcmbSection125.AddItem("", " ")
        qcmbSection125.AddItem("Yes", "Y")
        qcmbSection125.AddItem("No", "N")
        qcmbSection125.SelectedIndex = 0

        qcmbPrimary.Clear()
        qcmbPrimary.AddItem("", " ")
        qcmbPrimary.AddItem("Yes", "Y")
        qcmbPrimary.AddItem("No", "N")
        qcmbPrimary.SelectedIndex = 0

        qcmbCobra.Clear()
        qcmbCobra.AddItem("", " ")
        qcmbCobra.AddItem("Yes", "Y")
        qcmbCobra.AddItem("No", "N")
        qcmbCobra.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Opens a non-modal master file selector for bargaining units, passing the first six
    ''' characters of frmReport.selTree and a reference to frmReport. selTree must be at least six
    ''' characters long. The two handlers below do the same for report codes and benefit statuses.
    ''' </summary>
    Private Sub qbttnBU_Click(sender As System.Object, e As System.EventArgs) Handles qbttnBU.Click

        Dim frmMFS As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "bargaining unit", "")
        frmMFS._frmReport = frmReport
        frmMFS.Show()

    End Sub
    Private Sub qbttnRC_Click(sender As System.Object, e As System.EventArgs) Handles qbttnRC.Click

        Dim frmMFS As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "report code", "")
        frmMFS._frmReport = frmReport
        frmMFS.Show()

    End Sub
    Private Sub qbttnBenefitStatus_Click(sender As System.Object, e As System.EventArgs) Handles qbttnBenefitStatus.Click

        Dim frmMFS As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "benefit status", "")
        frmMFS._frmReport = frmReport
        frmMFS.Show()

    End Sub

    ''' <summary>
    ''' This method is Shared, so it reaches the panel through frmReport.BMI020 rather than Me, and
    ''' it returns its result through the ByRef argument. The header is "00", the district padded to
    ''' 3, the year to 4 and the site to 4, then 37 blanks and a 30-character program name: 80
    ''' characters when the values fit. For example, district 5, year 24 and site 1 start with
    ''' "000050024" followed by "0001". PadLeft never shortens, so a longer value pushes everything
    ''' after it to the right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)


        Dim nCount As Integer
        Dim strMessageIDSnd As String = "00"
        Dim strUserDiNOSnd As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim strUserYRSnd As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim strUserSiteSnd As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim strPgmNameSnd As String = "bmi020st.!pjsch.!pact         "
        Dim strSpace As String = ""
        For nCount = 1 To 37
            strSpace &= " "
        Next

        Dim strData As String = frmReport.BMI020.GetData()

        msgSend = strMessageIDSnd & strUserDiNOSnd & strUserYRSnd & strUserSiteSnd & strSpace & strPgmNameSnd & strData

    End Sub

    ''' <summary>
    ''' Joins the selections in a fixed order that is read by position. The fields are: title 30;
    ''' sort tag 1; report-only tag 1; five bargaining units, five report codes and five benefit
    ''' statuses at 2 each; the Section 125, primary and COBRA flags at 1 each; account title 46;
    ''' account 46; customer type 20; statement and taxable Y/N; terms 4; tax ID 4. That makes 187
    ''' characters when each value fits. PadRight only pads, so a longer text entry shifts every
    ''' later field.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As String = ""

        strData = frmReport.BMI020.qtxtBxRpTitle.Text.PadRight(30, " ")
        ' The sort and report-only lists are both set to their first item in
        ' LoadHardCodedDropDowns, and their tags are single characters.
        strData &= frmReport.BMI020.qcmbBxSort.ListItemTag(frmReport.BMI020.qcmbBxSort.SelectedIndex).ToString()
        strData &= frmReport.BMI020.qcbReportOnly.ListItemTag(frmReport.BMI020.qcbReportOnly.SelectedIndex).ToString()
        strData &= frmReport.BMI020.qtxtBU1.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBU2.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBU3.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBU4.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBU5.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtRC1.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtRC2.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtRC3.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtRC4.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtRC5.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBenefitStatus1.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBenefitStatus2.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBenefitStatus3.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBenefitStatus4.Text.PadRight(2, " ")
        strData &= frmReport.BMI020.qtxtBenefitStatus5.Text.PadRight(2, " ")
        strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcmbSection125.ListItemTag(frmReport.BMI020.qcmbSection125.SelectedIndex).ToString(), 1, " ", True)
        ' A COBRA list with no selection is reset to its blank first entry before its tag is read
        ' below.
        If frmReport.BMI020.qcmbCobra.SelectedIndex = -1 Then
            frmReport.BMI020.qcmbCobra.SelectedIndex = 0
        End If
        strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcmbPrimary.ListItemTag(frmReport.BMI020.qcmbPrimary.SelectedIndex).ToString(), 1, " ", True)
        strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcmbCobra.ListItemTag(frmReport.BMI020.qcmbCobra.SelectedIndex).ToString(), 1, " ", True)

        strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qacCreditAccount.AcctTitle, 46, " ", True)
        strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qacCreditAccount.Text.ToString(), 46, " ", True)

        ' Customer type, terms and tax ID send blanks of their field width when nothing is
        ' selected. This happens when the server returned no items for that list.
        If frmReport.BMI020.qcbCustormerType.SelectedIndex = -1 Then
            strData &= Space(20)
        Else
            strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcbCustormerType.ListItemTag(frmReport.BMI020.qcbCustormerType.SelectedIndex).ToString(), 20, " ", True)
        End If
        strData &= IIf(frmReport.BMI020.qcbStatement.Checked, "Y", "N").ToString()
        strData &= IIf(frmReport.BMI020.qcbTaxable.Checked, "Y", "N").ToString()
        If frmReport.BMI020.qcbTerms.SelectedIndex = -1 Then
            strData &= Space(4)
        Else
            ' Only the first four characters of the tag are used, matching the four-character code
            ' stored by ProcessACTRCVTerms.
            strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcbTerms.ListItemTag(frmReport.BMI020.qcbTerms.SelectedIndex).ToString().Substring(0, 4), 4, " ", True)
        End If
        If frmReport.BMI020.qcbTaxID.SelectedIndex = -1 Then
            strData &= Space(4)
        Else
            strData &= CoreRoutines.GetFixedLengthString(frmReport.BMI020.qcbTaxID.ListItemTag(frmReport.BMI020.qcbTaxID.SelectedIndex).ToString().Substring(0, 4), 4, " ", True)

        End If

        Return strData

    End Function

    ''' <summary>
    ''' Clears only the controls on the currently selected tab; tab indices other than 0 and 1 clear
    ''' nothing.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlReports.SelectedIndex
            Case 0
                modGlobal.ClearControls(tabReportSelections)
            Case 1
                modGlobal.ClearControls(tabSSN)
        End Select
    End Sub

    ''' <summary>
    ''' Checks the account when the control loses focus. The account text and the user's district
    ''' and year are handed to ValidateAccount and written back to the control and to TELTANORClass
    ''' after the call. A throwaway status label is passed for the validator's message. An invalid
    ''' account only shows a warning; focus is not forced back.
    ''' </summary>
    Private Sub qacCreditAccount_LostFocus(sender As Object, e As System.EventArgs) Handles qacCreditAccount.LostFocus

        Dim lblerror As New ToolStripStatusLabel
        lblerror.Text = " "
        lblerror.Tag = " "
        Dim UserDiNo As String = TELTANORClass.UserDiNo
        Dim UserYear As String = TELTANORClass.UserYear
        Dim AcctValue As String = qacCreditAccount.ClipText
        Dim LeaveAutoNumber As Boolean = False
        Dim CopyAcctToFormat As Boolean = False
        Dim nID As Integer = 0

        Dim isValid As Boolean = ValidateAccount(lblerror, UserDiNo, UserYear, AcctValue, LeaveAutoNumber, CopyAcctToFormat, nID)

        qacCreditAccount.ClipText = AcctValue

        TELTANORClass.UserYear = UserYear
        TELTANORClass.UserDiNo = UserDiNo
        If Not isValid Then
            MsgBox("Please enter a valid Account", MsgBoxStyle.Exclamation, "Enter AccountClass")
        End If
    End Sub
    ''' <summary>
    ''' Prepares the shared lookup wrapper with the session, district, year, site and the control's
    ''' DataName, then shows the lookup and starts BackgroundWorker2 to wait for the chosen account.
    ''' A nonzero InitLookup result means a lookup screen is already open: the user is told, and the
    ''' code jumps to the cleanup, which resets the status and cursor on both paths.
    ''' </summary>
    Private Sub LaunchAccountLookup()

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        frmMain.DisplayStatus("Loading account lookup")
        Application.DoEvents()

        GLLookupWrapper.DontReturnAcct = False
        GLLookupWrapper.SessionID = TELTANORClass.SessionID
        GLLookupWrapper.UserDI = TELTANORClass.UserDiNo
        GLLookupWrapper.UserYR = TELTANORClass.UserYear
        GLLookupWrapper.UserSite = TELTANORClass.UserSite

        GLLookupWrapper.DATAName = qacCreditAccount.DataName

        Dim nReturn As Integer
        nReturn = GLLookupWrapper.InitLookup

        If nReturn <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
            GoTo exitme
        End If

        Try

            frmMain.DisplayStatus("")

            GLLookupWrapper.ShowLookUp(Nothing)

            ' The IsBusy check keeps a second lookup request from starting another poller while
            ' one is still waiting.
            If Not BackgroundWorker2.IsBusy Then
                BackgroundWorker2.RunWorkerAsync()
            End If

        Catch ex As Exception

        End Try

exitme:
        frmMain.DisplayStatus("")
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs on a worker thread and polls AccountReturned every 100 milliseconds until it is
    ''' non-blank, then passes the value on, since this thread cannot set the control directly. An
    ''' exception ends the poll silently.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

        Try
            Dim retVal As String
            retVal = ""
            While retVal.Trim.Length <= 0
                retVal = GLLookupWrapper.AccountReturned
                System.Threading.Thread.Sleep(100)
            End While
            UpdateAccountClass(retVal)
        Catch ex As Exception

        End Try
    End Sub

    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    ''' <summary>
    ''' BeginInvoke queues UpdateClipText on the UI thread and returns at once, so the worker does
    ''' not wait for the control to change.
    ''' </summary>
    Private Sub UpdateAccountClass(ByVal clipText As String)

        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), New Object() {(clipText)})
        Application.DoEvents()
    End Sub
    Private Sub UpdateClipText(ByVal clipText As String)

        qacCreditAccount.ClipText = clipText

    End Sub

    ''' <summary>
    ''' Copies the district's account layout into the entry control: the field count, and for each
    ''' field its length, its delimiter and whether it is numeric (type "N"). Setup runs only after
    ''' all properties are set. Because of On Error Resume Next, any assignment that fails is
    ''' skipped and the rest still run.
    ''' </summary>
    Friend Sub SetUpAccountDataEntry(ByRef actin As TELTANORAccountClassEditingControl, ByVal Districtin As TELTANORSystem.Databases.GLDSYS.DISTRICT)

        On Error Resume Next

        With actin

            .FldCount = Districtin.AcNoFields

            Dim i As Integer

            For i = 0 To Districtin.AcNoFields - 1
                .FldLen(i) = Districtin.AcFieldLen(i)
                .FldDelimiter(i) = Districtin.AcFieldDelim(i)
                .FldNumeric(i) = IIf(Districtin.AcFieldType(i) = "N", True, False)
            Next i

            .AcctTitle = Districtin.AcctTitle
            .AllowLookUp = True
            ' District and year are zero-padded to two digits each. For example, district 5 and
            ' year 24 give "AccountEntryList0524". LaunchAccountLookup uses this same name.
            .DataName = "AccountEntryList" & String.Format("{0:00}", CInt(Districtin.No)) & String.Format("{0:00}", CInt(TELTANORClass.UserYear))

            .Setup()

        End With

    End Sub


    Private Sub qacCreditAccount_RequestLookUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qacCreditAccount.RequestLookUp


        LaunchAccountLookup()

    End Sub
End Class
