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

    <Fact>
    Public Sub GetRandomGivesTheOnlyNumberOfARangeOfOne()
        ' a level stored with the same low and high number asks that number again
        Dim draw = Threading.Tasks.Task.Run(Function() デジそろ.mデジそろ.GetRandom(7, 7, 7))
        Assert.True(draw.Wait(5000))
        Assert.Equal(7D, draw.Result)
    End Sub
End Class
