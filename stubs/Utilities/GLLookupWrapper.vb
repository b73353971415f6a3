' Stands in for the maker's separate GL account lookup: a plain window listing the back end's GL
' accounts (data/GL.ACCOUNT.tsv: Dist, Year, Account, Title) of the user's district and year; the
' account picked (double-click or Select) becomes AccountReturned, which the callers poll.

Namespace TELTANORSystem.TELTANORNetBase

    ''' <summary>A class with shared members (not a Module: UserSite would clash with TELTANORClass).</summary>
    Public Class GLLookupWrapper
        Public Shared UserDI As String
        Public Shared UserYR As String
        Public Shared UserSite As String
        Public Shared SessionID As String
        Public Shared DataName As String
        Public Shared DontReturnAcct As Boolean

        Private Shared _account As String = ""
        Private Shared _window As Form

        ''' <summary>The account picked in the window; "" until one is.</summary>
        Public Shared ReadOnly Property AccountReturned As String
            Get
                SyncLock GetType(GLLookupWrapper)
                    Return _account
                End SyncLock
            End Get
        End Property

        ''' <summary>0 when a lookup can start; 1 while the lookup window is still open.</summary>
        Public Shared Function InitLookup() As Integer
            If _window IsNot Nothing AndAlso Not _window.IsDisposed Then Return 1
            SetAccount("")
            Return 0
        End Function

        ''' <summary>Opens the lookup window (modeless) over the owner.</summary>
        Public Shared Sub ShowLookUp(ByVal owner As IWin32Window)
            Dim list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False}
            list.Columns.Add("Account", 180)
            list.Columns.Add("Title", 300)
            For Each row As Dictionary(Of String, String) In StandIn.BackEnd.Table("GL.ACCOUNT")
                If Val(row("Dist")) = Val(UserDI) AndAlso Val(row("Year")) = Val(UserYR) Then
                    list.Items.Add(New ListViewItem(New String() {row("Account"), row("Title")}))
                End If
            Next
            Dim pick As New Button With {.Text = "Select", .Dock = DockStyle.Bottom}
            _window = New Form With {.Text = "GL Account Lookup - " & UserDI & "/" & UserYR, .Width = 520, .Height = 400, .StartPosition = FormStartPosition.CenterScreen}
            _window.Controls.Add(list)
            _window.Controls.Add(pick)
            Dim choose As EventHandler = Sub(s, e)
                                             If list.SelectedItems.Count = 0 Then Exit Sub
                                             If Not DontReturnAcct Then SetAccount(list.SelectedItems(0).Text)
                                             _window.Close()
                                         End Sub
            AddHandler pick.Click, choose
            AddHandler list.DoubleClick, choose
            _window.Show(owner)
        End Sub

        Private Shared Sub SetAccount(ByVal account As String)
            SyncLock GetType(GLLookupWrapper)
                _account = account
            End SyncLock
        End Sub
    End Class

End Namespace

Namespace QSSSystem.QSSNetBase

    ''' <summary>The account lookup under its QSS name.</summary>
    Public Class GLLookupWrapper
        Inherits TELTANORSystem.TELTANORNetBase.GLLookupWrapper
    End Class

End Namespace
