Imports System.Reflection
Imports デジそろ

''' <summary>The すうトレ drills, 九九トレ and 九九ます計算, reached from the menu's すうトレ button.</summary>
Public Class SuutoreTests
    <Theory>
    <InlineData(1, 4, 5)>
    <InlineData(2, 9, 10)>
    Public Sub SearchMarksTheCellsThatMakeItsNumber(b As Integer, n As Integer, target As Integer)
        Dim f = Open(b)
        Start(f)
        For Each c In Cells(f, n, n)
            If CInt(c.Tag) = target Then Click(c)
        Next
        Click(f, "GcButtonDecide")
        AssertBest(b, "1")
        Back(f, b)
    End Sub

    <Fact>
    Public Sub FriendsAsksTheComplementToFiveTenTimes()
        Dim f = Open(3)
        Start(f)
        Dim box = Field(Of Control)(f, "NumberInput"), grid = Field(Of Integer(,))(f, "_recordGrid")
        Click(f, "GcButtonDecide") ' 決定 with nothing typed is a wrong answer
        Type(box, 0)
        For m = 1 To 10
            Type(box, 5 - grid(m, 0))
        Next
        AssertBest(3, "2,2" & Ones(10))
        Assert.All(Field(Of Object())(f, "_guessLabels").Skip(1), Sub(l) Assert.NotNull(l.Image))
        Back(f, 3)
    End Sub

    ''' <summary>A round whose log row is gone when it ends is not taken as written: its answers are kept.</summary>
    <Fact>
    Public Sub FinishedRoundKeepsItsAnswersWhenItsLogRowIsGone()
        Dim f = Open(3)
        Start(f)
        Sql("DELETE FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Sccd = 3")
        Dim box = Field(Of Control)(f, "NumberInput"), grid = Field(Of Integer(,))(f, "_recordGrid")
        For m = 1 To 10
            Type(box, 5 - grid(m, 0))
        Next
        Assert.Equal(Ones(10).Substring(1), mデジそろ.gLOG_Data)
        CloseAll()
    End Sub

    <Fact>
    Public Sub MissingCountWantsTenMinusTheDotsFiftyTimes()
        Dim f = Open(6)
        Start(f)
        Dim box = Field(Of Control)(f, "GcNum")
        Type(box, 0)
        Assert.False(box.Enabled) ' a checked answer is not sent again
        For m = 1 To 50
            Click(f, "GcButtonneNextQ")
            Type(box, 10 - Field(Of Integer)(f, "wAnswer"))
        Next
        AssertBest(6, "2" & Ones(50))
        Back(f, 6)
    End Sub

    ''' <summary>十ます (button 7) wants each sum in turn, 九九ます計算 (button 11) each product; a wrong one is asked again.</summary>
    <Theory>
    <InlineData(7, 1, 10)>
    <InlineData(11, 9, 9)>
    Public Sub GridWantsEachAnswerInTurn(b As Integer, rows As Integer, cols As Integer)
        Dim f = Open(b)
        Start(f)
        Dim box = Field(Of Control)(f, "NumberInput"), all = Cells(f, rows, cols)
        Type(box, CInt(all(0).Tag) + 1)
        For Each c In all
            Type(box, CInt(c.Tag))
        Next
        AssertBest(b, "2" & Ones(rows * cols))
        Back(f, b)
    End Sub

    <Fact>
    Public Sub HundredCellsWantEachSumAndARecordedSetReplaysWithAFreshBest()
        Dim f = Open(8)
        Start(f)
        Dim box = Field(Of Control)(f, "GcNum")
        For Each c In Cells(f, 10, 10)
            Type(box, CInt(c.Tag))
        Next
        AssertBest(8, Ones(100).Substring(1))
        Dim first = CDec(Best(8, "SUD_Time")), recorded = Edges(f)
        Click(f, "GcButtonRecord")
        Assert.Equal(recorded, Best(8, "SUD_Data"))
        Assert.Equal(0D, CDec(Best(8, "SUD_Time")))
        Click(f, "GcButtonPlayback")
        Assert.Equal(recorded, Edges(f))
        ' Recording cleared the best, so even a slower round on the recorded set is the new best.
        Pump(Function() CDec(Field(Of Control)(f, "GcLTime").Tag) > first)
        For Each c In Cells(f, 10, 10)
            Type(box, CInt(c.Tag))
        Next
        Assert.True(CDec(Best(8, "SUD_Time")) > first)
        Assert.Equal(recorded, Best(8, "SUD_Data"))
        Back(f, 8)
    End Sub

    <Fact>
    Public Sub MultiplicationDrillSpeaksEachProductOfItsRow()
        Sql("DELETE FROM [九九ﾏｽﾀｰ] WHERE KUK_Dan = 1")
        For r = 1 To 9
            Sql("INSERT INTO [九九ﾏｽﾀｰ] VALUES (1, ?, '1', '×', ?, 'いち')", r, CStr(r))
        Next
        Click(Open(10, 21), "Level1Button")
        Dim f = WaitFor(Of f九九トレ)()
        Click(f, "GcButtonStartB")
        Dim box = Field(Of Control)(f, "GcNum")
        Pump(Function() box.Visible)
        Type(box, 0)
        For m = 1 To 9
            Click(f, "GcButtonneNextQ")
            Assert.False(box.Visible)
            Pump(Function() box.Visible)
            Type(box, m)
        Next
        AssertBest(21, "2" & Ones(9))
        Try
            Click(f, "GcButtonEnd")
            WaitFor(Of f九九トレコンテンツ)()
        Finally
            CloseAll()
        End Try
    End Sub

    ' ---- rules ----

    <Theory>
    <InlineData("NumberSearch5Form", "wSu", 1, 4)>
    <InlineData("NumberSearchDrillForm", "_numbers", 1, 9)>
    <InlineData("fすうトレ十ます", "wSu", 0, 9)>
    <InlineData("fすうトレ百ます", "RandomNumbers", 0, 9)>
    <InlineData("f九九ます計算", "Digits", 1, 9)>
    Public Sub ShufflesKeepEachNumberOnce(name As String, numbers As String, low As Integer, high As Integer)
        Dim form = GetType(fログイン).Assembly.GetType("デジそろ." & name)
        Using f = CType(Activator.CreateInstance(form), Form)
            For round = 1 To 20
                form.GetMethod("GetwSu", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
                Dim drawn = Field(Of Integer())(f, numbers).Skip(1).Take(high - low + 1)
                Assert.Equal(Enumerable.Range(low, high - low + 1), drawn.OrderBy(Function(n) n))
            Next
        End Using
    End Sub

    ''' <summary>Each grid's cells hold top + left (九九ます: top × left); 5/10さがし have one 5/10 per row and column;
    ''' 九九ます計算 11 is in order, 12 shuffles the side only, 13 both.</summary>
    <Fact>
    Public Sub GridCellsHoldTheSumOrProductOfTheirEdges()
        ' button, its top and left label arrays, rows, columns
        Dim grids = {New Object() {1, "LT", "LL", 4, 4}, New Object() {2, "_cellLabels", "_labelLeft", 9, 9},
                     New Object() {7, "LT", "LL", 1, 10}, New Object() {8, "TopLabels", "LeftLabels", 10, 10},
                     New Object() {11, "TopLabels", "SideLabels", 9, 9}, New Object() {12, "TopLabels", "SideLabels", 9, 9},
                     New Object() {13, "TopLabels", "SideLabels", 9, 9}}
        Dim content = Suutore(1, 2, 7, 8, 11, 12, 13)
        Try
            For Each g In grids
                Dim k = CInt(g(0)), rows = CInt(g(3)), cols = CInt(g(4))
                Click(content, "LevelButton" & k)
                Dim f = Drill()
                Click(f, "GcButtonStartB")
                Dim top = Numbers(f, CStr(g(1)), cols), left = Numbers(f, CStr(g(2)), rows)
                Dim a = Field(Of Object(,))(f, "LAnswer")
                For i = 1 To rows
                    For j = 1 To cols
                        Assert.Equal(If(k >= 11, top(j - 1) * left(i - 1), top(j - 1) + left(i - 1)), CInt(a(i, j).Tag))
                    Next
                Next
                If k <= 2 Then
                    Dim target = If(k = 1, 5, 10)
                    Assert.All(Enumerable.Range(1, rows), Sub(i) Assert.Single(Enumerable.Range(1, cols), Function(j) CInt(a(i, j).Tag) = target))
                    Assert.All(Enumerable.Range(1, cols), Sub(j) Assert.Single(Enumerable.Range(1, rows), Function(i) CInt(a(i, j).Tag) = target))
                End If
                If k >= 11 Then
                    Assert.Equal(Enumerable.Range(1, 9), If(k = 13, top.OrderBy(Function(n) n).ToArray(), top))
                    Assert.Equal(Enumerable.Range(1, 9), If(k = 11, left, left.OrderBy(Function(n) n).ToArray()))
                End If
                Click(f, "GcButtonEnd")
                content = WaitFor(Of fすうトレコンテンツ)()
            Next
            Assert.Empty(Messages)
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub SearchRoundSavesNoBestWhenAMarkIsWrongOrMissedOrTheTimeIsSlower()
        Sql("DELETE FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = 1")
        Sql("INSERT INTO [すうﾄﾚ進捗ﾃﾞｰﾀ] VALUES ('H001', 'S001', 'u001', 1, 0.01, 3, '')")
        Dim f = Open(1, keepBest:=True)
        Dim start = "GcButtonStartB"
        For Each fault In {"extra", "missed", "slower"}
            Click(f, start)
            start = "GcButtonAgainB"
            Wait(50)
            Dim all = Cells(f, 4, 4), fives = all.Where(Function(c) CInt(c.Tag) = 5).ToList()
            Dim odd = If(fault = "extra", all.First(Function(c) CInt(c.Tag) <> 5), If(fault = "missed", fives(0), Nothing))
            For Each c In all
                If (CInt(c.Tag) = 5) <> (c Is odd) Then Click(c)
            Next
            Click(f, "GcButtonDecide")
            If odd IsNot Nothing Then Assert.NotNull(CType(odd, Label).Image)
            Assert.Equal("", Field(Of Control)(f, "GcLM4").Text)
        Next
        Assert.Equal("2,2,1", CStr(Sql("SELECT GROUP_CONCAT(LOG_Data ORDER BY LOG_Time, LOG_No) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Sccd = 1")))
        Assert.Equal(0.01D, CDec(Best(1, "SUD_Time")))
        Back(f)
    End Sub

    ''' <summary>A drill is passed once its best is within the first time: its CountIcon shows; each time met gives a medal.</summary>
    <Fact>
    Public Sub MedalsAndCountIconFollowTheBestTime()
        Dim content = Suutore(1)
        Try
            For Each c In {New Decimal() {0D, 0}, New Decimal() {60.01D, 0}, New Decimal() {60D, 1}, New Decimal() {30D, 2}, New Decimal() {9.99D, 3}}
                Sql("DELETE FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = 1")
                Sql("INSERT INTO [すうﾄﾚ進捗ﾃﾞｰﾀ] VALUES ('H001', 'S001', 'u001', 1, ?, 0, '')", c(0))
                Click(content, "GcButtonBack")
                Click(WaitFor(Of fそろばんメニュー)(), "GcButtonSutr")
                content = WaitFor(Of fすうトレコンテンツ)()
                Assert.Equal(c(1) > 0, Field(Of Control)(content, "CountIcon1").Visible)
                Click(content, "LevelButton1")
                Dim f = WaitFor(Of NumberSearch5Form)()
                Assert.Equal(CInt(c(1)), {"GcLC1", "GcLC2", "GcLC3"}.Count(Function(m) Field(Of Control)(f, m).Visible))
                Click(f, "GcButtonEnd")
                content = WaitFor(Of fすうトレコンテンツ)()
            Next
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>りょうてのともだち 100 (kind 9): complements to 10, a wrong one asked again; the answers then page by ten.</summary>
    <Fact>
    Public Sub FriendsHundredAnswersArePagedByTen()
        Dim f = Open(9)
        Start(f)
        Dim box = Field(Of Control)(f, "NumberInput"), grid = Field(Of Integer(,))(f, "_recordGrid")
        For m = 1 To 100
            If m = 50 Then Type(box, 11 - grid(m, 0))
            Type(box, 10 - grid(m, 0))
        Next
        AssertBest(9, String.Join(",", Enumerable.Repeat("1", 49)) & ",2" & Ones(51))
        Dim questions = Field(Of Object())(f, "_labelTexts"), right = Field(Of Control)(f, "RightButton")
        For page = 1 To 10
            Assert.Equal(page < 10, right.Visible)
            Assert.Equal(page > 1, Field(Of Control)(f, "LeftButton").Visible)
            Assert.Equal(CStr(grid(page * 10, 0)), CStr(questions(10).Text))
            If page < 10 Then Click(right)
        Next
        Back(f, 9)
    End Sub

    ''' <summary>H asks first (no stays), then leaves each drill for the menu; a left round's log row gets kind 2.</summary>
    <Fact>
    Public Sub HomeAsksThenLeavesEachDrillForTheMenu()
        Dim content = Suutore(3, 6, 7, 8, 11)
        Try
            For Each k In {1, 2, 3, 6, 7, 8, 10, 11}
                Click(content, "LevelButton" & k)
                If k = 10 Then Click(WaitFor(Of f九九トレコンテンツ)(), "Level1Button")
                Dim f = Drill()
                If k = 7 Then
                    Click(f, "GcButtonStartB")
                    Type(Field(Of Control)(f, "NumberInput"), CInt(Cells(f, 1, 1)(0).Tag) + 1)
                    MsgboxYes = False
                    Click(f, "GcShapeHome")
                    Assert.True(f.Visible)
                    MsgboxYes = True
                End If
                Click(f, "GcShapeHome")
                Click(WaitFor(Of fそろばんメニュー)(), "GcButtonSutr")
                content = WaitFor(Of fすうトレコンテンツ)()
            Next
            Assert.Equal("2", CStr(Sql("SELECT LOG_Data FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Sccd = 7 AND LOG_Akbn = 2")))
        Finally
            CloseAll()
        End Try
    End Sub

    ' ---- helpers ----

    ''' <summary>Gives the drill kinds medal times 60/30/10 s, logs in and opens すうトレ.</summary>
    Private Function Suutore(ParamArray kinds As Integer()) As fすうトレコンテンツ
        For Each k In kinds
            Sql("DELETE FROM [すうﾄﾚﾏｽﾀｰ] WHERE SUT_Kbn = ?", k)
            Sql("INSERT INTO [すうﾄﾚﾏｽﾀｰ] VALUES (?, 60, 30, 10)", k)
        Next
        Dim menu = LogIn()
        ' Log_Update finds a round's row by its second: rounds start in a later second than the login's row.
        Dim second = Now.Second
        Pump(Function() Now.Second <> second)
        Click(menu, "GcButtonSutr")
        Return WaitFor(Of fすうトレコンテンツ)()
    End Function

    ''' <summary>Opens the drill behind すうトレ button b (drill kind k, with no best unless kept).</summary>
    Private Function Open(b As Integer, Optional k As Integer = 0, Optional keepBest As Boolean = False) As Form
        k = If(k = 0, b, k)
        If Not keepBest Then Sql("DELETE FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = ?", k)
        Click(Suutore(k), "LevelButton" & b)
        Return Drill()
    End Function

    ''' <summary>The screen that a content button opened.</summary>
    Private Function Drill() As Form
        Dim find = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Not TypeOf x Is fすうトレコンテンツ)
        Pump(Function() find() IsNot Nothing)
        Return find()
    End Function

    ''' <summary>The answer cells of a grid drill, row by row, from its LAnswer array.</summary>
    Private Function Cells(f As Form, rows As Integer, cols As Integer) As List(Of Control)
        Dim a = Field(Of Object(,))(f, "LAnswer")
        Return (From i In Enumerable.Range(1, rows) From j In Enumerable.Range(1, cols) Select CType(a(i, j), Control)).ToList()
    End Function

    ''' <summary>The numbers shown on the first n labels of a label array (from index 1).</summary>
    Private Function Numbers(f As Form, labels As String, n As Integer) As Integer()
        Return Field(Of Object())(f, labels).Skip(1).Take(n).Select(Function(l) CInt(l.Text)).ToArray()
    End Function

    ''' <summary>Checks the finished round's log row (kind 1) and the best saved with all three medals.</summary>
    Private Sub AssertBest(k As Integer, data As String)
        Assert.Equal(data, CStr(Sql("SELECT LOG_Data FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Sccd = ? AND LOG_Akbn = 1", k)))
        Assert.True(CDec(Best(k, "SUD_Time")) > 0)
        Assert.Equal(3, CInt(Best(k, "SUD_Okbn")))
    End Sub

    ''' <summary>A column of the student's [すうﾄﾚ進捗ﾃﾞｰﾀ] row for drill kind k.</summary>
    Private Function Best(k As Integer, column As String) As Object
        Return Sql("SELECT " & column & " FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = ?", k)
    End Function

    ''' <summary>百ます's top then left numbers, joined as its record keeps them.</summary>
    Private Function Edges(f As Form) As String
        Return String.Join(",", Numbers(f, "TopLabels", 10).Concat(Numbers(f, "LeftLabels", 10)))
    End Function

    ''' <summary>",1" n times: the log of n right answers after a first one.</summary>
    Private Function Ones(n As Integer) As String
        Return String.Concat(Enumerable.Repeat(",1", n))
    End Function

    ''' <summary>Presses End and checks that the content screen shows the drill's CountIcon; then closes all.</summary>
    Private Sub Back(f As Form, Optional icon As Integer = 0)
        Try
            Click(f, "GcButtonEnd")
            Dim content = WaitFor(Of fすうトレコンテンツ)()
            If icon > 0 Then Assert.True(Field(Of Control)(content, "CountIcon" & icon).Visible)
            Assert.Empty(Messages)
        Finally
            CloseAll()
        End Try
    End Sub

    ''' <summary>Presses スタート (countdown, new numbers), then lets the drill's timer tick: it shows the time, and
    ''' ともだち takes keys only after its first tick.</summary>
    Private Sub Start(f As Form)
        Click(f, "GcButtonStartB")
        Wait(50)
    End Sub

    Private Sub Click(owner As Object, name As String)
        Click(Field(Of Control)(owner, name))
    End Sub

    ''' <summary>A click as the user gives it: PerformClick on a button, the Click event on a label.</summary>
    Private Sub Click(c As Control)
        If TypeOf c Is Button Then
            DirectCast(c, Button).PerformClick()
        Else
            Invoke(c, "OnClick", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Types the number's digits into the box, then Enter, through the box's key events.</summary>
    Private Sub Type(box As Control, n As Integer)
        For Each d In CStr(n)
            Key(box, Keys.D0 + AscW(d) - AscW("0"c))
        Next
        Key(box, Keys.Enter)
    End Sub

    Private Sub Key(box As Control, k As Keys)
        Invoke(box, "OnKeyDown", New KeyEventArgs(k))
        Invoke(box, "OnKeyUp", New KeyEventArgs(k))
    End Sub

    Private Sub Invoke(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub
End Class
