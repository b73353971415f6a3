Partial Class ucVLD011
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents QssLabel36 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel37 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtDedProcTo As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtDedProcFrom As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtBxRpTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel35 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel34 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel33 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel32 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel31 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYearB As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMoB As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycleB As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel30 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear0 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo0 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle0 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel29 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel28 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCycle4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel27 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtMo6 As QSSSystem.GUI.Controls.QSSTextBox

End Class
