' Builds the fixed-width request message for the PAT520 report and resets its inputs. Send writes
' the header and then appends GetData's body, which reads the controls on frmReport.PAT520 and not
' on whichever instance called it. ClearField empties the same eight inputs GetData reads.
Imports System.Text
Imports TELTANORSystem.TELTANORConstantsShared.WindowsApiAndConsts
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPAT520
    Private Sub ucBM0220_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    ''' <summary>
    ''' Body layout in order: title 30, last name from 20, last name to 20, then five SSN slots of 9
    ''' each. That is 115 characters when each GetFixedLengthString call returns its requested
    ''' width.
    ''' </summary>
    Private Function GetData() As String
        Dim msgPacket As New StringBuilder(4000)
        With frmReport.PAT520
            msgPacket.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " ", True))
            msgPacket.Append(GetFixedLengthString(.qtxtLastNameFrom.Text, 20, " ", True))
            msgPacket.Append(GetFixedLengthString(.qtxtLastNameTo.Text, 20, " ", True))
            ' A blank or whitespace-only SSN box sends nine zeros, the same width as a filled
            ' slot, so later slots keep their offsets.
            If Trim(.mskSSN1.Text) <> "" Then
                msgPacket.Append(GetFixedLengthString(.mskSSN1.Text, 4 + 5, " ", True))
            Else
                msgPacket.Append("000000000")
            End If
            If Trim(.mskSSN2.Text) <> "" Then
                msgPacket.Append(GetFixedLengthString(.mskSSN2.Text, 4 + 5, " ", True))
            Else
                msgPacket.Append("000000000")
            End If
            If Trim(.mskSSN3.Text) <> "" Then
                msgPacket.Append(GetFixedLengthString(.mskSSN3.Text, 4 + 5, " ", True))
            Else
                msgPacket.Append("000000000")
            End If
            If Trim(.mskSSN4.Text) <> "" Then
                msgPacket.Append(GetFixedLengthString(.mskSSN4.Text, 4 + 5, " ", True))
            Else
                msgPacket.Append("000000000")
            End If
            If Trim(.mskSSN5.Text) <> "" Then
                msgPacket.Append(GetFixedLengthString(.mskSSN5.Text, 4 + 5, " ", True))
            Else
                msgPacket.Append("000000000")
            End If
        End With

        Return msgPacket.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim RET_CODE As String = "00"
        ' PadLeft only adds characters, so "7" becomes "007", but a longer value stays whole and
        ' shifts every later field.
        Dim DINO As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim YEAR As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim SitesCode As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim TranCode As String = "pat520st.!pjsch.!pact         "
        Dim dataString As String = frmReport.PAT520.GetData

        ' Header widths are 2+3+4+4+37+30, so the body starts at character 81 when the user values
        ' fit their widths.
        msgSend = RET_CODE & DINO & YEAR & SitesCode & Space(37) & TranCode & dataString

    End Sub

    Public Sub ClearField()
        qtxtBxRpTitle.Clear()
        mskSSN1.Clear()
        mskSSN2.Clear()
        mskSSN3.Clear()
        mskSSN4.Clear()
        mskSSN5.Clear()
        qtxtLastNameFrom.Clear()
        qtxtLastNameTo.Clear()
    End Sub

End Class
