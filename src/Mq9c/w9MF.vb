Namespace Mq9c
    ''' <summary>
    ''' Neither it nor the nested Qe18 declares members; both are sealed and assembly-only.
    ''' </summary>
    Friend NotInheritable Class w9MF
        Friend NotInheritable Class Qe18
        End Class
    End Class
End Namespace
