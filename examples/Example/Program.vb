' Calls Aj1's keyed helpers with a factor and a text from the command line:
'   mono Example.exe 40 "  some text  "
Module Program
    Public Text As String

    Sub Main(ByVal args As String())
        Dim factor As Integer = If(args.Length > 0, CInt(args(0)), 40)
        Text = If(args.Length > 1, args(1), "  some text  ")

        Dim table = Qa6.Aj1.Qn0(factor)
        Console.WriteLine("Qn0(" & factor & "): " & If(table Is Nothing, "Nothing", String.Join(" ", table)))
        Console.WriteLine("p6H: [" & Qa6.Aj1.p6H(Text, CShort(AscW("k"c) Xor 119), "k"c) & "]")
        Dim field = GetType(Program).GetField("Text")
        Console.WriteLine("f5G: [" & CStr(Qa6.Aj1.f5G(field, CObj(Nothing), 10, 10 Xor 98)) & "]")
    End Sub
End Module
