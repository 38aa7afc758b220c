Imports System.Drawing
Imports System.Reflection
Imports デジそろ

''' <summary>The drills inside そろばんのきほん (ENS_Kbn 31–66), opened from f演習コンテンツ.</summary>
Public Class PracticeDrillTests
    ' Level 1 gets the drill as content 1 (target time 30) and a plain lesson as content 2, unless last is set.
    Private Shared Sub MakeLevel(kbn As Integer, sutKbn As Integer, Optional last As Boolean = False)
        ' The whole master is emptied so that level 1 holds only the rows inserted here, and
        ' u001's progress is cleared so content 1 starts unfinished.
        Sql("DELETE FROM [演習ﾏｽﾀｰ]")
        Sql("DELETE FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001'")
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Cname, ENS_Mcnt, ENS_Kbn) VALUES (1, 1, 1, N'ドリル', 30, ?)", kbn)
        If Not last Then Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Cname) VALUES (1, 2, 1, N'つぎ')")
        ' The すうトレ row for the kind gets the times 600, 400 and 200, which Open later expects to
        ' see as "600.00秒" and "200.00秒".
        Sql("DELETE FROM [すうﾄﾚﾏｽﾀｰ] WHERE SUT_Kbn = ?", sutKbn)
        Sql("INSERT INTO [すうﾄﾚﾏｽﾀｰ] VALUES (?, 600, 400, 200)", sutKbn)
        ' With the student's best for this kind removed, any finished run is a new record, which
        ' AssertFinished expects as しんきろく！.
        Sql("DELETE FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = ?", sutKbn)
    End Sub

    ''' <summary>From the menu: そろばんのきほん, level 1, content 1; returns the drill that opens.</summary>
    Private Shared Function OpenContent(menu As fそろばんメニュー, drillType As Type) As Form
        ' Each click waits for the next screen (menu, then the levels, then the contents) before
        ' it presses a button on it.
        Field(Of Button)(menu, "GcButtonKihon").PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Field(Of Button)(WaitFor(Of f演習コンテンツ)(), "LevelButton1").PerformClick()
        ' The drill is found among the open forms by its exact type and visibility, so a hidden
        ' form of the same type does not end the wait.
        Dim shown = Function() Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType() Is drillType AndAlso f.Visible)
        Pump(Function() shown() IsNot Nothing)
        Return shown()
    End Function

    ''' <summary>Logs in and opens the drill of content 1; checks the level and the times it shows.</summary>
    Private Shared Function Open(kbn As Integer, drillType As Type, sutKbn As Integer, Optional last As Boolean = False) As Form
        MakeLevel(kbn, sutKbn, last)
        Dim menu = LogIn()
        Wait(1000) ' Log_Update finds its row by the second of Log_Insert: the login row must be older.
        Dim drill = OpenContent(menu, drillType)
        ' These labels come from MakeLevel's rows: ENS_Mcnt 30 gives the target time, and SUT
        ' times 600 and 200 are shown with two decimals.
        Assert.Contains("レベル１", Field(Of Control)(drill, "GcLabelLv").Text)
        Assert.StartsWith("もくひょうタイム30秒", Field(Of Control)(drill, "GcLabel").Text)
        Assert.Equal("600.00秒", Field(Of Control)(drill, "GcLTime1").Text)
        Assert.Equal("200.00秒", Field(Of Control)(drill, "GcLTime3").Text)
        Return drill
    End Function

    ''' <summary>
    ''' Control.OnClick is protected, so reflection raises Click on grid cells, which are plain
    ''' controls with no public PerformClick.
    ''' </summary>
    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Presses keys on a box as the keyboard does: KeyDown, then KeyUp.</summary>
    Private Shared Sub Press(box As Control, ParamArray keys As Keys())
        ' The box is focused first, as it would be when a student types into it.
        box.Focus()
        For Each k In keys
            ' Invoking the protected OnKeyDown and OnKeyUp raises only the KeyDown and KeyUp
            ' handlers, not KeyPress, so the drills' key handling must act on these two events.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(k)})
            GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyEventArgs(k)})
        Next
    End Sub

    ''' <summary>Types a number's digits and Enter.</summary>
    Private Shared Sub TypeAnswer(box As Control, n As Integer)
        ' Each digit character maps to its key: for 42, AscW("4") - 48 = 4 gives Keys.D4, then
        ' Keys.D2, then Keys.Enter. Only n ≥ 0 maps to digit keys.
        Press(box, CStr(n).Select(Function(c) CType(Keys.D0 + AscW(c) - 48, Keys)).Concat({Keys.Enter}).ToArray())
    End Sub

    ''' <summary>Start, then answer each yellow cell of the grid with its Tag, the first one wrongly once.</summary>
    Private Shared Sub FillGrid(drill As Form, box As String, count As Integer)
        Field(Of Button)(drill, "GcButtonStartB").PerformClick()
        ' A short pump lets Start set up the grid before its cells are read.
        Wait(50)
        ' LAnswer is a two-dimensional array with some entries Nothing, hence the null check
        ' below.
        Dim grid = Field(Of Object(,))(drill, "LAnswer")
        For i = 1 To count
            ' The search starts over on each pass and relies on a right answer taking the yellow
            ' off the answered cell. If no cell is yellow, First throws.
            Dim cell = grid.Cast(Of Object).First(Function(c) c IsNot Nothing AndAlso CType(c, Control).BackColor = Color.Yellow)
            ' Only the first cell gets a wrong answer, its Tag + 1, before the right one.
            If i = 1 Then TypeAnswer(Field(Of Control)(drill, box), CInt(cell.Tag) + 1)
            TypeAnswer(Field(Of Control)(drill, box), CInt(cell.Tag))
        Next
    End Sub

    ''' <summary>Starts (or starts again), marks the cells whose Tag is the sum looked for, then 決定.</summary>
    Private Shared Sub MarkGrid(drill As Form, sum As Integer, Optional skipOne As Boolean = False, Optional start As String = "GcButtonStartB")
        Field(Of Button)(drill, start).PerformClick()
        Wait(50)
        ' Tags hold the numbers shown, so the cells to mark are those whose Tag equals the sum.
        Dim cells = Field(Of Object(,))(drill, "LAnswer").Cast(Of Object).Where(Function(c) c IsNot Nothing AndAlso CInt(c.Tag) = sum)
        ' With skipOne, the first matching cell is left unmarked, so the grid is wrong when 決定 is
        ' pressed.
        For Each c In cells.Skip(If(skipOne, 1, 0))
            Click(CType(c, Control))
        Next
        Field(Of Button)(drill, "GcButtonDecide").PerformClick()
    End Sub

    ''' <summary>What a finished drill leaves: the content finished, the すうトレ best, the log; End opens content 2.</summary>
    Private Shared Sub AssertFinished(drill As Form, sutKbn As Integer, logData As String, recordLabel As String)
        ' A finished, non-last content has END_Mkbn 1 and END_Okbn 0. END_Okbn becomes 1 only when
        ' the last content is finished, as the last test shows.
        Assert.Equal(1, CInt(Sql("SELECT END_Mkbn FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Ecd = 1 AND END_Contentscd = 1")))
        Assert.Equal(0, CInt(Sql("SELECT END_Okbn FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Ecd = 1 AND END_Contentscd = 1")))
        ' The best time is saved above zero, and SUD_Okbn is 3 after the run.
        Assert.True(CDec(Sql("SELECT SUD_Time FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = ?", sutKbn)) > 0)
        Assert.Equal(3, CInt(Sql("SELECT SUD_Okbn FROM [すうﾄﾚ進捗ﾃﾞｰﾀ] WHERE SUD_Uid = 'u001' AND SUD_Kbn = ?", sutKbn)))
        Assert.Equal("しんきろく！", Field(Of Control)(drill, recordLabel).Text)
        ' The log row for the right answer (LOG_Akbn 1) is looked up by LOG_Sccd, the すうトレ kind.
        Assert.StartsWith(logData, CStr(Sql("SELECT LOG_Data FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Ccd = 1 AND LOG_Sccd = ? AND LOG_Akbn = 1", sutKbn)))
        Field(Of Button)(drill, "GcButtonEnd").PerformClick()
        Dim contents = WaitFor(Of f演習コンテンツ)()
        ' Back on the contents screen, content 1 shows its picture and content 2 can be opened.
        Assert.True(Field(Of Control)(contents, "LevelPicture1").Visible)
        Assert.True(Field(Of Control)(contents, "LevelButton2").Enabled)
        Assert.Empty(Messages)
        CloseAll()
    End Sub

    ''' <summary>５さがし and １０さがし: a grid with a sum left unmarked saves nothing and offers もういちど; a right one finishes.</summary>
    <Theory>
    <InlineData(31, "PracticeSearchForm", 5, "GcLM4")>
    <InlineData(32, "MakeTenSearchForm", 10, "MessageLabel")>
    Public Sub SearchMarksTheSumsAndFinishesTheContentOnlyWhenAllAreRight(kbn As Integer, drill As String, sum As Integer, recordLabel As String)
        ' The form type is found by name in the program assembly, and kbn - 30 gives the すうトレ
        ' kind: 31 → 1, 32 → 2, as in the table of kinds below.
        Dim form = Open(kbn, GetType(fログイン).Assembly.GetType("デジそろ." & drill), kbn - 30)
        MarkGrid(form, sum, skipOne:=True)
        ' A wrong grid leaves no progress row, so the scalar is Nothing.
        Assert.Null(Sql("SELECT END_Mkbn FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001'"))
        ' The wrong round is logged with LOG_Akbn 2 and data "2".
        Assert.Equal("2", Sql("SELECT LOG_Data FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Akbn = 2"))
        ' The second round starts from もういちど instead of Start.
        MarkGrid(form, sum, start:="GcButtonAgainB")
        Assert.False(Field(Of Control)(form, "GcButtonAgainB").Visible)
        AssertFinished(form, kbn - 30, "1", recordLabel)
    End Sub

    <Fact>
    Public Sub FriendsTypesTheComplementsAndFinishesTheContent()
        ' ENS_Kbn 33 opens the friends drill with すうトレ kind 3.
        Dim drill = Open(33, GetType(f演習すうトレともだち), 3)
        Field(Of Button)(drill, "GcButtonStartB").PerformClick()
        Wait(50)
        ' Rows 1 to 10 of column 0 hold the numbers whose complements to 5 are typed: for 3, the
        ' answer is 2.
        Dim questions = Field(Of Integer(,))(drill, "_monCells")
        Dim box = Field(Of Control)(drill, "NumberDisplay")
        Field(Of Button)(drill, "GcButtonDecide").PerformClick() ' 決定 with nothing typed is a wrong answer
        TypeAnswer(box, 0)
        For i = 1 To 10
            TypeAnswer(box, 5 - questions(i, 0))
        Next
        AssertFinished(drill, 3, "2,2,1,1", "GcLM4")
    End Sub

    <Fact>
    Public Sub MissingNumberCountsFiftyRightAnswersAndFinishesTheContent()
        Dim drill = Open(36, GetType(f演習すうトレたりないかず), 6)
        Field(Of Button)(drill, "GcButtonStartB").PerformClick()
        Dim box = Field(Of Control)(drill, "AnswerInput")
        ' The loop runs 51 times: one wrong answer, then 50 right ones.
        For i = 0 To 50
            ' A short wait lets the new question set wAnswer before it is read.
            Wait(20)
            ' The right answer is 10 minus wAnswer: for 7, it is 3.
            Dim right = 10 - Field(Of Integer)(drill, "wAnswer")
            ' The wrong digit never equals the right one: 3 → 4, 9 → 0 + 1 = 1.
            TypeAnswer(box, If(i = 0, right Mod 9 + 1, right)) ' the first answer wrong (the box takes 1 digit)
            ' The next question is asked after each answer but the last.
            If i < 50 Then Field(Of Button)(drill, "GcButtonneNextQ").PerformClick()
        Next
        AssertFinished(drill, 6, "2,1,1", "NewRecordLabel")
    End Sub

    ''' <summary>十ます, 百ます and 九九ます計算: each yellow cell typed in turn.</summary>
    <Theory>
    <InlineData(37, "f演習すうトレ十ます", 7, "GcNum", 10, "GcLM4")>
    <InlineData(38, "f演習すうトレ百ます", 8, "AnswerInput", 100, "ResultLabel4")>
    <InlineData(61, "f演習九九ます計算", 11, "GcNum", 81, "MemoLabel4")>
    Public Sub CellsTypesEachAnswerAndFinishesTheContent(kbn As Integer, drill As String, sutKbn As Integer, box As String, count As Integer, recordLabel As String)
        ' The counts are 10, 100 and 81 cells, one yellow cell answered at a time.
        Dim form = Open(kbn, GetType(fログイン).Assembly.GetType("デジそろ." & drill), sutKbn)
        FillGrid(form, box, count)
        AssertFinished(form, sutKbn, "2,1,1", recordLabel)
    End Sub

    <Fact>
    Public Sub TimesTableHearsEachProblemAndFinishesTheContent()
        ' The master holds all 81 products, answers kept as text: dan 7, retu 8 gives "56".
        Sql("DELETE FROM [九九ﾏｽﾀｰ]")
        For dan = 1 To 9
            For retu = 1 To 9
                Sql("INSERT INTO [九九ﾏｽﾀｰ] VALUES (?, ?, ?, ?, '', ?)", dan, retu, CStr(dan), CStr(retu), CStr(dan * retu))
            Next
        Next
        ' ENS_Kbn 41 opens the times-table drill with すうトレ kind 21.
        Dim drill = Open(41, GetType(f演習九九トレ), 21)
        Field(Of Button)(drill, "GcButtonStartB").PerformClick()
        Dim box = Field(Of Control)(drill, "NumberInput")
        For i = 0 To 9
            ' Each answer waits until the input box is shown and enabled for the new problem.
            Pump(Function() box.Visible AndAlso box.Enabled)
            Wait(20)
            ' The first answer, 0, is wrong, since every product here is at least 1 × 1 = 1.
            TypeAnswer(box, If(i = 0, 0, Field(Of Integer)(drill, "wAnswer")))
            Assert.False(box.Enabled) ' a checked answer is not sent again
            If i < 9 Then Field(Of Button)(drill, "GcButtonneNextQ").PerformClick()
        Next
        AssertFinished(drill, 21, "2,1,1", "GcLM4")
    End Sub

    ' Rules that differ from the すうトレ twins.

    ''' <summary>f演習コンテンツ picks the form and the すうトレ kind (gMkbn) from ENS_Kbn; [すうﾄﾚﾏｽﾀｰ] Time1 = kind here.</summary>
    <Fact>
    Public Sub EachKindOpensItsDrillWithItsOwnTimesAndHomeReturnsToTheMenu()
        ' Each tuple is (ENS_Kbn, the form expected, the すうトレ kind). Several kinds share a form,
        ' and 50 maps to kind 0.
        Dim kinds = {(31, GetType(PracticeSearchForm), 1), (32, GetType(MakeTenSearchForm), 2),
            (33, GetType(f演習すうトレともだち), 3), (34, GetType(f演習すうトレともだち), 4), (35, GetType(f演習すうトレともだち), 5),
            (36, GetType(f演習すうトレたりないかず), 6), (37, GetType(f演習すうトレ十ます), 7), (38, GetType(f演習すうトレ百ます), 8),
            (39, GetType(f演習すうトレともだち), 9), (41, GetType(f演習九九トレ), 21), (49, GetType(f演習九九トレ), 29),
            (50, GetType(f演習九九トレ), 0), (52, GetType(f演習九九トレ), 32), (61, GetType(f演習九九ます計算), 11),
            (62, GetType(f演習九九ます計算), 12), (63, GetType(f演習九九ます計算), 13), (64, GetType(f演習九九トレ), 33),
            (66, GetType(f演習九九トレ), 35)}
        ' The content rows are made once; only ENS_Kbn of content 1 changes for each kind below.
        MakeLevel(31, 1)
        For Each k In kinds
            Sql("DELETE FROM [すうﾄﾚﾏｽﾀｰ] WHERE SUT_Kbn = ?", k.Item3)
            ' Time1 is set to the kind number, so GcLTime1 shows which kind the drill read: kind
            ' 21 shows "21.00秒".
            Sql("INSERT INTO [すうﾄﾚﾏｽﾀｰ] VALUES (?, ?, 0, 0)", k.Item3, k.Item3)
        Next
        Dim menu = LogIn()
        For Each k In kinds
            ' The same content row is pointed at the next kind without logging in again.
            Sql("UPDATE [演習ﾏｽﾀｰ] SET ENS_Kbn = ? WHERE ENS_Contentscd = 1", k.Item1)
            Dim drill = OpenContent(menu, k.Item2)
            Assert.Equal(k.Item3 & ".00秒", Field(Of Control)(drill, "GcLTime1").Text)
            Field(Of Button)(drill, "GcShapeHome").PerformClick()
            ' Home leads back to the menu, which is used to open the next kind.
            menu = WaitFor(Of fそろばんメニュー)()
            Assert.False(drill.Visible)
        Next
        Assert.Empty(Messages)
        CloseAll()
    End Sub

    <Fact>
    Public Sub LastContentFinishesTheLevelAndMultiplicationCellsShowTheClearBeforeLeaving()
        ' With last set, content 1 is the only content, so finishing it finishes level 1.
        Dim drill = Open(61, GetType(f演習九九ます計算), 11, last:=True)
        FillGrid(drill, "GcNum", 81)
        ' Here END_Okbn is 1, where AssertFinished expects 0 for a content that is not the last.
        Assert.Equal(1, CInt(Sql("SELECT END_Okbn FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Ecd = 1 AND END_Contentscd = 1")))
        ' The first End keeps the drill open to show the clear message; only the second End
        ' leaves.
        Field(Of Button)(drill, "GcButtonEnd").PerformClick()
        Assert.True(drill.Visible)
        Assert.Equal("レベル１をクリアしました", Field(Of Control)(drill, "GcLabelMsg1").Text)
        Field(Of Button)(drill, "GcButtonEnd").PerformClick()
        Assert.True(Field(Of Control)(WaitFor(Of f演習コンテンツ)(), "LevelPicture1").Visible)
        CloseAll()
    End Sub
End Class
