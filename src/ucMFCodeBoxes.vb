Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' The code pickers of one shape: a caption, up to 10 (or 20, in two rows) boxes for codes of
''' one length, and a button that opens the master file selector on them. Each ucMF control of
''' that shape names its code length, caption and selector type, and hands itself to the
''' selector.
''' </summary>
Public Class ucMFCodeBoxes
    Inherits System.Windows.Forms.UserControl

    Private ReadOnly _MaxBoxes As Integer
    Private ReadOnly _CodeLength As Integer
    Private ReadOnly _SelectorType As String
    Private _Count As Integer
    Private WithEvents _SelectorForm As frmMasterFileSelect
    Friend lblEmployer As System.Windows.Forms.Label
    Friend WithEvents btnPayCodeSelections As System.Windows.Forms.Button
    Friend qtbCode1, qtbCode2, qtbCode3, qtbCode4, qtbCode5, qtbCode6, qtbCode7, qtbCode8, qtbCode9, qtbCode10 As TELTANORTextBox
    Friend qtbCode11, qtbCode12, qtbCode13, qtbCode14, qtbCode15, qtbCode16, qtbCode17, qtbCode18, qtbCode19, qtbCode20 As TELTANORTextBox

    ''' <summary>
    ''' Lays the control out as the designer did: the button, the caption, then the boxes, each
    ''' as wide as its code (21 pixels at the least) and 9 apart, ten to a row.
    ''' </summary>
    Protected Sub New(ByVal codeLength As Integer, ByVal caption As String, ByVal selectorType As String, Optional ByVal boxes As Integer = 10)
        _MaxBoxes = boxes
        _Count = boxes
        _CodeLength = codeLength
        _SelectorType = selectorType
        Dim boxWidth As Integer = Math.Max(21, 7 * codeLength + 7)

        Me.SuspendLayout()
        For i As Integer = _MaxBoxes To 1 Step -1
            Dim box As New TELTANORTextBox()
            box.Location = New System.Drawing.Point(116 + ((i - 1) Mod 10) * (boxWidth + 9), 4 + ((i - 1) \ 10) * 26)
            box.MaxLength = codeLength
            box.Name = "qtbCode" & i.ToString
            box.Size = New System.Drawing.Size(boxWidth, 20)
            box.TabIndex = i
            AddHandler box.Enter, AddressOf TextBox_Enter
            Me.Controls.Add(box)
        Next
        btnPayCodeSelections = New System.Windows.Forms.Button()
        btnPayCodeSelections.Location = New System.Drawing.Point(1, 0)
        btnPayCodeSelections.Name = "btnPayCodeSelections"
        btnPayCodeSelections.Size = New System.Drawing.Size(26, 26)
        btnPayCodeSelections.TabIndex = 0
        btnPayCodeSelections.UseVisualStyleBackColor = True
        Me.Controls.Add(btnPayCodeSelections)
        lblEmployer = New System.Windows.Forms.Label()
        lblEmployer.Location = New System.Drawing.Point(28, 7)
        lblEmployer.Name = "lblEmployer"
        lblEmployer.Size = New System.Drawing.Size(84, 13)
        lblEmployer.TabIndex = _MaxBoxes + 1
        lblEmployer.Text = caption
        lblEmployer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Controls.Add(lblEmployer)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Size = New System.Drawing.Size(CodeBox(10).Right + 1, 26 + 28 * ((_MaxBoxes - 1) \ 10))
        Me.ResumeLayout(False)

        ' The program also reads the boxes by their names.
        qtbCode1 = CodeBox(1) : qtbCode2 = CodeBox(2) : qtbCode3 = CodeBox(3) : qtbCode4 = CodeBox(4) : qtbCode5 = CodeBox(5)
        qtbCode6 = CodeBox(6) : qtbCode7 = CodeBox(7) : qtbCode8 = CodeBox(8) : qtbCode9 = CodeBox(9) : qtbCode10 = CodeBox(10)
        If _MaxBoxes > 10 Then
            qtbCode11 = CodeBox(11) : qtbCode12 = CodeBox(12) : qtbCode13 = CodeBox(13) : qtbCode14 = CodeBox(14) : qtbCode15 = CodeBox(15)
            qtbCode16 = CodeBox(16) : qtbCode17 = CodeBox(17) : qtbCode18 = CodeBox(18) : qtbCode19 = CodeBox(19) : qtbCode20 = CodeBox(20)
        End If

        ClearField()
    End Sub

    ''' <summary>
    ''' The number of boxes shown, 1 to 10 (or 20); any other value shows all of them. Hidden boxes are
    ''' still cleared and filled by ClearField and SetValues.
    ''' </summary>
    <System.ComponentModel.Browsable(True),
        System.ComponentModel.Category("Custom"),
        System.ComponentModel.DefaultValue(10)>
    Public Property Count() As Integer
        Get
            Return _Count
        End Get
        Set(ByVal value As Integer)
            If value <= 0 OrElse value > _MaxBoxes Then value = _MaxBoxes
            _Count = value

            Dim rightEdge As Integer = 0
            For i As Integer = 1 To _MaxBoxes
                Dim shown As Boolean = (i <= _Count)
                CodeBox(i).Visible = shown
                If shown Then rightEdge = Math.Max(rightEdge, CodeBox(i).Right)
            Next
            Me.Width = rightEdge + 1
        End Set
    End Property

    ''' <summary>
    ''' The caption shown before the boxes.
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.Category("Custom")>
    Public Property lblEmp() As String
        Get
            Return lblEmployer.Text
        End Get
        Set(ByVal value As String)
            lblEmployer.Text = value
        End Set
    End Property

    Protected Function CodeBox(ByVal i As Integer) As TELTANORTextBox
        Return CType(Me.Controls("qtbCode" & i.ToString), TELTANORTextBox)
    End Function

    Public Sub ClearField()
        For i As Integer = 1 To _MaxBoxes
            CodeBox(i).Clear()
        Next
    End Sub

    ''' <summary>
    ''' Empties every box, then fills them in order from box 1; entries past the last box are
    ''' skipped.
    ''' </summary>
    Public Sub SetValues(ByVal values() As String)
        ClearField()
        If values Is Nothing Then Exit Sub

        For i As Integer = 1 To Math.Min(values.Length, _MaxBoxes)
            CodeBox(i).Text = values(i - 1)
        Next
    End Sub

    ''' <summary>
    ''' The codes of the first Count boxes; with padvalues each is padded with blanks to the code
    ''' length, so a blank box gives as many blanks as a code has characters.
    ''' </summary>
    Public Function GetValues(Optional ByVal padvalues As Boolean = True) As String()
        Dim values(Count - 1) As String

        For i As Integer = 1 To Count
            values(i - 1) = If(padvalues, CodeBox(i).Text.PadRight(_CodeLength), CodeBox(i).Text)
        Next
        Return values
    End Function

    ''' <summary>
    ''' The codes of the first Count boxes, each padded to the code length, as one string.
    ''' </summary>
    Public Function GetValuesString(Optional ByVal padvalues As Boolean = True) As String
        Return String.Concat(GetValues(padvalues))
    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Selecting all means typing overwrites the whole code.
        CType(sender, TELTANORTextBox).SelectAll()
    End Sub

    Private Sub _SelectorForm_ReturnData(ByVal s() As String) Handles _SelectorForm.ReturnData
        If s Is Nothing Then Exit Sub

        ' Boxes past the end of s keep their text.
        For i As Integer = 1 To Math.Min(s.Length, _MaxBoxes)
            CodeBox(i).Text = s(i - 1)
        Next
    End Sub

    Private Sub _SelectorForm_SetupData(ByRef s() As String, ByRef itemCount As Integer) Handles _SelectorForm.SetupData
        ' The picker starts from the shown boxes only.
        s = GetValues(False)
        itemCount = Count
    End Sub

    Private Sub ucMFCodeBoxes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnPayCodeSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            ' The caption is cleared so only the icon shows. If the icon cannot be loaded, the
            ' button is left as designed.
            btnPayCodeSelections.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>Sets the selector's field for this kind of control to this control.</summary>
    Protected Overridable Sub JoinSelector(ByVal selector As frmMasterFileSelect)
    End Sub

    Private Sub btnPayCodeSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayCodeSelections.Click
        Try
            ' The picker lists the codes of the user's district and writes the chosen ones into
            ' this control's boxes through the selector's field for it. It is modeless, so this
            ' returns at once.
            _SelectorForm = New frmMasterFileSelect("user control", _SelectorType, TELTANORClass.UserDiNo.PadLeft(3, "0"c))
            _SelectorForm._frmReport = frmReport
            JoinSelector(_SelectorForm)
            _SelectorForm.Show()
        Catch ex As Exception

        End Try
    End Sub
End Class
