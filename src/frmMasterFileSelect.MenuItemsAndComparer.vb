' Partial form code that wires the toolbar menu items to closing, submitting, clearing, alphabetic
' sorting and printing, and records the calling form, master-file type and district at
' construction. The master-file type stored by the constructor is also read by the nested
' comparer, which sorts list entries by the text after a fixed-width prefix whose width depends on
' that type. The nested class reads the type without an instance reference, so the type is shared.
' Every comparer therefore follows the most recently constructed form's type.
Imports System.Threading.Thread

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.BusinessObjects
Imports TELTANORSystem.GUI.Printing

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the upper bound as 20 gives 21 slots, indexed 0 through 20, in both this array and
    ''' the next.
    ''' </summary>
    Private arrayEntryFound() As Boolean = New Boolean(20) {}
    Private arrayEntryValue() As String = New String(20) {}
    Private _IsSearching As Boolean = False
    Private _intcount As Integer = 20
    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in the form can attach to the callback
    ''' object's events.
    ''' </summary>
    Private WithEvents _XDSCB As New MyXDSCallBack

#Region "Property Delegate"
    Public Delegate Sub ReturnDataEventHandler(ByVal s() As String)

    ''' <summary>
    ''' Both parameters are ByRef, so a handler can replace the array itself and report back how
    ''' many entries it filled.
    ''' </summary>
    Public Delegate Sub SetupDataEventHandler(ByRef s() As String, ByRef itemCount As Integer)

#End Region

    ''' <summary>
    ''' Copies up to length characters of the list's first item into the target box. For example,
    ''' item "ABCDE" with length 3 gives "ABC", and a shorter item is copied whole. An empty list
    ''' makes Items(0) throw, and the catch leaves the box blank.
    ''' </summary>
    Private Sub FillBox(ByVal target As TELTANORTextBox, ByVal listB As ListBox, ByVal length As Int32)
        Try
            target.Text = Mid$(listB.Items(0).ToString(), 1, length)
        Catch Ex As Exception
            target.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Does the same as FillBox for a standard TextBox instead of the custom text box type.
    ''' </summary>
    Private Sub FillBoxWin(ByVal target As TextBox, ByVal listB As ListBox, ByVal length As Int32)
        Try
            target.Text = Mid$(listB.Items(0).ToString(), 1, length)
        Catch Ex As Exception
            target.Text = ""
        End Try
    End Sub

    Private Sub tlStrpMnItmClose_Click(ByVal sender As System.Object,
                                       ByVal e As System.EventArgs) Handles tlStrpMnItmClose.Click

        Me.Close()

    End Sub

    Private Sub tlStrpMnItmReturn_Click(ByVal sender As System.Object,
                                        ByVal e As System.EventArgs) Handles tlStrpMnItmReturn.Click

        ' The Return menu item hands the current selection back through Submit.
        Submit()

    End Sub

    Private Sub tlStrpMnItmClear_Click(ByVal sender As System.Object,
                                       ByVal e As System.EventArgs) Handles tlStrpMnItmClear.Click

        ClearTo()

    End Sub

    Private Sub tlStrpMnItmSortByAlpha_Click(ByVal sender As System.Object,
                                             ByVal e As System.EventArgs) Handles tlStrpMnItmSortByAlpha.Click

        ' Re-sorts the list alphabetically rather than in its loaded order.
        SortByAlpha()
    End Sub

    Private Sub tlStrpMnItmPrtScreen_Click(ByVal sender As System.Object,
                                           ByVal e As System.EventArgs) Handles tlStrpMnItmPrtScreen.Click

        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    ''' <summary>
    ''' For forms that inherit this form, construct this way:
    ''' Me.MdiParent = MDIParent1
    ''' MyBase.New(callingForm, masterfileType)
    ''' </summary>
    Public Sub New(ByVal CallingForm As String, ByVal MFType As String, Optional ByVal dist As String = "")
        InitializeComponent()

        ' These values must be set before the list is loaded or sorted, because the comparer picks
        ' its prefix width from strMFType.
        Me.strCallingForm = CallingForm
        strMFType = MFType
        Me.strDistrict = dist

        ' Runs after InitializeComponent because the status strip manager is built around this
        ' form and its existing controls.
        SetUpStatusStrips()

    End Sub

    ''' <summary>
    ''' Set up the print, close, and help status strips
    ''' </summary>
    Private Sub SetUpStatusStrips()

        'Set instance of Status Strip Manager:
        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)

        'Set Status Strips:
        _SSManager.SetUpStatusStrips(True, True, True, False, _
        False, True, True, True, True, _
        TELTANORStatusStripMode.DataFormStandard, DATA_FORM_MODE.READ_ONLY)

    End Sub

    ''' <summary>
    ''' Orders list entries by their text after a leading code column, so an entry's code does not
    ''' affect where it sorts.
    ''' </summary>
    Public Class MasterFileDescComparer
        Implements System.Collections.IComparer
        ''' <summary>
        ''' Both arguments are converted with CStr, so each entry must be string-convertible and at
        ''' least as long as the prefix width, or Substring throws.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            ' Any type not named below keeps 0, so the whole entry is compared, the same as the
            ' explicit "pay group" case.
            Dim startWith As Integer = 0

            ' Each type maps to the width of its code column plus separator: 3, 5, 7, 9 or 11
            ' characters. The labels must match exactly, including their existing capitalisation
            ' such as "Emp Type" and "Sta Ded".
            Select Case strMFType
                Case "pay type"
                    startWith = 7
                Case "control group"
                    startWith = 7
                Case "pay location"
                    startWith = 7
                Case "plan code"
                    startWith = 7
                Case "level code"
                    startWith = 7
                Case "plan range"
                    startWith = 7
                Case "package level code"
                    startWith = 7
                Case "plan code from"
                    startWith = 7
                Case "plan code new"
                    startWith = 7
                Case "plan code add"
                    startWith = 7
                Case "paf actions"
                    startWith = 7
                Case "work calendar"
                    startWith = 7
                Case "pay type2"
                    startWith = 7
                Case "job category"
                    startWith = 7
                Case "deductions"
                    startWith = 7
                Case "deduction range"
                    startWith = 7
                Case "pay type exclude"
                    startWith = 7
                Case "field"
                    startWith = 3
                Case "sort"
                    startWith = 3
                Case "system id"
                    startWith = 3
                Case "pay code"
                    startWith = 5
                Case "Emp Type"
                    startWith = 5
                Case "bargaining unit"
                    startWith = 5
                Case "ret system"
                    startWith = 5
                Case "comment type"
                    startWith = 5
                Case "report code"
                    startWith = 5
                Case "package code"
                    startWith = 5
                Case "benefit status"
                    startWith = 5
                Case "dependent code"
                    startWith = 5
                Case "salary schedule"
                    startWith = 5
                Case "pay line 1"
                    startWith = 5
                Case "pay line 2"
                    startWith = 5
                Case "pay line 3"
                    startWith = 5
                Case "selections"
                    startWith = 5
                Case "contract type"
                    startWith = 5
                Case "absence reason"
                    startWith = 5
                Case "leave group"
                    startWith = 5
                Case "vd class"
                    startWith = 5
                Case "absence reason main"
                    startWith = 5
                Case "screen"
                    startWith = 5
                Case "tran code"
                    startWith = 5
                Case "batch"
                    startWith = 5
                Case "pay schedule"
                    startWith = 9
                Case "Sta Ded"
                    startWith = 9
                Case "job code"
                    startWith = 9
                Case "pay schedule2"
                    startWith = 9
                Case "Sta Ded2"
                    startWith = 9
                Case "format"
                    startWith = 9
                Case "format copy"
                    startWith = 9
                Case "positions"
                    startWith = 9
                Case "benefit class"
                    startWith = 9
                Case "bonus code"
                    startWith = 9
                Case "rule set"
                    startWith = 9
                Case "job code from"
                    startWith = 9
                Case "job code to"
                    startWith = 9
                Case "pay name"
                    startWith = 9
                Case "pay group"
                    startWith = 0
                Case "preset"
                    startWith = 11
                Case "program"
                    startWith = 11
            End Select

            ' Substring skips the first startWith characters and keeps the rest. For example, with
            ' startWith 5, "AB12 Widget" becomes "Widget". An entry shorter than startWith gives a
            ' negative length and throws.
            Dim x2 As String = CStr(x).ToString.Substring(startWith, (CStr(x).ToString.Length - startWith))
            Dim y2 As String = CStr(y).ToString.Substring(startWith, (CStr(y).ToString.Length - startWith))

            ' String operators follow the file's Option Compare setting. Two entries with
            ' identical descriptions return 0 even when their codes differ, so their relative
            ' order after sorting is not fixed.
            If (x2 < y2) Then
                Return -1
            ElseIf (x2 > y2) Then
                Return 1
            Else
                Return 0
            End If
        End Function
    End Class
End Class
