Namespace c8DR
    Friend NotInheritable Class z2Z3
        ''' <summary>
        ''' Compares left and right as Visual Basic compares text (textCompare True ignores case):
        ''' 0 when they are equal. A key pair other than AscW(salt) Xor key = 28 never matches.
        ''' </summary>
        Friend Shared Function CompareText(Of T1, T2)(ByVal left As T1, ByVal right As T2, ByVal textCompare As Boolean, ByVal salt As Char, ByVal key As Integer) As Integer
            Dim order As Integer

            If (AscW(salt) Xor key) = 28 Then
                order = Microsoft.VisualBasic.CompilerServices.Operators.CompareString(CStr(CObj(left)), CStr(CObj(right)), textCompare)
            Else
                order = -1
            End If

            Return order
        End Function
    End Class
End Namespace
