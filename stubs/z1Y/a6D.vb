' Stand-in for the protected build's decoder of hidden command names (e9L) and hidden command
' references (Lx4). It decodes nothing: both return Nothing, so Lp7 finds no command with it.
Namespace z1Y
    Friend NotInheritable Class a6D
        Friend NotInheritable Class q6Q
        End Class

        Friend Shared Function e9L(ByVal id As Integer, ByVal owner As Type, ByVal slot As Integer) As String
            Return Nothing
        End Function

        Friend Shared Function Lx4(ByVal key As Char, ByVal salt As Integer) As System.Windows.Input.RoutedCommand
            Return Nothing
        End Function
    End Class
End Namespace
