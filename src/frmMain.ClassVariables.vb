' Declares the storage that frmMain keeps alongside its designer code: many Shared string arrays,
' per-instance Boolean flags, a constructor and a Dispose override. Because the arrays are Shared,
' every frmMain instance reads and writes the same copies. Each form object gets its own flags,
' and they start False. The constructor only calls InitializeComponent. Dispose releases the
' components container, then hands off to the base Form.
#Region "Imports statements"

Imports Microsoft.Win32
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Security.Permissions
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.NetShared
Imports TELTANORSystem.NetDatabases
Imports TELTANORSystem.NetRestClients

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Class Variables"

    ''' <summary>
    ''' VB array declarations give the upper bound, not the length, so data400(40) holds 41 strings
    ''' at indices 0 through 40. As a Shared field it exists once for the whole application domain,
    ''' and every element starts as Nothing.
    ''' </summary>
    Private Shared data400(40) As String
    Private Shared data920(40) As String
    Private Shared data910(40) As String
    Private Shared dataBensub(300) As String
    Private Shared dataPaysub1(300) As String
    Private Shared dataPayslp(300) As String
    ''' <summary>
    ''' A bound of 100 gives 101 slots, indices 0 to 100, so reading or writing index 101 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Shared dataPay500(100) As String
    Private Shared dataPayshc(300) As String
    Private Shared dataPyrreq(300) As String
    Private Shared dataBnrreq(300) As String
    Private Shared dataBm0200(300) As String
    Private Shared dataBm0210(300) As String
    Private Shared dataBm0220(300) As String
    Private Shared dataBm0230(300) As String
    Private Shared dataBm0240(300) As String
    Private Shared dataBm0250(300) As String
    Private Shared dataBm0260(300) As String
    Private Shared dataBm0270(300) As String
    Private Shared dataBm0800(300) As String
    Private Shared dataBm0810(300) As String
    Private Shared dataBm0820(300) As String
    Private Shared dataBm0830(300) As String
    Private Shared dataBm0850(300) As String
    Private Shared dataBm0900(300) As String
    Private Shared dataBm0920(300) As String
    Private Shared dataBmi010(300) As String
    Private Shared dataBmi020(300) As String
    Private Shared dataBmi100(300) As String
    Private Shared dataDe6sub(300) As String
    ''' <summary>
    ''' This is the largest array here: bound 500 gives 501 slots, indices 0 to 500.
    ''' </summary>
    Private Shared dataDEDCSB(500) As String
    Private Shared dataCRDCAI(100) As String
    Private Shared dataCRD132XD(300) As String
    Private Shared dataDEDCSD(300) As String
    Private Shared dataDED620(300) As String
    Private Shared dataPAF100(300) As String
    Private Shared dataPAF300(300) As String
    Private Shared dataPAF305(300) As String
    Private Shared dataPYREPT(300) As String
    Private Shared dataPAY328(300) As String
    Private Shared dataPAY329(300) As String
    Private Shared dataPay800(300) As String
    Private Shared dataPay830(300) As String
    Private Shared dataPay833(300) As String
    Private Shared dataPay835(300) As String
    Private Shared dataPay836(300) As String
    Private Shared dataPcn300(300) As String
    Private Shared dataPcn310(300) As String
    Private Shared dataPCN510(100) As String
    Private Shared dataPCN610(100) As String
    Private Shared dataPCN900(100) As String
    Private Shared dataVLD010(300) As String
    Private Shared dataVLD011(300) As String
    Private Shared dataVLD015(300) As String
    ''' <summary>
    ''' These Friend flags can be read or set by any code in the same assembly. Each form instance
    ''' has its own copies, and every one starts False because its initialiser runs at construction.
    ''' </summary>
    Friend saveClickBensub As Boolean = False
    Friend saveClickPaysub1 As Boolean = False
    Friend saveClickPayslp As Boolean = False
    Friend saveClickPay500 As Boolean = False
    Friend saveClickPayshc As Boolean = False
    Friend saveClickPyrreq As Boolean = False
    Friend saveClickBm0200 As Boolean = False
    Friend saveClickBm0210 As Boolean = False
    Friend saveClickBm0220 As Boolean = False
    Friend saveClickBm0230 As Boolean = False
    Friend saveClickBm0240 As Boolean = False
    Friend saveClickBm0250 As Boolean = False
    Friend saveClickBm0260 As Boolean = False
    Friend saveClickBm0270 As Boolean = False
    Friend saveClickBm0800 As Boolean = False
    Friend saveClickBm0810 As Boolean = False
    Friend saveClickBm0820 As Boolean = False
    Friend saveClickBm0830 As Boolean = False
    Friend saveClickBm0850 As Boolean = False
    Friend saveClickBm0900 As Boolean = False
    Friend saveClickBm0920 As Boolean = False
    Friend saveClickBmi010 As Boolean = False
    Friend saveClickBmi020 As Boolean = False
    Friend saveClickBmi100 As Boolean = False
    Friend saveClickDEDCSD As Boolean = False
    Friend saveClickDEDCSB As Boolean = False
    Friend saveClickCRDCAI As Boolean = False
    Friend saveClickCRD132XD As Boolean = False
    Friend saveClickDE6SUB As Boolean = False
    Friend saveClickDED620 As Boolean = False
    Friend saveClickPAF100 As Boolean = False
    Friend saveClickPAF300 As Boolean = False
    Friend saveClickPAF305 As Boolean = False
    Friend saveClickPYREPT As Boolean = False
    Friend saveClickPAY328 As Boolean = False
    Friend saveClickPAY329 As Boolean = False
    Friend saveClickPAY800 As Boolean = False
    Friend saveClickPAY836 As Boolean = False
    Friend saveClickPAY830 As Boolean = False
    Friend saveClickPAY833 As Boolean = False
    Friend saveClickPCN300 As Boolean = False
    Friend saveClickPCN510 As Boolean = False
    Friend saveClickPCN610 As Boolean = False
    Friend saveClickPCN900 As Boolean = False
    Friend saveClickVLD010 As Boolean = False
    Friend saveClickVLD011 As Boolean = False
    Friend saveClickVLD015 As Boolean = False
    ''' <summary>
    ''' Both flags start False for each new frmMain, and a second form would have its own copies,
    ''' unlike the Shared arrays above.
    ''' </summary>
    Friend retrieveClickPyrreq As Boolean = False
    Friend loadClick As Boolean = False

#End Region

    ''' <summary>
    ''' The Shared arrays are created before any instance is built. The instance flags are
    ''' initialised before this body runs, so both are ready when InitializeComponent executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False when called from finalisation,
        ' and only the True case touches other managed objects. The IsNot Nothing check covers a
        ' form whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both modes, so the Form's own cleanup is never skipped, even when
        ' there is nothing in components to release.
        MyBase.Dispose(disposing)
    End Sub

End Class
