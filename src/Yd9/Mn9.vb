Namespace Yd9
    ''' <summary>
    ''' Declares nothing; it is sealed and reachable only from within this assembly.
    ''' </summary>
    Friend NotInheritable Class Mn9
    End Class
End Namespace
