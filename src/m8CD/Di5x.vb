Namespace m8CD
    Friend NotInheritable Class Di5x
        ' Lp7's stateTableB, read like Sq4.y. Aj1 and Lp7 also write entries 124, 164 and 353,
        ' which Lp7 never reads.
        Friend Shared q As Byte() = New Byte(353) {}

        Shared Sub New()
            q(24) = 153 : q(35) = 70 : q(42) = 117 : q(87) = 216 : q(113) = 123 : q(165) = 184 : q(196) = 43
            q(288) = 143 : q(289) = 200 : q(290) = 99 : q(294) = 185 : q(297) = 65 : q(336) = 80 : q(343) = 92
        End Sub
    End Class
End Namespace
