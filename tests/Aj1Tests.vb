Imports Xunit

Public Class Aj1Tests
    ''' <summary>
    ''' Public, so GetField("Label") with no binding flags can find it.
    ''' </summary>
    Public Label As String = "lamp"

    <Fact>
    Public Sub MultipleTable_BuildsTheCappedTable()
        Dim table = Qa6.Aj1.MultipleTable(40)
        Assert.Equal(47, table.Length)
        ' Entry i is 40 times i, capped at 255: 6*40 = 240 stays, while 7*40 = 280 becomes 255.
        Assert.Equal(New Byte() {0, 40, 80, 120, 160, 200, 240, 255}, table.Take(8).ToArray())
        ' Every entry from index 7 onward must sit at the cap.
        Assert.All(table.Skip(7), Sub(entry) Assert.Equal(CByte(255), entry))
        ' A factor whose multiples pass Integer's range is capped like any other.
        Assert.Equal(CByte(255), Qa6.Aj1.MultipleTable(50000)(50006))
    End Sub

    <Fact>
    Public Sub CappedMultiples_GivesNothingForAFactorOfZero()
        ' A zero factor must yield Nothing.
        Assert.Null(Qa6.Aj1.CappedMultiples(0, 5))
    End Sub

    <Fact>
    Public Sub TrimmedText_TrimsOnlyForItsKeyPair()
        ' The key is AscW("k"c) Xor 119, so with "k"c it unmasks to 119.
        Assert.Equal("a lamp", Qa6.Aj1.TrimmedText("  a lamp ", CShort(AscW("k"c) Xor 119), "k"c))
        ' Masking with 118 instead breaks the pair, and Nothing comes back.
        Assert.Null(Qa6.Aj1.TrimmedText("  a lamp ", CShort(AscW("k"c) Xor 118), "k"c))
    End Sub

    <Fact>
    Public Sub FieldValue_ReadsTheFieldOnlyForItsKeyPair()
        Dim field = GetType(Aj1Tests).GetField("Label")
        ' The second key is 10 Xor 98, and Me supplies the instance that holds Label.
        Assert.Equal("lamp", Qa6.Aj1.FieldValue(field, Me, 10, 10 Xor 98))
        Assert.Null(Qa6.Aj1.FieldValue(field, Me, 10, 10 Xor 99))
    End Sub
End Class
