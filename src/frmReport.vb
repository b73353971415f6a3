' Holds one part of a Windows Forms form: its Dispose override and the fields it declares.
' Disposal frees the designer's component container and then always runs the base form's cleanup.
' The other fields hold state for the form, and many of them are Shared, so every open instance of
' frmReport sees the same values. A large region declares fields typed as user controls, and these
' stay Nothing until other code assigns them.
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports TELTANORSystem.TELTANORNetShared.ShrdVars
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose runs even if disposing the components
        ' throws, so the form's own handle and resources are still released.
        Try
            ' The components container is disposed only on an explicit Dispose call, when
            ' disposing is True. It is skipped when the container is Nothing, which happens if the
            ' designer never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Shared, so a value set from any instance, or without one, is the same value for all
    ''' instances.
    ''' </summary>
    Public Shared selTree As String
    Private usersecPRD010 As String
    Private usersecPAYEIS As String
    ''' <summary>
    ''' A Dim at class level is Private by default.
    ''' </summary>
    Dim c As Integer
    ''' <summary>
    ''' Declared without a size, so the array is Nothing until something assigns it. snapshotSize is
    ''' kept as a separate field and is not tied to the array's length.
    ''' </summary>
    Friend snapshotFile() As String
    Friend snapshotSize As Integer
    ''' <summary>
    ''' The stored location is kept as text, so it has to be converted before it can be used as a
    ''' coordinate.
    ''' </summary>
    Private Shared FormLocationX As String
    Private Shared FormLocationY As String
    ''' <summary>
    ''' Stays Nothing until it is assigned, so any use before that throws a NullReferenceException.
    ''' </summary>
    Private _SSManager As TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager

    Friend errorMsg As String

    ''' <summary>
    ''' These flags are Shared, so their values carry over from one instance of the form to the
    ''' next.
    ''' </summary>
    Private Shared booFoundSSN As Boolean
    Private Shared booValidCTCFile As Boolean

    Private Shared booValidFile As Boolean

    Private intJobScriptEntries As Integer
    Private booFilesInvalid As Boolean
    Private booPayrollInvalid As Boolean
    Private holdfiles() As String
    Private filesnotfound() As String
    Private booOptionSelected As Boolean

    ''' <summary>
    ''' Initialized to False and shared by all instances.
    ''' </summary>
    Private Shared _IsSearching As Boolean = False
    Private Shared _IsProcessing As Boolean = False
    ''' <summary>
    ''' The default size is held as the strings "906" and "788", so code that reads it must parse
    ''' them into numbers.
    ''' </summary>
    Private Shared FormWidth As String = "906"
    Private Shared FormHeight As String = "788"

#Region "Controls"
    Friend UcABT4001 As ucABT400
    Friend ABT500 As ucABT500
    Friend ABT600 As ucABT600
    Friend ABT650 As ucABT650
    Friend ABT660 As ucABT660
    Friend ABT920 As ucABT920
    Friend ABT930 As ucABT930
    Friend ABT998 As ucABT998
    Friend ABT990 As ucABT990
    Friend ABT910 As ucABT910
    Friend BENSUB As ucBENSUB
    ''' <summary>
    ''' PAYSUB1, PAY500, PAYSHC and PAYSLP are four separate fields of the same ucPaysub type, and
    ''' PYRREQ and BNRREQ both use ucReprint.
    ''' </summary>
    Friend PAYSUB1 As ucPaysub
    Friend PAY500 As ucPaysub
    Friend PAYSHC As ucPaysub
    Friend PYRREQ As ucReprint
    Friend BNRREQ As ucReprint
    Friend PAYSLP As ucPaysub
    Friend BM0200 As uctBM0200
    Friend BM0210 As ucBM0210
    Friend BM0220 As ucBM0220
    Friend BM0230 As ucBM0230
    Friend BM0240 As ucBM0240
    Friend BM0250 As ucBM0250
    Friend BM0260 As ucBM0260
    Friend BM0270 As ucBM0270
    Friend BM0400 As ucBM0400
    Friend BM0410 As ucBM0410
    Friend BM0800 As ucBM0800
    Friend BM0810 As ucBM0810
    Friend BM0820 As ucBM0820
    Friend BM0830 As ucBM0830
    Friend BM0850 As ucBM0850
    Friend BM0900 As ucBM0900
    Friend BM0920 As ucBM0920
    Friend BMI010 As ucBMI010
    Friend BMI020 As ucBMI020
    Friend BMI100 As ucBMI100
    Friend CEAMAS As ucCEAMAS
    Friend CVRP20 As ucCVRP20
    Friend PAYCCD As ucPAYCCD
    Friend PECLML As ucPECLML
    Friend PY1011 As ucPY1011
    Friend PSN030 As ucPSN030
    Friend PPS810 As ucPPS810
    Friend PPTERM As ucPPTERM
    Friend SEN100 As UcSEN100
    Friend PAYUIL As ucPAYUIL
    Friend DED580 As ucDED580
    Friend DED620 As ucDED620
    Friend DED700 As ucDED700
    Friend DEDCSB As ucDEDCSB
    Friend DEDCSD As ucDEDCSD
    Friend DE6SUB As ucDE6SUB
    Friend DE9PRE As ucDE9PRE
    Friend CRDCAI As ucCRDCAI
    Friend PAYHEAMR As ucPAYHEAMR
    Friend JH0100 As ucJH0100
    Friend JH0200 As ucJH0200
    Friend JH0900 As ucJH0900
    Friend PAF100 As ucPAF100
    Friend PAF300 As ucpaf300
    Friend PAF305 As ucPAF305
    Friend PAT100 As ucPAT100
    Friend PAT200 As ucPAT200
    Friend PAT300 As ucPAT300
    Friend PAT400 As ucPAT400
    Friend PAT500 As ucPAT500
    Friend PAT510 As ucPAT510
    Friend PAT520 As ucPAT520
    Friend PL0600 As ucPL0600
    Friend PYREPT As ucPYREPT
    Friend PAY021 As ucPay021
    Friend PAY328 As ucPAY328
    Friend PAY329 As ucPAY329
    Friend PAY800 As ucPAY800
    Friend PAY830 As ucPay830
    Friend PAY832 As ucPAY832
    Friend PAY833 As ucPAY833
    Friend PAY835 As ucPAY835
    Friend PAY836 As ucPAY836
    Friend PAY910 As ucPAY910
    Friend PCN300 As ucPCN300
    Friend PCN510 As ucPCN510
    Friend PCN610 As ucPCN610
    Friend PCN900 As ucPCN900
    Friend PCN300EG As ucPCN300EG
    Friend PCN510EG As ucPCN510EG
    Friend PCN610EG As ucPCN610EG
    Friend PCN900EG As ucPCN900EG
    Friend PDR100 As ucPDR100
    Friend PRTSUB As ucPRTSUB
    Friend VLD010 As ucVLD010
    Friend VLD011 As ucVLD011
    Friend VLD015 As ucVLD015
    Friend CRD132XD As ucCRD132xd
    Friend PYXRETYM As ucPYXRETYM
    Friend PYCFTD As ucPYCFTD
    Friend PAY580 As ucPAY580
    Friend PYC010 As ucPYC010
    Friend PYCSUB As ucPYCSUB
    Friend PRD100 As ucPRD100
    Friend PE0910 As ucPE0910
    Friend APY330 As ucAPY330
    Friend PAY652 As ucPAY652
    Friend PL0620 As ucPL0620
    Friend ABTI10 As ucABTI10
    Friend ABTI20 As ucABTI20
    Friend ACA100 As ucACA100
    Friend ACA200 As ucACA200
    Friend SEN200 As ucSEN200
    Friend PER770 As ucPER770
    Friend SMF100 As ucSMF100
    Friend SMLOAD As ucSMLOAD
    ''' <summary>
    ''' An upper bound of 1 gives two elements, at indices 0 and 1. Both start as Nothing and are
    ''' shared by every instance of the form.
    ''' </summary>
    Public Shared holdJobScript(1) As String

#End Region


End Class
