Imports System.Reflection
Imports CreateSystem.DTalker
Imports GrapeCity.Win.Editors
Imports デジそろ

''' <summary>読上算, 読上暗算 (f読上算) and フラッシュ暗算 (fフラッシュ暗算), from the menu through fそろばんLv.</summary>
Public Class ReadingAloudTests
    ' Per gGakuKbn 1 to 3: menu button, master table and prefix, progress table and prefix.
    Private Shared ReadOnly MenuButton As String() = {"", "GcButtonYomiage", "GcButtonYomiagean", "GcButtonFlash"}
    Private Shared ReadOnly Master As String() = {"", "[読上算ﾏｽﾀｰ]", "[読上暗算ﾏｽﾀｰ]", "[ﾌﾗｯｼｭ暗算ﾏｽﾀｰ]"}
    Private Shared ReadOnly M As String() = {"", "YZA", "YAN", "FAN"}
    Private Shared ReadOnly Progress As String() = {"", "[読上算進捗ﾃﾞｰﾀ]", "[読上暗算進捗ﾃﾞｰﾀ]", "[ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]"}
    Private Shared ReadOnly P As String() = {"", "YZD", "YAD", "FAD"}

    ''' <summary>Master row of a level (Jyun = level); removes the student's crowns of that kind.</summary>
    Private Shared Sub Level(kind As Integer, lv As Integer, min As Integer, max As Integer, kuti As Integer, speed As Decimal)
        Sql("DELETE FROM " & Master(kind) & " WHERE " & M(kind) & "_Cd = ?", lv)
        Sql("INSERT INTO " & Master(kind) & " VALUES (?, ?, ?, ?, ?, ?)", lv, lv, min, max, kuti, speed)
        Sql("DELETE FROM " & Progress(kind) & " WHERE " & P(kind) & "_Uid = 'u001'")
    End Sub

    ''' <summary>Presses the kind's menu button, then level 1, and returns the exercise screen.</summary>
    Private Shared Function OpenLevel1(menu As Form, kind As Integer) As Form
        Field(Of Button)(menu, MenuButton(kind)).PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Return If(kind = 3, CType(WaitFor(Of fフラッシュ暗算)(), Form), WaitFor(Of f読上算)())
    End Function

    Private Shared Function Crown(kind As Integer, lv As Integer) As Object
        Return Sql("SELECT " & P(kind) & "_Okbn FROM " & Progress(kind) & " WHERE " & P(kind) & "_Uid = 'u001' AND " & P(kind) & "_Mcd = ?", lv)
    End Function

    ''' <summary>Plays level 1 to the end: the first sum typed wrong, then five right (6 attempts: 銀).</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub LevelIsPlayedFromTheMenuToACrown(kind As Integer)
        Try
            Level(kind, 1, 1, 9, 2, If(kind = 3, 0.1D, 10D))
            Level(kind, 2, 10, 99, 2, 1D)
            Dim f = OpenLevel1(LogIn(), kind)
            Dim ends = 0
            If kind < 3 Then AddHandler Field(Of DTtts)(f, "DTtts1").EndStream, Sub(s, e) ends += 1
            For i = 1 To 6
                Field(Of Button)(f, If(i = 1, "GcButtonStartB", "GcButtonneNextQ")).PerformClick()
                ' ねがいましては and the two numbers, each spoken to its end before the sum can be typed.
                If kind < 3 Then Assert.Equal(3 * i, ends)
                Field(Of GcNumber)(f, "GcNum").Value = Field(Of Decimal)(f, "wkAnswer") + If(i = 1, 1, 0)
                Field(Of Button)(f, "GcButtonDecideB").PerformClick()
                Assert.Equal(i = 1, Field(Of Control)(f, "GcLabelBatu").Visible)
            Next
            Field(Of Button)(f, "GcButtonGrade").PerformClick()
            Assert.StartsWith("ぎん", Field(Of Control)(f, "GcLabelMsg2").Text)
            Assert.Equal(2, CInt(Crown(kind, 1)))
            Assert.Equal(6, CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Kbn = ? AND LOG_Lv = 1 AND LOG_Akbn > 0", kind + 1)))
            Field(Of Button)(f, "GcButtonEnd").PerformClick()
            ' Level 1 now has its crown, so level 2 is the first open one.
            Assert.True(Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv2").Enabled)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>H while the numbers are read or flashed leads to the menu; End leads to the levels.</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(3)>
    Public Sub HomeDuringTheNumbersReachesTheMenuAndEndTheLevels(kind As Integer)
        Try
            Level(kind, 1, 1, 9, 3, If(kind = 3, 0.3D, 10D))
            Dim f = OpenLevel1(LogIn(), kind)
            Dim home As New Timer With {.Interval = 300}
            AddHandler home.Tick, Sub()
                                      home.Stop()
                                      Field(Of Button)(f, "GcShapeHome").PerformClick()
                                  End Sub
            home.Start()
            Field(Of Button)(f, "GcButtonStartB").PerformClick()
            Assert.True(f.IsDisposed)
            f = OpenLevel1(WaitFor(Of fそろばんメニュー)(), kind)
            Field(Of Button)(f, "GcButtonEnd").PerformClick()
            Assert.NotNull(WaitFor(Of fそろばんLv)())
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>The crown follows the attempts (≤5 金, ≤10 銀, ≤20 銅, else 緑) and is kept only when better.</summary>
    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub CrownFollowsTheAttemptsAndIsSavedOnlyWhenBetter(kind As Integer)
        Try
            LogIn()
            CloseAll()
            Level(kind, 3, 1, 9, 2, 1D)
            gGakuKbn = kind
            gMonLv = 3
            For Each run In {(10, "ぎん", 2), (21, "みどり", 2), (20, "どう", 2), (11, "どう", 2), (6, "ぎん", 2), (5, "きん", 1), (21, "みどり", 1)}
                Using f As Form = If(kind = 3, CType(New fフラッシュ暗算(), Form), New f読上算())
                    f.Show()
                    gMeterStr = New String("0"c, run.Item1 - 5) & "11111"
                    f.GetType().GetMethod("GcButtonGrade_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
                    Assert.StartsWith(run.Item2, Field(Of Control)(f, "GcLabelMsg2").Text)
                    Assert.Equal(run.Item3, CInt(Crown(kind, 3)))
                End Using
            Next
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Each problem has Kuti numbers from Min..Max of the kind's own master row, every value reachable.</summary>
    <Theory>
    <InlineData(1, 5, 8, 7)>
    <InlineData(2, 20, 23, 4)>
    <InlineData(3, 100, 102, 6)>
    Public Sub NumbersAreDrawnWithinMinAndMaxKutiOfThem(kind As Integer, min As Integer, max As Integer, kuti As Integer)
        Try
            LogIn()
            CloseAll()
            For k = 1 To 3
                Level(k, 4, k * 1000, k * 1000 + 9, 1, 1D)
            Next
            Level(kind, 4, min, max, kuti, 1D)
            gGakuKbn = kind
            gMonLv = 4
            Dim seen As New HashSet(Of Integer)
            Using f As Form = If(kind = 3, CType(New fフラッシュ暗算(), Form), New f読上算())
                f.Show()
                For i = 1 To 20
                    f.GetType().GetMethod("問題作成", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                    Dim numbers = gLOG_Mon.Split(","c).Select(Function(n) CInt(n)).ToList()
                    Assert.Equal(kuti, numbers.Count)
                    Assert.All(numbers, Sub(n) Assert.InRange(n, min, max))
                    Assert.Equal(numbers.Sum(), CInt(Field(Of Decimal)(f, "wkAnswer")))
                    seen.UnionWith(numbers)
                Next
            End Using
            Assert.Equal(max - min + 1, seen.Count)
        Finally
            CloseAll()
        End Try
    End Sub
End Class
