Namespace Bm82
    ''' <summary>
    ''' Neither it nor the nested Es7c(Of T) declares any members; both are sealed and visible only
    ''' in this assembly.
    ''' </summary>
    Friend NotInheritable Class Yb1w
        Friend NotInheritable Class Es7c(Of T)
        End Class
    End Class
End Namespace
