Public Class LoginTests
    <Fact>
    Public Sub StudentLogsInAndReachesTheMenu()
        Dim menu = LogIn()
        Assert.NotNull(menu)
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001'")))
        CloseAll()
    End Sub
End Class
