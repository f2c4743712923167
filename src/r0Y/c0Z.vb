Namespace r0Y
    ''' <summary>
    ''' Declares no members; nothing outside this assembly sees it or derives from it.
    ''' </summary>
    Friend NotInheritable Class c0Z
    End Class
End Namespace
