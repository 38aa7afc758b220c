' Runs a timed complement drill on a form: each question shows a number, and the player enters the
' value that brings it to 5 or 10, depending on gMkbn. タイム表示 loads the three target times and the
' player's best time from the database, and ベストチェック marks which targets that best time meets. The
' start buttons call 開始処理, which fills _monCells with questions, resets the board and starts the
' stopwatch. Each answer goes from NumberDisplay through InputData into the current LAnswer slot,
' and チェック処理 grades it, moving _inputCounter forward only on a correct answer. After the last
' question, the form shows results through 解答表示, writes the log and progress, and records any new
' best time.
Imports GrapeCity.Win.Editors

Partial Public Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses on BL_Click and BR_Click attach; those
    ''' handlers move wPage down and up by one.
    ''' </summary>
    Friend WithEvents BL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents BR As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' Fills the three target-time labels and the best-time label, keeping each raw number in Tag
    ''' for comparison and the text with a seconds suffix for display.
    ''' </summary>
    Private Sub タイム表示()
        Dim wBTime(4) As Integer

        ' Connect_Data and Close_Data bracket the command that runs on DbConnection.
        Call Connect_Data()
        '-------------------
        ' タイム表示
        '-------------------
        Dim strSQL As String
        strSQL = ""
        strSQL = strSQL & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' The subquery takes this player's recorded time for the same kind from the progress
        ' table, and ISNULL turns a missing record into 0, which later code reads as no best time
        ' yet.
        strSQL = strSQL & " 		        ISNULL((SELECT    	SUD_Time"
        strSQL = strSQL & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        strSQL = strSQL & "                       WHERE       SUD_Kbn = SUT_Kbn"
        strSQL = strSQL & " 					                AND SUD_Hid = ?"
        strSQL = strSQL & " 					                AND SUD_Sid = ?"
        strSQL = strSQL & " 			                        AND SUD_Uid = ?"
        strSQL = strSQL & "                       ), 0) AS E_BTime"
        strSQL = strSQL & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        strSQL = strSQL & " WHERE         SUT_Kbn = " & gMkbn

        Dim cmmd As New OleDb.OleDbCommand(strSQL, DbConnection)
        ' OleDb binds the ? markers by position, not by name, so these three must stay in the
        ' order Hid, Sid, Uid to match the WHERE clause.
        cmmd.Parameters.AddWithValue("@Hid", gHId)
        cmmd.Parameters.AddWithValue("@Sid", gSId)
        cmmd.Parameters.AddWithValue("@Uid", gUId)
        Dim dr As OleDb.OleDbDataReader
        Try
            dr = cmmd.ExecuteReader()
            If dr.Read Then
                GcLTime1.Tag = dr("SUT_Time1")
                GcLTime2.Tag = dr("SUT_Time2")
                GcLTime3.Tag = dr("SUT_Time3")
                GcLBTime.Tag = dr("E_BTime")
                GcLTime1.Text = dr("SUT_Time1") & "秒"
                GcLTime2.Text = dr("SUT_Time2") & "秒"
                GcLTime3.Text = dr("SUT_Time3") & "秒"
                GcLBTime.Text = dr("E_BTime") & "秒"
            Else
                ' When no master row exists for gMkbn, every Tag is set to 0, so ベストチェック marks
                ' nothing.
                GcLTime1.Tag = 0
                GcLTime2.Tag = 0
                GcLTime3.Tag = 0
                GcLBTime.Tag = 0
                GcLTime1.Text = "0.00秒"
                GcLTime2.Text = "0.00秒"
                GcLTime3.Text = "0.00秒"
                GcLBTime.Text = "0.00秒"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call Close_Data()

        ' Runs after the Tags are filled, because ベストチェック reads them.
        Call ベストチェック()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Compares the best time against each target in turn; every target the best time is at or
    ''' below gets its mark made visible. gOkbn(1) ends up as the highest index that passed. For
    ''' example, a best of 8.5 against targets 10, 9 and 7 shows the first two marks and leaves
    ''' gOkbn(1) at 2.
    ''' </summary>
    Private Sub ベストチェック()

        '-------------------
        ' ベストタイムチェック
        '-------------------
        gOkbn(1) = 0
        ' A best time of 0 means none is recorded, so no marks are shown. This code only sets
        ' marks visible; 開始処理 is where they get hidden.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                GcLC1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                GcLC2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                GcLC3.Visible = True
                gOkbn(1) = 3
            End If
        End If

        Me.Refresh()
    End Sub

    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        GcButtonStartB.Visible = False
        Call 開始処理()
    End Sub

    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        Call 開始処理()
    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        ' gLOG_Data is non-empty only after at least one answer has been graded. Leaving then
        ' updates the log entry with kind 2 and no time before returning to the contents form.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = Nothing
            Call Log_Update()
        End If
        Call PlaySound(My.Resources.sousa)
        f演習コンテンツ.Show()
        Close()
    End Sub

#Region "演習処理"
    ''' <summary>
    ''' Resets the session and starts a run. It inserts a fresh log entry with kind 0, generates the
    ''' questions, clears the board, plays the countdown and then starts timing.
    ''' </summary>
    Private Sub 開始処理()
        '-------------------
        '処理
        '-------------------
        Dim i As Integer                                            '汎用
        Dim io As Integer                                           '汎用
        Dim wNext As Integer

        gLOG_Akbn = 0
        gLOG_Atime = Nothing
        gLOG_Data = ""
        Call Log_Insert()

        '-----------------------
        '初期表示処理
        '-----------------------
        GcLTime.Text = "0.00秒"
        ' Key input is ignored while this is False. See NumberDisplay_KeyUp.
        wStartFlg = False

        ' Each question stores the shown number in column 0 and its complement in column 1. Kinds
        ' 3 and 5 use numbers drawn from bounds 1 to 4 against 5; kinds 4 and 9 use bounds 1 to 9
        ' against 10. Kinds 5 and 9 generate 100 questions, and kinds 3 and 4 generate 10.
        ' GetRandom also receives the previous value.
        Select Case gMkbn
            Case 3
                For i = 1 To 10
                    wNext = GetRandom(wNext, 1, 4)
                    _monCells(i, 0) = wNext
                    _monCells(i, 1) = 5 - wNext
                Next
            Case 4
                For i = 1 To 10
                    wNext = GetRandom(wNext, 1, 9)
                    _monCells(i, 0) = wNext
                    _monCells(i, 1) = 10 - wNext
                Next
            Case 5
                For i = 1 To 100
                    wNext = GetRandom(wNext, 1, 4)
                    _monCells(i, 0) = wNext
                    _monCells(i, 1) = 5 - wNext
                Next
            Case 9
                For i = 1 To 100
                    wNext = GetRandom(wNext, 1, 9)
                    _monCells(i, 0) = wNext
                    _monCells(i, 1) = 10 - wNext
                Next
        End Select

        ' The board has ten question slots, so only ten label sets are cleared, whatever the
        ' question count.
        For i = 1 To 10
            _labelTexts(i).Text = ""
            LAnswer(i).Text = ""
            _gradeLabels(i).Image = Nothing
        Next

        BL.Visible = False
        BR.Visible = False
        ' Repaints first so the cleared board is visible, because the Sleep that follows blocks
        ' the UI thread while the countdown sound plays.
        Me.Refresh()

        Call PlaySound(My.Resources.countdown)
        Threading.Thread.Sleep(3250)

        '-----------------------
        '非表示
        '-----------------------
        GcLW.Visible = False
        GcLM1.Visible = False
        GcLM2.Visible = False
        GcLM3.Visible = False
        GcLM4.Visible = False
        PicOu1.Visible = False
        PicOu2.Visible = False
        PicOu3.Visible = False
        GcLC1.Visible = False
        GcLC2.Visible = False
        GcLC3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False
        NumberDisplay.Visible = True
        NumberDisplay.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        NumberDisplay.Select()
        ' Switches the on-screen calculator on for input; チェック処理 switches it off at the end.
        gCalculatorFlg = True
        Call 電卓表示処理(True)

        ' _inputCounter is 1-based over all questions; 0 means no run is active, and every handler
        ' that takes it exits early in that case.
        _inputCounter = 1
        問題表示(_inputCounter)
        InputColor(_inputCounter, True)
        Me.Refresh()

        Timer1.Enabled = True

        _stopwatch.Reset()
        ' Reset before Start so that the time does not include a previous run.
        _stopwatch.Start()
    End Sub


    ''' <summary>
    ''' Redraws all ten question labels only when the counter starts a new block of ten. For counter
    ''' 11, wCnt becomes 10 and io becomes 1, so cells 11 to 20 are shown and the answers are
    ''' cleared.
    ''' </summary>
    Private Sub 問題表示(wCnt As Integer)

        Dim i As Integer
        Dim io As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt - 1

        ' Maps the 0-based index to a slot from 1 to 10, the same formula used by InputData,
        ' InputColor and チェック処理. For counter 23, wCnt is 22 and io is 22 - 20 + 1 = 3.
        io = wCnt - Fix(wCnt / 10) * 10 + 1
        If io = 1 Then
            For i = 1 To 10
                _labelTexts(i).Text = _monCells(wCnt + i, 0)
                LAnswer(i).Text = ""
            Next
        End If
    End Sub

    Private Sub NumberDisplay_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberDisplay.KeyUp
        If wStartFlg = False Then
            Exit Sub
        End If
        ' Copies the display into the answer slot on every key release, so the slot mirrors the
        ' typed value before Enter grades it.
        InputData(_inputCounter)

        If e.KeyCode = Keys.Enter Then
            チェック処理(_inputCounter)
        End If
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        NumberDisplay.Select()
        InputData(_inputCounter)
        チェック処理(_inputCounter)
    End Sub
    ''' <summary>
    ''' Writes the current NumberDisplay value into the slot that belongs to counter wCnt.
    ''' </summary>
    Private Sub InputData(wCnt As Integer)
        Dim io As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt - 1

        io = wCnt - Fix(wCnt / 10) * 10 + 1
        LAnswer(io).Text = NumberDisplay.Value
    End Sub
    ''' <summary>
    ''' Highlights the slot for counter wCnt in yellow when Kbn is True, and sets it back to white
    ''' otherwise. A slot number from 1 to 10 maps to itself, which is how チェック処理 calls it.
    ''' </summary>
    Private Sub InputColor(wCnt As Integer, Kbn As Boolean)
        Dim io As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt - 1
        io = wCnt - Fix(wCnt / 10) * 10 + 1
        If Kbn = True Then
            LAnswer(io).BackColor = Color.Yellow
        Else
            LAnswer(io).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Grades the current question: it overwrites column 1 of _monCells with the typed answer and
    ''' checks that the shown number plus the answer equals the target sum. Each attempt adds "1"
    ''' for correct or "2" for wrong to the comma-separated gLOG_Data.
    ''' </summary>
    Private Sub チェック処理(wCnt As Integer)
        Dim io As Integer
        Dim Max As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt - 1
        io = wCnt - Fix(wCnt / 10) * 10 + 1
        _monCells(_inputCounter, 1) = LAnswer(io).Text
        '回答判断
        Select Case gMkbn
            Case 3
                ' A wrong answer plays the buzzer, clears the slot and exits without moving
                ' _inputCounter forward, so the player retries the same question.
                If _monCells(_inputCounter, 0) + _monCells(_inputCounter, 1) <> 5 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    Call PlaySound(My.Resources.Buzzer)
                    LAnswer(io).Text = ""
                    NumberDisplay.Value = 0
                    NumberDisplay.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    Call PlaySound(My.Resources.Answer)
                End If
            Case 4
                If _monCells(_inputCounter, 0) + _monCells(_inputCounter, 1) <> 10 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    Call PlaySound(My.Resources.Buzzer)
                    LAnswer(io).Text = ""
                    NumberDisplay.Value = 0
                    NumberDisplay.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    Call PlaySound(My.Resources.Answer)
                End If
            Case 5
                If _monCells(_inputCounter, 0) + _monCells(_inputCounter, 1) <> 5 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    Call PlaySound(My.Resources.Buzzer)
                    LAnswer(io).Text = ""
                    NumberDisplay.Value = 0
                    NumberDisplay.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    Call PlaySound(My.Resources.Answer)
                End If
            Case 9
                If _monCells(_inputCounter, 0) + _monCells(_inputCounter, 1) <> 10 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    Call PlaySound(My.Resources.Buzzer)
                    LAnswer(io).Text = ""
                    NumberDisplay.Value = 0
                    NumberDisplay.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    Call PlaySound(My.Resources.Answer)
                End If
        End Select
        _inputCounter += 1
        ' Max must match the counts generated in 開始処理: 10 for kinds 3 and 4, and 100 for kinds 5
        ' and 9.
        Select Case gMkbn
            Case 3
                Max = 10
            Case 4
                Max = 10
            Case 5
                Max = 100
            Case 9
                Max = 100
        End Select

        If _inputCounter <= Max Then
            '色戻し
            If _inputCounter > 1 Then
                ' io still holds the previous slot, from 1 to 10, so this un-highlights the
                ' question just answered.
                Call InputColor(io, False)
            End If

            wCnt = _inputCounter - 1
            io = wCnt - Fix(wCnt / 10) * 10 + 1
            Call InputColor(io, True)
            問題表示(_inputCounter)

            NumberDisplay.Value = 0
            NumberDisplay.Select()
            ' Writes the zeroed display into the new slot, then the next line blanks it so the
            ' slot starts empty.
            Call InputData(_inputCounter)
            LAnswer(io).Text = ""
        Else
            _stopwatch.Stop()
            Dim wOK As Boolean = True
            ' Results always open on the first page of ten.
            wPage = 1
            解答表示()
            Timer1.Enabled = False
            ' _inputCounter is Max + 1 here, so Max is the slot to un-highlight.
            InputColor(_inputCounter - 1, False)
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()
            NumberDisplay.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False
            gCalculatorFlg = False
            Call 電卓表示処理(False)
            GcLW.Visible = True
            GcLM1.Visible = True
            GcLM2.Visible = True
            GcLM3.Visible = True
            GcLM4.Visible = True
            PicOu1.Visible = True
            PicOu2.Visible = True
            PicOu3.Visible = True
            GcLTime1.Visible = True
            GcLTime2.Visible = True
            GcLTime3.Visible = True
            GcLBTime.Visible = True
            GcLline1.Visible = True
            GcLline2.Visible = True
            GcLline3.Visible = True
            GcLline4.Visible = True

            ' Finishes the log entry with kind 1 and the elapsed time held in GcLTime.Tag.
            gLOG_Akbn = 1
            gLOG_Atime = GcLTime.Tag
            Call Log_Update()

            '-------------------
            '①正解として保存
            '-------------------
            Dim wContentsData As ContentsData = CType(arContentsData.Item(mSoroban.CurrentRow), ContentsData)
            If wOK = True Then
                GcButtonAgainB.Visible = False
                GcButtonEnd.Focus()
                ' Progress is written only when gContents is not -1; the value passed is
                ' gMaxContents minus gContents.
                If gContents <> -1 Then
                    Call Set_進捗演習(gMaxContents - gContents)
                End If
            End If

            GcLM4.Text = ""
            ' A new record is set when the time beats the stored best or when no best exists yet
            ' (0). The label, Tag and gBTime are updated before ベストチェック reruns and the progress is
            ' saved.
            If wOK = True And (CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then
                GcLM4.Text = "しんきろく！"
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag                'ベストタイムの取得
                Call ベストチェック()
                Call Set_進捗すうトレ()
            End If

            ベストチェック()
            Me.Refresh()

            ' Counter 0 makes the key, grading and display handlers exit early until the next
            ' start.
            _inputCounter = 0
        End If
    End Sub

    Private Sub BR_Click(sender As Object, e As EventArgs) Handles BR.Click
        wPage += 1
        解答表示()
    End Sub
    Private Sub BL_Click(sender As Object, e As EventArgs) Handles BL.Click
        wPage -= 1
        解答表示()
    End Sub
    ''' <summary>
    ''' Shows ten graded questions for page wPage. Item io = i + (wPage - 1) * 10, so page 3 shows
    ''' questions 21 to 30. The grade image gets 2 when the sum misses the target and 1 when it
    ''' matches.
    ''' </summary>
    Private Sub 解答表示()
        Dim i As Integer
        Dim io As Integer

        ' Only the 100-question kinds page through results: the left button is hidden on page 1
        ' and the right one on page 10. For the 10-question kinds both stay hidden, as 開始処理 left
        ' them.
        If gMkbn = 5 Or gMkbn = 9 Then
            Select Case wPage
                Case 1
                    BL.Visible = False
                    BR.Visible = True
                Case 2, 3, 4, 5, 6, 7, 8, 9
                    BL.Visible = True
                    BR.Visible = True
                Case 10
                    BL.Visible = True
                    BR.Visible = False
            End Select
        End If

        io = (wPage - 1) * 10
        For i = 1 To 10
            io = i + (wPage - 1) * 10
            _labelTexts(i).Text = _monCells(io, 0)
            LAnswer(i).Text = _monCells(io, 1)
            Select Case gMkbn
                Case 3
                    If _monCells(io, 0) + _monCells(io, 1) <> 5 Then
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 2, 60, _monCells(io, 1))
                    Else
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 1, 60, _monCells(io, 1))
                    End If
                Case 4
                    If _monCells(io, 0) + _monCells(io, 1) <> 10 Then
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 2, 60, _monCells(io, 1))
                    Else
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 1, 60, _monCells(io, 1))
                    End If
                Case 5
                    If _monCells(io, 0) + _monCells(io, 1) <> 5 Then
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 2, 60, _monCells(io, 1))
                    Else
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 1, 60, _monCells(io, 1))
                    End If
                Case 9
                    If _monCells(io, 0) + _monCells(io, 1) <> 10 Then
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 2, 60, _monCells(io, 1))
                    Else
                        _gradeLabels(i).Image = Get_MarubatuSmall(_gradeLabels(i), 1, 60, _monCells(io, 1))
                    End If
            End Select
        Next
    End Sub


    ''' <summary>
    ''' Puts the digits 0 to 9 into _numbers(1) to _numbers(10) in random order, with each digit
    ''' appearing once.
    ''' </summary>
    Private Sub GetwSu()
        Dim wFlg(10) As Boolean
        Dim i As Integer
        Dim Next_Num As Integer

        For i = 0 To 10 - 1
            wFlg(i) = False
        Next

        Next_Num = 0
        For i = 0 To 10 - 2
            ' Subtracting 1 turns the drawn value into an index into wFlg.
            Next_Num = GetRandom(Next_Num, 1, 10) - 1
            If wFlg(Next_Num) = False Then
                wFlg(Next_Num) = True
                _numbers(i + 1) = Next_Num
            Else
                ' On a duplicate, stepping the loop variable back makes the For loop repeat this
                ' position until an unused digit is drawn.
                i = i - 1
            End If
        Next

        ' Only nine positions are drawn, so exactly one flag stays False, and that remaining digit
        ' fills the last position.
        For i = 0 To 9
            If wFlg(i) = False Then
                _numbers(10) = i
            End If
        Next
    End Sub
#End Region

End Class
