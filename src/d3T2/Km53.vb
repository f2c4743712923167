Namespace d3T2
    ''' <summary>
    ''' Empty sealed class whose Friend scope limits it to this assembly.
    ''' </summary>
    Friend NotInheritable Class Km53
    End Class
End Namespace
