' Exposes the control's text box fields and the dtDistrictExcl table as public read-write
' properties, so outside code can reach each box by group code and position. Every property name
' ends in a zero-based digit while its backing field ends in a one-based number, so the property
' index is one less than the field suffix. Four groups (CG, PC, PL, RS) hold five boxes indexed 0
' to 4, and two groups (PT, CT) hold ten boxes indexed 0 to 9. Getters hand back whatever
' reference the field holds at that moment and setters overwrite it. No property validates, copies
' or creates anything, and none shares state with another property.
Partial Public Class ucPaysub
    Inherits UserControl

    ''' <summary>
    ''' The property name adds a leading underscore to the field name dtDistrictExcl. The getter
    ''' returns the same DataTable object the field holds, not a copy, so rows added or removed
    ''' through the returned table are visible through the field as well.
    ''' </summary>
    Public Property _dtDistrictExcl() As DataTable
        Get
            Return dtDistrictExcl
        End Get
        Set(value As DataTable)
            ' No check is made on the incoming value, so assigning Nothing is accepted and the
            ' next read of _dtDistrictExcl returns Nothing.
            dtDistrictExcl = value
        End Set
    End Property

    ''' <summary>
    ''' First of the five CG boxes. The index is offset by one against the field name, so BxCG0 maps
    ''' to qtxtBoxCtrlGrp1 and BxCG4 maps to qtxtBoxCtrlGrp5; there is no BxCG5.
    ''' </summary>
    Public Property BxCG0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            ' The getter returns the live control instance, so setting Text or other members on
            ' the result acts directly on the box that qtxtBoxCtrlGrp1 refers to.
            Return qtxtBoxCtrlGrp1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            ' Only the field reference changes here; the box previously held is not disposed, and
            ' the new one is not placed on the control by this setter.
            qtxtBoxCtrlGrp1 = value
        End Set
    End Property

    Public Property BxCG1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp2 = value
        End Set
    End Property

    Public Property BxCG2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp3 = value
        End Set
    End Property

    Public Property BxCG3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp4 = value
        End Set
    End Property

    Public Property BxCG4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxCtrlGrp5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxCtrlGrp5 = value
        End Set
    End Property

    ''' <summary>
    ''' Pay code boxes follow the same five-slot layout as the CG group: BxPC0 through BxPC4 map to
    ''' qtxtBoxPayCode1 through qtxtBoxPayCode5.
    ''' </summary>
    Public Property BxPC0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode1 = value
        End Set
    End Property

    Public Property BxPC1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode2 = value
        End Set
    End Property

    Public Property BxPC2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode3 = value
        End Set
    End Property

    Public Property BxPC3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayCode4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode4 = value
        End Set
    End Property

    Public Property BxPC4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            ' BxPC4 is the highest index in this group; an index loop over the PC properties has
            ' to stop at 4 even though the field numbering stops at 5.
            Return qtxtBoxPayCode5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayCode5 = value
        End Set
    End Property

    ''' <summary>
    ''' Pay location boxes repeat the five-slot pattern, with BxPL2 mapping to qtxtBoxPayLocation3
    ''' as a worked case of the one-step offset.
    ''' </summary>
    Public Property BxPL0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation1 = value
        End Set
    End Property

    Public Property BxPL1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation2 = value
        End Set
    End Property

    Public Property BxPL2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation3 = value
        End Set
    End Property

    Public Property BxPL3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation4 = value
        End Set
    End Property

    Public Property BxPL4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxPayLocation5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxPayLocation5 = value
        End Set
    End Property

    ''' <summary>
    ''' The RS properties point at fields named qtxtBoxRet, so the letters in the property name do
    ''' not match the field name; BxRS0 maps to qtxtBoxRet1 and BxRS4 maps to qtxtBoxRet5.
    ''' </summary>
    Public Property BxRS0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet1 = value
        End Set
    End Property

    Public Property BxRS1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet2 = value
        End Set
    End Property

    Public Property BxRS2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet3 = value
        End Set
    End Property

    Public Property BxRS3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet4 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last box in the RS group, and the pattern of five slots per group ends here
    ''' before the ten-slot PT group begins.
    ''' </summary>
    Public Property BxRS4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBoxRet5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBoxRet5 = value
        End Set
    End Property

    ''' <summary>
    ''' The PT group holds ten boxes and its fields use the shorter prefix qtxtBx rather than
    ''' qtxtBox, so code that builds field names from a prefix must use a different prefix for PT
    ''' than for the CG, PC, PL and RS groups.
    ''' </summary>
    Public Property BxPT0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType1 = value
        End Set
    End Property

    Public Property BxPT1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType2 = value
        End Set
    End Property

    Public Property BxPT2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType3 = value
        End Set
    End Property

    Public Property BxPT3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType4 = value
        End Set
    End Property

    Public Property BxPT4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType5 = value
        End Set
    End Property

    ''' <summary>
    ''' The offset continues past the midpoint of the group: BxPT5 maps to qtxtBxPayType6, not
    ''' qtxtBxPayType5.
    ''' </summary>
    Public Property BxPT5() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType6
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType6 = value
        End Set
    End Property

    Public Property BxPT6() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType7
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType7 = value
        End Set
    End Property

    Public Property BxPT7() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType8
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType8 = value
        End Set
    End Property

    Public Property BxPT8() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType9
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxPayType9 = value
        End Set
    End Property

    ''' <summary>
    ''' BxPT9 is the only PT property whose field suffix has two digits (qtxtBxPayType10), so a
    ''' mapping that takes the last character of the field name would read it wrongly.
    ''' </summary>
    Public Property BxPT9() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxPayType10
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            ' Like every other setter in this class, this one accepts Nothing and stores it
            ' without any check.
            qtxtBxPayType10 = value
        End Set
    End Property

    ''' <summary>
    ''' Comment types follow the n+1 rule from BxCT0 on qtxtBxCmtType1 through BxCT9 on
    ''' qtxtBxCmtType10. The declared comment type fields run from qtxtBxCmtType1 to qtxtBxCmtType10.
    ''' </summary>
    Public Property BxCT0() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType1
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType1 = value
        End Set
    End Property

    Public Property BxCT1() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType2
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType2 = value
        End Set
    End Property

    Public Property BxCT2() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType3
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType3 = value
        End Set
    End Property

    Public Property BxCT3() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType4
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType4 = value
        End Set
    End Property

    Public Property BxCT4() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType5
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType5 = value
        End Set
    End Property

    Public Property BxCT5() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType6
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType6 = value
        End Set
    End Property

    Public Property BxCT6() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType7
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType7 = value
        End Set
    End Property

    Public Property BxCT7() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType8
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType8 = value
        End Set
    End Property

    Public Property BxCT8() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            Return qtxtBxCmtType9
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            qtxtBxCmtType9 = value
        End Set
    End Property

    Public Property BxCT9() As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Get
            ' Reading any of these getters before the backing field has been assigned returns
            ' Nothing, because no getter in this class creates a box on demand.
            Return qtxtBxCmtType10
        End Get
        Set(value As TELTANORSystem.GUI.Controls.TELTANORTextBox)
            ' Reassigning a CT box does not touch its neighbours; each of the ten comment type
            ' slots is set and read on its own.
            qtxtBxCmtType10 = value
        End Set
    End Property

End Class
