Imports Xunit

Public Class z2Z3Tests
    <Fact>
    Public Sub b1M3_ComparesTextAsVisualBasicDoes()
        Assert.Equal(0, c8DR.z2Z3.b1M3("Copy", "Copy", False, "¼"c, 160))
        Assert.NotEqual(0, c8DR.z2Z3.b1M3("copy", "Copy", False, "¼"c, 160))
        Assert.Equal(0, c8DR.z2Z3.b1M3("copy", "Copy", True, "¼"c, 160))
    End Sub

    <Fact>
    Public Sub b1M3_NeverMatchesForAnotherKeyPair()
        Assert.NotEqual(0, c8DR.z2Z3.b1M3("Copy", "Copy", False, "¼"c, 161))
    End Sub
End Class
