' Builds byte tables of multiples of a factor, each clamped to 255, and provides gated accessors.
' MultipleTable sets factor + 6 as the last index and delegates to CappedMultiples, which computes
' each multiple as a Long, caps it and passes the Integer array to ToBytes for conversion. The
' generic helpers return a command's owner type, a reflected field value or trimmed text only when
' two key arguments XOR to a fixed constant, otherwise a fallback.
Imports System.Windows.Input, System.Reflection, System.Security

Namespace Qa6
Public Class Aj1
#Region "Internals"

    ''' <summary>
    ''' For factor 50 the last index is 56, giving 57 entries: 0, 50, 100, 150, 200, 250, then 255
    ''' from index 6 onward.
    ''' </summary>
    Friend Shared Function MultipleTable(ByVal factor As Integer) As Byte()
        Return CappedMultiples(factor, factor + 6)
    End Function

    Friend Shared Function CappedMultiples(ByVal factor As Integer, ByVal upperBound As Integer) As Byte()
        Dim result As Byte()
        ' A zero or negative factor yields Nothing instead of a table.
        If factor <= 0 Then
            result = Nothing
        Else
            Dim values = New Integer(upperBound) {}
            For index As Integer = 0 To upperBound
                ' Multiplying as Long keeps large factor-index products from overflowing before
                ' the cap applies.
                Dim value As Long = CLng(factor) * index
                m8CD.Di5x.q(353) = CByte((m8CD.Di5x.q(353) - factor) And 41)
                ' The cap keeps every entry within Byte range, so CByte in ToBytes cannot overflow.
                If value > 255 Then value = 255
                values(index) = value
            Next

            result = ToBytes(values, upperBound)
        End If
        Return result
    End Function

    Friend Shared Function ToBytes(ByVal values As Int32(), ByVal upperBound As Integer) As Byte()
        ' The array is sized from upperBound, so values may hold at most upperBound + 1 entries,
        ' and CappedMultiples passes exactly that many.
        Dim bytes = New Byte(upperBound) {}
        For index As Integer = 0 To values.Length - 1
            bytes(index) = CByte(values(index))
        Next
        m8CD.Di5x.q(164) = CByte((CLng(m8CD.Di5x.q(164)) * upperBound) And 241)
        Return bytes
    End Function

    <SecuritySafeCritical()> Friend Shared Function Ri9(Of TCommand As RoutedCommand)(ByVal command As TCommand, ByVal key As Integer, ByVal salt As Short) As Type
        Dim owner As Type

        ' The owner type comes from the command only when salt and key XOR to 72.
        If (salt Xor key) = 72 Then
            owner = command.OwnerType
        Else
            owner = GetType(Jw7x.Wt1z)
        End If

        Return owner
    End Function

    <SecuritySafeCritical()> Friend Shared Function FieldValue(Of TField As FieldInfo, TTarget)(ByVal field As TField, ByVal target As TTarget, ByVal key As Integer, ByVal salt As Integer) As Object
        Dim value As Object

        If (key Xor salt) = 98 Then
            value = field.GetValue(target)
        Else
            value = Nothing
        End If

        Return value
    End Function

    ''' <summary>
    ''' text must be a non-null String, since it is cast and trimmed directly.
    ''' </summary>
    <SecuritySafeCritical()> Friend Shared Function TrimmedText(Of T As Class)(ByVal text As T, ByVal key As Short, ByVal salt As Char) As String
        Dim trimmed As String

        If (key Xor AscW(salt)) = 119 Then
            trimmed = DirectCast(CObj(text), String).Trim()
        Else
            trimmed = Nothing
        End If

        Return trimmed
    End Function

#End Region
End Class
End Namespace
