Imports System.Drawing
Imports System.Reflection
Imports デジそろ

''' <summary>そろばんのきほん: menu bars, levels, the lesson, the worksheets with おてほん, back to the menu.</summary>
Public Class SorobanLessonTests
    ''' <summary>
    ''' Four colours far apart in RGB, so that Near, which allows a difference under 40 per channel,
    ''' never takes one for another; Painted fills the chosen resource images with them, so a pixel
    ''' read can tell which image was drawn.
    ''' </summary>
    Private Shared ReadOnly Gold As Color = Color.FromArgb(255, 200, 0), Silver As Color = Color.FromArgb(0, 0, 255),
        Bronze As Color = Color.FromArgb(255, 0, 255), Green As Color = Color.FromArgb(0, 255, 0)

    <Fact>
    Public Sub MenuBarsShowTheHighestFinishedLevelOfEachCourse()
        ' All four progress tables are emptied, so that rows left by earlier tests cannot lengthen
        ' any bar.
        Clear("[演習進捗ﾃﾞｰﾀ]", "[読上算進捗ﾃﾞｰﾀ]", "[読上暗算進捗ﾃﾞｰﾀ]", "[ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]")
        ' A row with a last value of 0 does not count as finished: level 3 here has 0, so the
        ' expected そろばんのきほん bar is 2 cells, not 3.
        Progress(2, 1, 1) : Progress(3, 1, 0)
        ' The same rule applies here: level 4 with 2 counts and level 6 with 0 does not, so the
        ' よみあげざん bar is 4. よみあげあんざん has no rows, so its bar is 0.
        Sql("INSERT INTO [読上算進捗ﾃﾞｰﾀ] VALUES ('H001', 'S001', 'u001', 4, 2), ('H001', 'S001', 'u001', 6, 0)")
        Sql("INSERT INTO [ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ] VALUES ('H001', 'S001', 'u001', 1, 3)")
        ' Each bar cell image is swapped for a solid colour until Painted() runs in the Finally
        ' block.
        Painted("そろばんのきほん_レベル", Gold, "よみあげざん_レベル", Silver, "よみあげあんざん_レベル", Bronze, "フラッシュあんざん_レベル", Green)
        Try
            Dim menu = LogIn()
            ' Counts, out of 15 cell positions, those whose pixel matches the colour. Cell i is
            ' sampled at x = i * 25 * wRitu + 3, y = 3. For example, with wRitu 1.0, cell 2 is
            ' read at x 53, 3 pixels inside the cell.
            Dim cells = Function(pic As String, c As Color) Enumerable.Range(0, 15).Count(
                Function(i) Near(CType(Field(Of PictureBox)(menu, pic).Image, Bitmap).GetPixel(CInt(i * 25 * Field(Of Double)(menu, "wRitu")) + 3, 3), c))
            Assert.Equal({2, 4, 0, 1}, {cells("PicKihon", Gold), cells("PicYomiage", Silver), cells("PicYomiagean", Bronze), cells("PicFlash", Green)})
        Finally
            ' This runs in Finally so that a failed assert cannot leave painted images in place
            ' for later tests.
            Painted()
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingALevelOpensOnlyFinishedLevelsAndTheFirstUnfinishedOne()
        ' Three levels of one content each; only level 1 gets a finished row, with mark 1.
        Clear("[演習ﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        For lv = 1 To 3 : Lesson(lv, 1, 1, 0) : Next
        Progress(1, 1, 1)
        Painted("王冠小_金", Gold)
        Try
            Field(Of Button)(LogIn(), "GcButtonKihon").PerformClick()
            Dim lv = WaitFor(Of fそろばんLv)()
            ' Mark 1 shows the 王冠小_金 image, painted gold; unfinished levels show no crown.
            Assert.Equal({"gold", "", ""}, Crowns(lv, 3))
            ' Level 2 is the first unfinished level, so it opens; level 3 stays disabled.
            Assert.Equal({True, True, False}, {1, 2, 3}.Select(Function(i) Field(Of Button)(lv, "GcButtonLv" & i).Enabled))
            Field(Of Button)(lv, "GcButtonLv3").PerformClick()
            ' Pumps long enough for a screen to appear if the disabled button's click had opened
            ' one.
            Wait(200)
            Assert.Null(Open(Of f演習コンテンツ)())
            Field(Of Button)(lv, "GcButtonLv2").PerformClick()
            Assert.EndsWith("レベル２", Field(Of Control)(WaitFor(Of f演習コンテンツ)(), "Lname").Text)
        Finally
            Painted()
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub LessonExplainsAnimatesChecksTheTypedAnswerAndClearsTheLevel()
        ' Content 1 is finished with mark 0, which makes content 2 of level 1 open.
        Clear("[演習ﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        Lesson(1, 1, 1, 0)
        ' The explanation text contains a line feed; the two parts land in LabelMsg1 and
        ' LabelMsg2.
        Lesson(1, 2, 1, 0, r:="そろばんで" & vbLf & "７を おきます", css:=300, csoroban:=70000)
        ' The second row of content 2 asks a question of kind 5 whose answer is 8.
        Lesson(1, 2, 2, 5, r:="いくつ？", mon:="8")
        Progress(1, 1, 0)
        Field(Of Button)(LogIn(), "GcButtonKihon").PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Dim list = WaitFor(Of f演習コンテンツ)()
        ' The check picture shows for content 1 because it has a progress row.
        Assert.True(Field(Of Control)(list, "LevelPicture1").Visible)
        Field(Of Button)(list, "LevelButton2").PerformClick()
        Dim f = WaitFor(Of f演習)()
        ' Next stays disabled while the opening animation runs, so the test waits for it before
        ' pressing.
        Pump(Function() Field(Of Button)(f, "GcButtonneNext").Enabled)
        Assert.Equal({"そろばんで", "７を おきます"}, {Field(Of Control)(f, "LabelMsg1").Text, Field(Of Control)(f, "LabelMsg2").Text})
        ' the first frame, two frames of the one step 0 → 7, the still frame of the result
        Assert.Equal(4, Field(Of ArrayList)(f, "alSorobanData").Count)
        Field(Of Button)(f, "GcButtonneNext").PerformClick()
        Pump(Function() Field(Of Control)(f, "NumberInput").Enabled)
        ' 3 is wrong, so only バツ shows; after 8, only マル shows.
        Assert.Equal(New Boolean() {True, False}, Answer(f, "NumberInput", "GcButtonDecide", 3))
        Assert.Equal(New Boolean() {False, True}, Answer(f, "NumberInput", "GcButtonDecide", 8))
        Field(Of Button)(f, "GcButtonEnd").PerformClick()
        Assert.Equal("レベル１をクリアしました", Field(Of Control)(f, "GcLabelMsg1").Text)
        ' Before the run, level 1 held one row, stored with mark 0; two rows with Okbn 1 must
        ' exist after the clear.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Ecd = 1 AND END_Okbn = 1"))
        Field(Of Button)(f, "GcButtonEnd").PerformClick()
        WaitFor(Of f演習コンテンツ)()
        CloseAll()
    End Sub

    <Fact>
    Public Sub WorksheetsCheckAnswersReplayTheModelAndSaveProgress()
        Clear("[演習ﾏｽﾀｰ]", "[演習問題ﾏｽﾀｰ]", "[演習そろばんﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        ' Both contents have one problem each: an addition list and a product.
        Lesson(1, 1, 1, 11, mcnt:=1) : Problem(1, 1, "12,34,-5")
        Lesson(1, 2, 1, 12, mcnt:=1) : Problem(1, 2, "12*3")
        Field(Of Button)(LogIn(), "GcButtonKihon").PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Field(Of Button)(WaitFor(Of f演習コンテンツ)(), "LevelButton1").PerformClick()
        Dim f1 = WaitFor(Of f演習問題1)()
        ' Answering waits until the countdown Timer has stopped.
        Pump(Function() Not Field(Of Timer)(f1, "Timer").Enabled)
        ' 12 + 34 - 5 = 41, so 40 is wrong.
        Assert.Equal(New Boolean() {True, False}, Answer(f1, "NumberInput", "GcButtonDecideB", 40))
        ' The wrong answer leaves one log row of kind 2 carrying the problem text.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Akbn = 2 AND LOG_Mon = '12,34,-5'"))
        ' Model starts the bead replay, driven by SOROTimer. Pause stops that timer, and Restart
        ' resumes it.
        Field(Of Button)(f1, "GcButtonModel").PerformClick()
        Field(Of Button)(f1, "GcButtonPause").PerformClick()
        Assert.False(Field(Of Timer)(f1, "SOROTimer").Enabled)
        Field(Of Button)(f1, "GcButtonRestart").PerformClick()
        ' The replay is over once the Model button hides.
        Pump(Function() Not Field(Of Control)(f1, "GcButtonModel").Visible)
        ' the last frame leaves 41 on the beads: rod 10 holds 4, rod 11 holds 1
        Assert.Equal({1D, 1D, 1D, 1D, 0D, 1D, 0D}, {mデジそろ.gTama(10, 1), mデジそろ.gTama(10, 2), mデジそろ.gTama(10, 3),
                     mデジそろ.gTama(10, 4), mデジそろ.gTama(10, 5), mデジそろ.gTama(11, 1), mデジそろ.gTama(11, 2)})
        Field(Of Button)(f1, "GcButtonneNextQ").PerformClick()
        Assert.Equal(New Boolean() {False, True}, Answer(f1, "NumberInput", "GcButtonDecideB", 41))
        Field(Of Button)(f1, "GcButtonEnd").PerformClick()
        ' The first content is saved with mark 0 after one wrong answer.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Contentscd = 1 AND END_Mkbn = 1 AND END_Okbn = 0"))
        Field(Of Button)(WaitFor(Of f演習コンテンツ)(), "LevelButton2").PerformClick()
        Dim f2 = WaitFor(Of f演習問題2)()
        Pump(Function() Not Field(Of Timer)(f2, "Timer").Enabled)
        ' The stored "12*3" is shown with spaces and a × sign.
        Assert.Equal("12 × 3", Field(Of Control)(f2, "GcLabelMon").Text)
        Assert.Equal(New Boolean() {False, True}, Answer(f2, "InputNumber", "GcButtonDecideB", 36))
        ' おてほん moves the answer box up together with the labels
        Dim inputTop = Field(Of Control)(f2, "InputNumber").Top, labelTop = Field(Of Control)(f2, "GcLabel1").Top
        ' The shift of the answer box must equal the shift of the labels.
        Field(Of Button)(f2, "GcButtonModel").PerformClick()
        Assert.Equal(Field(Of Control)(f2, "GcLabel1").Top - labelTop, Field(Of Control)(f2, "InputNumber").Top - inputTop)
        Pump(Function() Not Field(Of Control)(f2, "GcButtonModel").Visible)
        Field(Of Button)(f2, "GcButtonEnd").PerformClick()
        ' With both contents done, the level's clear picture shows and both rows carry Okbn 1.
        Assert.True(Field(Of Control)(f2, "ClearPicture").Visible)
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM [演習進捗ﾃﾞｰﾀ] WHERE END_Uid = 'u001' AND END_Okbn = 1"))
        CloseAll()
    End Sub

    <Fact>
    Public Sub ModelWithNoStoredFramesEndsAtOnce()
        Clear("[演習ﾏｽﾀｰ]", "[演習問題ﾏｽﾀｰ]", "[演習そろばんﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        ' The problem row has no 演習そろばんﾏｽﾀｰ frames, so the model has nothing to replay.
        Lesson(1, 1, 1, 11, mcnt:=1) : Sql("INSERT INTO [演習問題ﾏｽﾀｰ] VALUES (1, 1, 1, 1, '12,34,-5', '')")
        Field(Of Button)(LogIn(), "GcButtonKihon").PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Field(Of Button)(WaitFor(Of f演習コンテンツ)(), "LevelButton1").PerformClick()
        Dim f1 = WaitFor(Of f演習問題1)()
        Pump(Function() Not Field(Of Timer)(f1, "Timer").Enabled)
        Answer(f1, "NumberInput", "GcButtonDecideB", 41)
        Field(Of Button)(f1, "GcButtonModel").PerformClick()
        Pump(Function() Not Field(Of Control)(f1, "GcButtonModel").Visible)
        ' With no frames, the replay ends without leaving SOROTimer running.
        Assert.False(Field(Of Timer)(f1, "SOROTimer").Enabled)
        CloseAll()
    End Sub

    ''' <summary>
    ''' Covers the lesson screen (kind 0) and both worksheet kinds, each with its own Home button.
    ''' </summary>
    <Theory>
    <InlineData(0, "f演習")>
    <InlineData(11, "f演習問題1")>
    <InlineData(12, "f演習問題2")>
    Public Sub HomeAsksAndGoesBackToTheMenuOnlyOnYes(kbn As Integer, screen As String)
        Clear("[演習ﾏｽﾀｰ]", "[演習問題ﾏｽﾀｰ]", "[演習そろばんﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        Lesson(1, 1, 1, kbn, r:="はい") : Problem(1, 1, If(kbn = 11, "5,5", "5*5"))
        Field(Of Button)(LogIn(), "GcButtonKihon").PerformClick()
        Field(Of Button)(WaitFor(Of fそろばんLv)(), "GcButtonLv1").PerformClick()
        Field(Of Button)(WaitFor(Of f演習コンテンツ)(), "LevelButton1").PerformClick()
        ' The screen is named by a string from the data, so it is found by type name.
        Pump(Function() Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType().Name = screen AndAlso x.Visible))
        Dim f = Application.OpenForms.Cast(Of Form).First(Function(x) x.GetType().Name = screen)
        ' Gives the screen time to finish opening before Home is pressed.
        Wait(300)
        ' Ui's dialog timer answers fMsgbox with いいえ, so the screen must stay and no menu open.
        MsgboxYes = False
        Field(Of Button)(f, "GcShapeHome").PerformClick()
        Wait(200)
        Assert.True(f.Visible)
        Assert.Null(Open(Of fそろばんメニュー)())
        ' With はい, the menu opens and the screen is disposed.
        MsgboxYes = True
        Field(Of Button)(f, "GcShapeHome").PerformClick()
        WaitFor(Of fそろばんメニュー)()
        Assert.True(f.IsDisposed)
        CloseAll()
    End Sub

    ''' <summary>
    ''' Each expected string has one digit per rod, 1 to 15. "41" sits on rods 7 and 8, "36" on rods
    ''' 9 and 10, and "21" on rods 5 and 6.
    ''' </summary>
    <Theory>
    <InlineData(3, "12,34,-5", "000000410000000")>
    <InlineData(6, "12*3", "000000003600000")>
    <InlineData(7, "84/4", "000021000000000")>
    Public Sub LessonAnimationEndsWithTheWorkedResultOnTheBeads(kbn As Integer, text As String, rods As String)
        Clear("[演習ﾏｽﾀｰ]")
        Lesson(1, 1, 1, kbn, mon:=text)
        ' Sets what a login would leave in the globals, because this test opens f演習 directly.
        Student()
        ' Getコンテンツ takes no arguments, so the level and content are set in the globals before it
        ' runs.
        mデジそろ.gMonLv = 1 : mデジそろ.gContents = 1
        mSoroban.Getコンテンツ()
        Dim f As New f演習()
        f.Show()
        ' The animation is done only when the Timer is off and AnimationMoveFlg is false. A
        ' 60-second limit allows for long runs.
        Pump(Function() Not Field(Of Timer)(f, "Timer").Enabled AndAlso Not Field(Of Boolean)(f, "AnimationMoveFlg"), 60)
        ' each rod's digit: four one beads and the five bead
        Assert.Equal(rods, String.Concat(Enumerable.Range(1, 15).Select(
            Function(r) Enumerable.Range(1, 4).Sum(Function(b) CInt(mデジそろ.gTama(r, b))) + 5 * CInt(mデジそろ.gTama(r, 5)))))
        CloseAll()
    End Sub

    ''' <summary>
    ''' Worked answers: 1+2+3+4+5+6 = 21, 123 × 45 = 5535 and 1.5 × 2.5 = 3.75, while 10/3 keeps
    ''' three decimals, 3.333. With a leading \, the answer is whole: 553.5 shows as 554 and 12.5 as
    ''' 13.
    ''' </summary>
    <Theory>
    <InlineData(11, "12,34,-5", "41")>
    <InlineData(21, "1,2,3,4,5,6", "21")>
    <InlineData(12, "123*45", "5535")>
    <InlineData(12, "1.5*2.5", "3.75")>
    <InlineData(13, "84/4", "21")>
    <InlineData(13, "10/3", "3.333")>
    <InlineData(12, "\123*4.5", "554")>
    <InlineData(13, "\100/8", "13")>
    Public Sub ProblemTextGivesTheAnswerToCheck(kbn As Integer, text As String, answer As String)
        Dim f = Worksheet(kbn, text)
        ' GcLabelDebug shows the answer the worksheet worked out from the text.
        Assert.Equal(answer, Field(Of Control)(f, "GcLabelDebug").Text)
        CloseAll()
    End Sub

    ''' <summary>
    ''' The typed value must equal the worked answer exactly. 3.33 fails against 3.333, and 12.5
    ''' fails against 13; gMeterStr holds "1" for right and "0" for wrong.
    ''' </summary>
    <Theory>
    <InlineData(11, "12,34,-5", 41, "1")>
    <InlineData(11, "12,34,-5", 51, "0")>
    <InlineData(13, "10/3", 3.333, "1")>
    <InlineData(13, "10/3", 3.33, "0")>
    <InlineData(13, "\100/8", 13, "1")>
    <InlineData(13, "\100/8", 12.5, "0")>
    Public Sub TypedAnswerCountsOnlyWhenItEqualsTheWorkedAnswer(kbn As Integer, text As String, typed As Double, mark As String)
        Dim f = Worksheet(kbn, text)
        ' Kind 11 names its box NumberInput; the other worksheet names it InputNumber.
        Answer(f, If(kbn = 11, "NumberInput", "InputNumber"), "GcButtonDecideB", CDec(typed))
        Assert.Equal(mark, mデジそろ.gMeterStr)
        CloseAll()
    End Sub

    ''' <summary>
    ''' Thirteen contents fill page 1 with 12 and page 2 with 1. Contents through one past the last
    ''' finished one open, and every content up to the last finished one is checked. For example,
    ''' finished "3" opens 1 to 4 and checks 1 to 3.
    ''' </summary>
    <Theory>
    <InlineData("", 1, "1", "")>
    <InlineData("1,2", 1, "1,2,3", "1,2")>
    <InlineData("3", 1, "1,2,3,4", "1,2,3")>
    <InlineData("", 2, "", "")>
    <InlineData("12", 2, "13", "")>
    <InlineData("13", 2, "13", "13")>
    Public Sub ContentsUpToOnePastTheLastFinishedOneAreOpen(finished As String, page As Integer, open As String, checked As String)
        Clear("[演習ﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        For c = 1 To 13 : Lesson(1, c, 1, 0) : Next
        ' RemoveEmptyEntries makes "" insert no rows.
        For Each c In finished.Split({","c}, StringSplitOptions.RemoveEmptyEntries) : Progress(1, CInt(c), 0) : Next
        Student()
        mデジそろ.gMonLv = 1 : mデジそろ.wPg = 1
        Dim list As New f演習コンテンツ()
        list.Show()
        Assert.Equal("2ページへ", Field(Of Control)(list, "NextButton").Text)
        ' On page 2, the back button reads 1ページへ.
        If page = 2 Then Field(Of Button)(list, "NextButton").PerformClick() : Assert.Equal("1ページへ", Field(Of Control)(list, "PrevButton").Text)
        Dim shown = Enumerable.Range(1, 12).Where(Function(i) Field(Of Control)(list, "LevelButton" & i).Visible).ToList()
        Assert.Equal(If(page = 1, 12, 1), shown.Count)
        ' Each button's Tag holds its content number; the enabled ones are joined for comparison.
        Assert.Equal(open, String.Join(",", shown.Where(Function(i) Field(Of Control)(list, "LevelButton" & i).Enabled).Select(Function(i) Field(Of Control)(list, "LevelButton" & i).Tag)))
        Assert.Equal(checked, String.Join(",", shown.Where(Function(i) Field(Of Control)(list, "LevelPicture" & i).Visible).Select(Function(i) Field(Of Control)(list, "LevelButton" & i).Tag)))
        CloseAll()
    End Sub

    ''' <summary>
    ''' Marks 1 to 4 map to gold, silver, bronze and green. A level opens if it is marked or is the
    ''' first unmarked one: "1,0,4,0" opens 1 and 3 for their marks, plus 2.
    ''' </summary>
    <Theory>
    <InlineData("0,0,0", ",,", "1")>
    <InlineData("1,2,3,4,0,0", "gold,silver,bronze,green,,", "1,2,3,4,5")>
    <InlineData("1,0,4,0", "gold,,green,", "1,2,3")>
    Public Sub EachFinishedLevelShowsItsCrownAndStaysOpen(okbn As String, shown As String, open As String)
        Clear("[演習ﾏｽﾀｰ]", "[演習進捗ﾃﾞｰﾀ]")
        Dim marks = okbn.Split(","c)
        For lv = 1 To marks.Length
            Lesson(lv, 1, 1, 0)
            ' A 0 in the data inserts no row at all, rather than a row with mark 0.
            If marks(lv - 1) <> "0" Then Progress(lv, 1, CInt(marks(lv - 1)))
        Next
        Student()
        mデジそろ.gGakuKbn = 0
        Painted("王冠小_金", Gold, "王冠小_銀", Silver, "王冠小_銅", Bronze, "王冠小_緑", Green)
        Try
            Dim lv As New fそろばんLv()
            lv.Show()
            Assert.Equal(shown, String.Join(",", Crowns(lv, marks.Length)))
            Assert.Equal(open, String.Join(",", Enumerable.Range(1, marks.Length).Where(Function(i) Field(Of Button)(lv, "GcButtonLv" & i).Enabled)))
        Finally
            Painted()
            CloseAll()
        End Try
    End Sub

    ' ---- rows and screens the tests need ----

    Private Shared Sub Lesson(lv As Integer, content As Integer, gyo As Integer, kbn As Integer, Optional mcnt As Integer = 0,
                              Optional r As String = "", Optional mon As String = "", Optional css As Integer = 0, Optional csoroban As Long = 0)
        ' Values bind to ? by position; the title is fixed and the content name is built from the
        ' number.
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Cname, ENS_Title, ENS_Mcnt, ENS_Kbn, ENS_R, ENS_Mon, ENS_Css, ENS_CSoroban) " &
            "VALUES (?, ?, ?, ?, 'れんしゅう', ?, ?, ?, ?, ?, ?)", lv, content, gyo, "コンテンツ" & content, mcnt, kbn, r, mon, css, csoroban)
    End Sub

    ''' <summary>One problem of row 1 with おてほん frames: clear, then two bead steps ending at 41.</summary>
    Private Shared Sub Problem(lv As Integer, content As Integer, text As String)
        ' Inserts problem 1 of row 1; the last column is left empty.
        Sql("INSERT INTO [演習問題ﾏｽﾀｰ] VALUES (?, ?, 1, 1, ?, '')", lv, content, text)
        Sql("INSERT INTO [演習そろばんﾏｽﾀｰ] VALUES (?, ?, 1, 1, 1, 1, 1, 0, 0, 0, 0, 0, 0, 50, 0), (?, ?, 1, 1, 2, 2, 0, 120000, 0, 0, 0, 0, 0, 50, 1), " &
            "(?, ?, 1, 1, 3, 2, 0, 410000, 120000, 0, 0, 0, 0, 50, 1)", lv, content, lv, content, lv, content)
    End Sub

    Private Shared Sub Progress(lv As Integer, content As Integer, okbn As Integer)
        ' Inserts a row for student u001 of H001 and S001, with level, content and mark in their
        ' places.
        Sql("INSERT INTO [演習進捗ﾃﾞｰﾀ] VALUES ('H001', 'S001', 'u001', ?, ?, 1, ?, 0)", lv, content, okbn)
    End Sub

    ''' <summary>The student and a session key, as the login leaves them in the globals.</summary>
    Private Shared Sub Student()
        mデジそろ.gHId = "H001" : mデジそろ.gSId = "S001" : mデジそろ.gUId = "u001"
        ' A new GUID on each call gives each test's log rows a fresh session key.
        mデジそろ.gLOG_Guid = System.Guid.NewGuid().ToString()
    End Sub

    ''' <summary>Opens the worksheet of a one-problem content of level 1 as f演習コンテンツ does, and waits for the problem.</summary>
    Private Shared Function Worksheet(kbn As Integer, text As String) As Form
        Clear("[演習ﾏｽﾀｰ]", "[演習問題ﾏｽﾀｰ]")
        Lesson(1, 1, 1, kbn, mcnt:=1)
        Sql("INSERT INTO [演習問題ﾏｽﾀｰ] VALUES (1, 1, 1, 1, ?, '')", text)
        Student()
        mデジそろ.gMonLv = 1 : mデジそろ.gContents = 1
        mSoroban.Getコンテンツ()
        ' Kinds 11 and 21 use f演習問題1 and the rest use f演習問題2; the CType gives both branches of If
        ' the type Form.
        Dim f As Form = If(kbn = 11 OrElse kbn = 21, New f演習問題1(), CType(New f演習問題2(), Form))
        f.Show()
        ' The caller receives the worksheet only after its countdown Timer has stopped.
        Pump(Function() Not Field(Of Timer)(f, "Timer").Enabled)
        Return f
    End Function

    ''' <summary>Types a number, presses the decide button and returns whether バツ and マル show.</summary>
    Private Shared Function Answer(f As Form, box As String, decide As String, value As Decimal) As Boolean()
        ' Goes through Object so that Value is set by late binding on whatever input control the
        ' form uses.
        Field(Of Object)(f, box).Value = value
        Field(Of Button)(f, decide).PerformClick()
        ' The first element is バツ's visibility and the second is マル's.
        Return {Field(Of Control)(f, "GcLabelBatu").Visible, Field(Of Control)(f, "GcLabelMaru").Visible}
    End Function

    ''' <summary>The crown drawn on each level button (crown images painted in distinct colours).</summary>
    Private Shared Function Crowns(lv As Form, count As Integer) As String()
        Dim ritu = Field(Of Double)(lv, "wRitu")
        Return Enumerable.Range(1, count).Select(
            Function(i)
                Dim b = Field(Of Button)(lv, "GcButtonLv" & i)
                ' Reads the pixel where the crown is drawn, scaled by wRitu. With ritu 1 and a
                ' button height of 86: x = 151 + 6 = 157, y = (80/2 - 10) + 6 = 36.
                Dim p = CType(CType(b, Object).NormalImage, Bitmap).GetPixel(CInt(151 * ritu) + 6, CInt((b.Height - 6) / 2 - 10 * ritu) + 6)
                Return If(Near(p, Gold), "gold", If(Near(p, Silver), "silver", If(Near(p, Bronze), "bronze", If(Near(p, Green), "green", ""))))
            End Function).ToArray()
    End Function

    Private Shared Function Near(a As Color, b As Color) As Boolean
        ' Alpha above 200 rules out transparent pixels; each channel must fall within 39 of the
        ' target.
        Return a.A > 200 AndAlso Math.Abs(CInt(a.R) - b.R) < 40 AndAlso Math.Abs(CInt(a.G) - b.G) < 40 AndAlso Math.Abs(CInt(a.B) - b.B) < 40
    End Function

    ''' <summary>
    ''' The art is blank placeholders, so a bar cell or a crown cannot be told apart on screen: this makes the
    ''' program's resources give the named images as squares of one colour (no arguments: back to the real ones).
    ''' </summary>
    Private Shared Sub Painted(ParamArray namesAndColors As Object())
        ' The generated resources class is reached by name through the program's assembly.
        Dim res = GetType(fログイン).Assembly.GetType("デジそろ.My.Resources.Resources")
        Dim colors As New Dictionary(Of String, Color)
        ' Names and colours come in pairs; a trailing unpaired element is ignored.
        For i = 0 To namesAndColors.Length - 2 Step 2
            colors(CStr(namesAndColors(i))) = CType(namesAndColors(i + 1), Color)
        Next
        ' The generated class builds its ResourceManager only while resourceMan is Nothing.
        ' Setting the field swaps in the painted one, and Nothing makes the next access build the
        ' real one again.
        res.GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, If(colors.Count = 0, Nothing, New PaintedResources(res.Assembly, colors)))
    End Sub

    Private Class PaintedResources
        Inherits Resources.ResourceManager
        Private ReadOnly colors As Dictionary(Of String, Color)

        Public Sub New(program As Assembly, colors As Dictionary(Of String, Color))
            ' Shares the base name of the program's resources, so unpainted names still load the
            ' real images.
            MyBase.New("デジそろ.Resources", program)
            Me.colors = colors
        End Sub

        Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
            If Not colors.ContainsKey(name) Then Return MyBase.GetObject(name, culture)
            ' A new 40 × 40 bitmap is filled with the colour on every call.
            Dim b As New Bitmap(40, 40)
            Using g = Graphics.FromImage(b)
                g.Clear(colors(name))
            End Using
            Return b
        End Function
    End Class
End Class
