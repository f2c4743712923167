Namespace Jw7x
    ''' <summary>
    ''' Has no members, and NotInheritable means no class can derive from it.
    ''' </summary>
    Friend NotInheritable Class Wt1z
    End Class
End Namespace
