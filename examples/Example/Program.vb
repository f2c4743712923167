' Calls Aj1's keyed helpers with a factor and a text from the command line:
'   mono Example.exe 40 "  some text  "
Module Program
    Public Text As String

    Sub Main(ByVal args As String())
        Dim factor As Integer = If(args.Length > 0, CInt(args(0)), 40)
        Text = If(args.Length > 1, args(1), "  some text  ")

        Dim table = Qa6.Aj1.MultipleTable(factor)
        Console.WriteLine("MultipleTable(" & factor & "): " & If(table Is Nothing, "Nothing", String.Join(" ", table)))
        Console.WriteLine("TrimmedText: [" & Qa6.Aj1.TrimmedText(Text, CShort(AscW("k"c) Xor 119), "k"c) & "]")
        Dim field = GetType(Program).GetField("Text")
        Console.WriteLine("FieldValue: [" & CStr(Qa6.Aj1.FieldValue(field, CObj(Nothing), 10, 10 Xor 98)) & "]")
    End Sub
End Module
