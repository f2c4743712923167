Imports Xunit

Public Class z2Z3Tests
    <Fact>
    Public Sub CompareText_ComparesTextAsVisualBasicDoes()
        ' AscW("¼"c) is 188, and 188 Xor 160 = 28, the value CompareText requires.
        Assert.Equal(0, c8DR.z2Z3.CompareText("Copy", "Copy", False, "¼"c, 160))
        Assert.NotEqual(0, c8DR.z2Z3.CompareText("copy", "Copy", False, "¼"c, 160))
        ' Text comparison ignores case, so the pair that failed above now compares equal.
        Assert.Equal(0, c8DR.z2Z3.CompareText("copy", "Copy", True, "¼"c, 160))
    End Sub

    <Fact>
    Public Sub CompareText_NeverMatchesForAnotherKeyPair()
        ' 188 Xor 161 = 29, so CompareText returns -1 whatever the strings are.
        Assert.NotEqual(0, c8DR.z2Z3.CompareText("Copy", "Copy", False, "¼"c, 161))
    End Sub
End Class
