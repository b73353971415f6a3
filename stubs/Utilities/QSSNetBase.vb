' Stands in for the maker's QSSSystem.QSSNetBase session and icon modules (QSSClass, QSSGlobal),
' the QSS twins of TELTANORClass and TELTANORGlobal, which they hand over to.

Namespace QSSSystem.QSSNetBase

    Public Module QSSClass
        Public ReadOnly Property UserDiNo As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
            End Get
        End Property
        Public ReadOnly Property UserYear As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
            End Get
        End Property
        Public ReadOnly Property UserSite As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite
            End Get
        End Property
        Public ReadOnly Property UserDiName As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiName
            End Get
        End Property
        Public ReadOnly Property SessionID As String
            Get
                Return TELTANORSystem.TELTANORNetBase.TELTANORClass.SessionID
            End Get
        End Property
    End Module

    Public Module QSSGlobal
        Public Function GetQSSIcon(ByVal name As String) As Icon
            Return TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon(name)
        End Function
    End Module

End Namespace
