' A dialog that shows a message with up to three caller-captioned buttons and reports which one
' was clicked through CustomResult. The constructor sets the title, message and captions, hides
' unused buttons and grows the height for longer messages. Each click handler either prints the
' form or records its Result and closes the form.
Imports TELTANORSystem.TELTANORNetBase
Public Class frmCustomMessage
    ''' <summary>
    ''' Until a button records a choice this holds 0, which matches no Result member, so closing the
    ''' form another way leaves an unmatched value.
    ''' </summary>
    Private holdSelected As Result
    Private booPrintBtn As Boolean

    Property CustomResult() As Result
        Get
            Return holdSelected
        End Get
        Set(ByVal Value As Result)
            holdSelected = Value
        End Set
    End Property

    Private Sub btnCustom1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustom1.Click
        ' A caption containing "Print" prints only when printing was enabled; the form then stays
        ' open and CustomResult is unchanged.
        If booPrintBtn = True AndAlso InStr(btnCustom1.Text, "Print") > 0 Then
            TELTANORFormPrinter.PrintForm(Me, True, True)
            Return
        End If
        CustomResult = Result.Button1
        Me.Close()
    End Sub
    Private Sub btnCustom2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustom2.Click
        If booPrintBtn = True AndAlso InStr(btnCustom2.Text, "Print") > 0 Then
            TELTANORFormPrinter.PrintForm(Me, True, True)
            Return
        End If
        CustomResult = Result.Button2
        Me.Close()
    End Sub
    Private Sub btnCustom3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustom3.Click
        If booPrintBtn = True AndAlso InStr(btnCustom3.Text, "Print") > 0 Then
            TELTANORFormPrinter.PrintForm(Me, True, True)
            Return
        End If
        CustomResult = Result.Button3
        Me.Close()
    End Sub

    Public Enum Result
        Button1 = 1
        Button2 = 2
        Button3 = 3
    End Enum

    Public Sub New(ByVal strFormName As String, ByVal strMessage As String, ByVal strButton1 As String, ByVal strButton2 As String, ByVal strButton3 As String, Optional ByVal intNumButtons As Integer = 3, Optional ByVal intNumberofLines As Integer = 0, Optional ByVal booLeftAlign As Boolean = False, Optional ByVal booPrintButton As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERSONNEL24")
        Text = strFormName
        lblMessage.Text = strMessage
        If booLeftAlign = True Then
            lblMessage.TextAlign = ContentAlignment.TopLeft
        End If
        btnCustom1.Text = strButton1
        btnCustom2.Text = strButton2
        btnCustom3.Text = strButton3
        booPrintBtn = booPrintButton
        ' Values of 3 or more show all three buttons; 0 or negative values match no case below, so
        ' all three also stay visible.
        If intNumButtons < 3 Then
            Select Case intNumButtons
                Case 1
                    btnCustom1.Left = 287
                    btnCustom2.Enabled = False
                    btnCustom2.Visible = False
                    btnCustom3.Enabled = False
                    btnCustom3.Visible = False
                Case 2
                    btnCustom1.Left = 73
                    btnCustom2.Left = 219
                    btnCustom3.Enabled = False
                    btnCustom3.Visible = False
            End Select
        End If
        ' For example, 5 lines add (5 - 3) * 22 = 44 pixels, while 3 or fewer keep the designer
        ' height.
        If intNumberofLines > 3 Then Height = Height + (intNumberofLines - 3) * 22
        ' Set after the height change so the user cannot resize the dialog below its computed
        ' size.
        Me.MinimumSize = New Size(Width, Height)

    End Sub

End Class
