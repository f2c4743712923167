Namespace Tm9c
    ''' <summary>
    ''' Empty; Friend scope hides it from other assemblies, and NotInheritable blocks subclasses.
    ''' </summary>
    Friend NotInheritable Class Xt2i
    End Class
End Namespace
