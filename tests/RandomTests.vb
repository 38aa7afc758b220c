Public Class RandomTests
    <Fact>
    Public Sub GetRandomStaysInRangeAndNeverRepeatsThePreviousValue()
        Dim previous As Decimal = 3
        For i = 1 To 200
            Dim n As Decimal = デジそろ.mデジそろ.GetRandom(previous, 1, 4)
            Assert.InRange(n, 1D, 4D)
            Assert.NotEqual(previous, n)
            previous = n
        Next
    End Sub
End Class
