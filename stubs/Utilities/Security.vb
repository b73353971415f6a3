' Stands in for the maker's user-security manager for the benefits fidelity jobs (program BMGAFIJL):
' each right is one position of the user's BMGAFIJL parameter string in the back end's USERSEC data,
' "Y" granting it: 1 file preparation, then see/launch pairs for BM0400, BM0401, BM0410, BMOE01,
' BMOE02, BMOE03, BMOE05 (positions 2-3, 4-5, ... 14-15). No entry grants nothing.

Namespace TELTANORSystem.SECURITY.UserSecurityManager

    Public Module USERSEC_BMGAFIJL

        Private Function Granted(ByVal position As Integer) As Boolean
            Dim rights As String = Nothing
            If Not StandIn.BackEnd.UserSecurity(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserName).TryGetValue("BMGAFIJL", rights) Then Return False
            Return Mid(rights, position, 1) = "Y"
        End Function

        Public Function CanAccessFilePrep() As Boolean
            Return Granted(1)
        End Function
        Public Function CanSeeBM0400() As Boolean
            Return Granted(2)
        End Function
        Public Function CanLaunchBM0400() As Boolean
            Return Granted(3)
        End Function
        Public Function CanSeeBM0401() As Boolean
            Return Granted(4)
        End Function
        Public Function CanLaunchBM0401() As Boolean
            Return Granted(5)
        End Function
        Public Function CanSeeBM0410() As Boolean
            Return Granted(6)
        End Function
        Public Function CanLaunchBM0410() As Boolean
            Return Granted(7)
        End Function
        Public Function CanSeeBMOE01() As Boolean
            Return Granted(8)
        End Function
        Public Function CanLaunchBMOE01() As Boolean
            Return Granted(9)
        End Function
        Public Function CanSeeBMOE02() As Boolean
            Return Granted(10)
        End Function
        Public Function CanLaunchBMOE02() As Boolean
            Return Granted(11)
        End Function
        Public Function CanSeeBMOE03() As Boolean
            Return Granted(12)
        End Function
        Public Function CanLaunchBMOE03() As Boolean
            Return Granted(13)
        End Function
        Public Function CanSeeBMOE05() As Boolean
            Return Granted(14)
        End Function
        Public Function CanLaunchBMOE05() As Boolean
            Return Granted(15)
        End Function

    End Module

End Namespace
