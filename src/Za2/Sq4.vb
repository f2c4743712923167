Namespace Za2
    Friend NotInheritable Class Sq4
        ' Lp7's stateTableA: an entry plus a fixed offset gives the next step. Only the entries
        ' that Lp7 reads are set; the others stay 0.
        Friend Shared y As Byte() = New Byte(517) {}

        Shared Sub New()
            y(98) = 177 : y(131) = 111 : y(239) = 206 : y(272) = 131 : y(312) = 165 : y(345) = 25
            y(352) = 112 : y(367) = 94 : y(386) = 92 : y(402) = 60 : y(414) = 165 : y(517) = 5
        End Sub
    End Class
End Namespace
