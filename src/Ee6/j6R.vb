Namespace Ee6
    ''' <summary>
    ''' Declares no members; Friend and NotInheritable keep it inside this assembly and underived.
    ''' </summary>
    Friend NotInheritable Class j6R
    End Class
End Namespace
