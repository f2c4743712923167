Namespace b0D
    ''' <summary>
    ''' Has no members; Friend and NotInheritable, so it stays internal and cannot be extended.
    ''' </summary>
    Friend NotInheritable Class a5H
    End Class
End Namespace
