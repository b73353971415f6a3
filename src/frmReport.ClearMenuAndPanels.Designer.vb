Imports QSSNETBase

Partial Class frmReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListPayrollsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txtfocusdummy As TextBox
    Friend WithEvents tsddClear As ToolStripDropDownButton
    Friend WithEvents mnuClearMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearBenefits As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearOtherAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearOtherSSN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearOtherAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearTab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearBenefits As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearOtherAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearOtherSSN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearOtherAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClearReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearReports As System.Windows.Forms.ToolStripMenuItem

    Friend ReadOnly Property CRD005 As ucCRD005
        Get
            If _CRD005 Is Nothing Then _CRD005 = New ucCRD005
            Return _CRD005
        End Get
    End Property

    Friend ReadOnly Property PAY9SB As ucPAY9SB
        Get
            If _PAY9SB Is Nothing Then _PAY9SB = New ucPAY9SB
            Return _PAY9SB
        End Get
    End Property

    Friend ReadOnly Property SMFBMR As ucSMFBMR
        Get
            If _SMFBMR Is Nothing Then _SMFBMR = New ucSMFBMR
            Return _SMFBMR
        End Get
    End Property

    Friend ReadOnly Property PYB000 As ucPYB000
        Get
            If _PYB000 Is Nothing Then _PYB000 = New ucPYB000
            Return _PYB000
        End Get
    End Property

    Friend ReadOnly Property PAY802 As ucPAY802
        Get
            If _PAY802 Is Nothing Then _PAY802 = New ucPAY802
            Return _PAY802
        End Get
    End Property

    Friend ReadOnly Property PYB400 As ucPYB400
        Get
            If _PYB400 Is Nothing Then _PYB400 = New ucPYB400
            Return _PYB400
        End Get
    End Property

    Friend ReadOnly Property PYB010 As ucPYB010
        Get
            If _PYB010 Is Nothing Then _PYB010 = New ucPYB010
            Return _PYB010
        End Get
    End Property

    Friend ReadOnly Property PYB200 As ucPYB200
        Get
            If _PYB200 Is Nothing Then _PYB200 = New ucPYB200
            Return _PYB200
        End Get
    End Property

    Friend ReadOnly Property PTA200 As ucPTA200
        Get
            If _PTA200 Is Nothing Then _PTA200 = New ucPTA200
            Return _PTA200
        End Get
    End Property

    Friend ReadOnly Property PTA210 As ucPTA210
        Get
            If _PTA210 Is Nothing Then _PTA210 = New ucPTA210
            Return _PTA210
        End Get
    End Property

    Friend ReadOnly Property PTA400 As ucPTA400
        Get
            If _PTA400 Is Nothing Then _PTA400 = New ucPTA400
            Return _PTA400
        End Get
    End Property

    Friend ReadOnly Property PTA910 As ucPTA910
        Get
            If _PTA910 Is Nothing Then _PTA910 = New ucPTA910
            Return _PTA910
        End Get
    End Property

    Friend ReadOnly Property XPIR10 As ucXPIR10
        Get
            If _XPIR10 Is Nothing Then _XPIR10 = New ucXPIR10
            Return _XPIR10
        End Get
    End Property

    Friend ReadOnly Property XPI200 As ucXPI200
        Get
            If _XPI200 Is Nothing Then _XPI200 = New ucXPI200
            Return _XPI200
        End Get
    End Property

    Friend ReadOnly Property XPI410 As ucXPI410
        Get
            If _XPI410 Is Nothing Then _XPI410 = New ucXPI410
            Return _XPI410
        End Get
    End Property

    Friend ReadOnly Property BEN310 As ucBEN310
        Get
            If _BEN310 Is Nothing Then _BEN310 = New ucBEN310
            Return _BEN310
        End Get
    End Property

    Friend ReadOnly Property PERCECN As ucPERCECN
        Get
            If _PERCECN Is Nothing Then _PERCECN = New ucPERCECN
            Return _PERCECN
        End Get
    End Property

    Friend ReadOnly Property PPR901 As ucPPR901
        Get
            If _PPR901 Is Nothing Then _PPR901 = New ucPPR901
            Return _PPR901
        End Get
    End Property

    Friend ReadOnly Property PAY698 As ucPAY698
        Get
            If _PAY698 Is Nothing Then _PAY698 = New ucPAY698
            Return _PAY698
        End Get
    End Property

    Friend ReadOnly Property PAF500 As ucPAF500
        Get
            If _PAF500 Is Nothing Then _PAF500 = New ucPAF500
            Return _PAF500
        End Get
    End Property

    Friend ReadOnly Property PAF510 As ucPAF510
        Get
            If _PAF510 Is Nothing Then _PAF510 = New ucPAF510
            Return _PAF510
        End Get
    End Property

    Friend ReadOnly Property SBFDTR As ucSBFDTR
        Get
            If _SBFDTR Is Nothing Then _SBFDTR = New ucSBFDTR
            Return _SBFDTR
        End Get
    End Property

    Friend ReadOnly Property SBFUPL As ucSBFUPL
        Get
            If _SBFUPL Is Nothing Then _SBFUPL = New ucSBFUPL
            Return _SBFUPL
        End Get
    End Property
    Friend ReadOnly Property PAYGCCSC As ucPAYGCCSC
        Get
            If _PAYGCCSC Is Nothing Then _PAYGCCSC = New ucPAYGCCSC
            Return _PAYGCCSC
        End Get
    End Property
    Friend ReadOnly Property PAYGCC As ucPAYGCC
        Get
            If _PAYGCC Is Nothing Then _PAYGCC = New ucPAYGCC
            Return _PAYGCC
        End Get
    End Property
    Friend ReadOnly Property BMGAFI As ucBMGAMFidelity
        Get
            If _BMGAFI Is Nothing Then _BMGAFI = New ucBMGAMFidelity
            Return _BMGAFI
        End Get
    End Property

    Friend ReadOnly Property DED622 As ucDED622
        Get
            If _DED622 Is Nothing Then _DED622 = New ucDED622
            Return _DED622
        End Get
    End Property
End Class
