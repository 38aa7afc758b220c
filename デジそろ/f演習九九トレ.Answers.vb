' Runs a multiplication-table drill. 問題作成 chooses a multiplicand and multiplier from gMkbn, shows
' the problem text from _kukuProblems, marks a grid of cells and speaks the problem.
' DTtts1_EndStream then enables the answer box and resumes _stopwatch. チェック処理 stops the stopwatch,
' scores NumberInput against wAnswer and appends the result to gLOG_Data. If _correctCount has not
' reached the round's count, it offers the Next button, which calls 問題作成 again; otherwise it shows
' the results, writes the finish log and updates best time and progress. The calculator buttons
' type into NumberInput through SendKeys, and Timer1 copies elapsed time into GcLTime, whose Tag
' holds the bare number used for logging and best-time comparison.
Partial Public Class f演習九九トレ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 問題作成
    ''' </summary>
    Private Sub 問題作成()
        Dim i As Integer
        Dim j As Integer
        Dim wContents As ContentsData

        ' Builds the status line and picks the operands for the current gMkbn. The answer box is
        ' left hidden here; DTtts1_EndStream shows it only after the spoken problem ends.
        wContents = arContentsData(CurrentRow)

        GcLabel.Text = ""
        If wContents.ENS_Mcnt <> 0 Then
            GcLabel.Text = "もくひょうタイム" & wContents.ENS_Mcnt & "秒　　"
        End If

        Select Case gMkbn
            Case 21 To 30
                GcLabel.Text = GcLabel.Text & "9もんちゅう　"
            Case 31, 33 To 35
                GcLabel.Text = GcLabel.Text & "10もんちゅう　"
            Case 32
                GcLabel.Text = GcLabel.Text & "50もんちゅう　"
            Case 36
                GcLabel.Text = GcLabel.Text & "81もんちゅう　"
        End Select
        If _correctCount = 0 Then
            GcLabel.Text = GcLabel.Text & _missCount & "もんめ"
        Else
            GcLabel.Text = GcLabel.Text & _missCount & "もんめ　" & _correctCount & "もんせいかい"
        End If

        Select Case gMkbn
            Case 21 To 30
                ' Modes 21 to 30 keep _tableRow fixed and step the multiplier by correct answers.
                ' A wrong answer leaves _correctCount unchanged, so the same problem comes back.
                wRetu = _correctCount + 1 '位(何の位ＮＯ)

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                ' _kukuProblems is indexed by row*10 + multiplier, so 3 × 2 uses index 32. Columns
                ' 1 to 3 are displayed, and column 4 becomes the Tag that is passed to speech.
                i = (_tableRow * 10) + _correctCount + 1
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
            Case 31, 32
                _tableRow = GetRandom(_tableRow, 1, 9)
                wRetu = GetRandom(wRetu, 1, 9)

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                i = (_tableRow * 10) + wRetu
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
            Case 33
                ' Draws again until the result is 1, 2 or 5, so mode 33 only ever uses those rows.
                ' Modes 34 and 35 repeat the pattern with 3, 4, 6 and with 7, 8, 9.
                While True
                    _tableRow = GetRandom(_tableRow, 1, 5)
                    Select Case _tableRow
                        Case 1, 2, 5
                            Exit While
                    End Select
                End While

                wRetu = GetRandom(wRetu, 1, 9)

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                i = (_tableRow * 10) + wRetu
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
            Case 34
                While True
                    _tableRow = GetRandom(_tableRow, 3, 6)
                    Select Case _tableRow
                        Case 3, 4, 6
                            Exit While
                    End Select
                End While

                wRetu = GetRandom(wRetu, 1, 9)

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                i = (_tableRow * 10) + wRetu
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
            Case 35
                While True
                    _tableRow = GetRandom(_tableRow, 7, 9)
                    Select Case _tableRow
                        Case 7, 8, 9
                            Exit While
                    End Select
                End While

                wRetu = GetRandom(wRetu, 1, 9)

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                i = (_tableRow * 10) + wRetu
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
            Case 36
                ' Mode 36 covers all 81 facts and relies on _numbers already holding the
                ' permutation built by GetwSu. Each block of nine correct answers moves to the
                ' next _numbers entry, while the multiplier cycles 1 to 9. For example,
                ' _correctCount = 10 gives Fix(10/9)+1 = 2, so the row is _numbers(2), and the
                ' multiplier is (10 Mod 9)+1 = 2.
                _tableRow = _numbers(Fix(_correctCount / 9) + 1)

                wRetu = (_correctCount Mod 9) + 1

                NumberLabel1.Text = _tableRow '3
                NumberLabel2.Text = wRetu '2

                i = (_tableRow * 10) + wRetu
                InfoLabel1.Text = _kukuProblems(i, 1)
                InfoLabel2.Text = _kukuProblems(i, 2)
                InfoLabel3.Text = _kukuProblems(i, 3)
                InfoLabel1.Tag = _kukuProblems(i, 4)
        End Select

        ' All 81 cells are cleared first, so marks from a larger earlier problem do not linger.
        ' Then wRetu by _tableRow cells get a dot; for example, 3 × 2 marks 6 cells.
        For i = 1 To 9
            For j = 1 To 9
                LAnswer(i, j).Text = ""
            Next
        Next
        For i = 1 To wRetu
            For j = 1 To _tableRow
                LAnswer(i, j).Text = "●"
            Next
        Next

        GcShape.Enabled = True
        GcShape.Refresh()


        DTtts1.Speak(InfoLabel1.Tag)
        ' wIflg stays False until DTtts1_EndStream sets it, so NumberInput_KeyUp cannot submit
        ' while the problem is being spoken.
        wIflg = False

        ' The expected answer is computed from the two operands, not read from _kukuProblems.
        wAnswer = _tableRow * wRetu

        NumberInput.Visible = False
        NumberInput.Enabled = False
        GcButtonneNextQ.Visible = False
        NumberInput.Select()
        Me.Refresh()
    End Sub

    Private Sub NumberInput_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyUp
        ' Enter submits only while wIflg is True. A key release while it is False only sets it to
        ' True, so that release is never taken as an answer.
        If wIflg = False Then
            wIflg = True
        Else
            If e.KeyCode = Keys.Enter Then
                チェック処理()
            End If
        End If
    End Sub

    Private Sub GcButtonDecide_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonDecide.Click
        NumberInput.Select()
        チェック処理()
    End Sub
    ''' <summary>
    ''' チェック処理
    ''' </summary>
    Private Sub チェック処理()

        Dim wContents As ContentsData
        wContents = arContentsData(CurrentRow)

        Dim Mnum As Integer

        'ストップウオッチのカウントを停止します。
        _stopwatch.Stop()

        If wAnswer = NumberInput.Value Then '正解！の場合
            ' gLOG_Data gets one code per answer, 1 for right and 2 for wrong, separated by
            ' commas; for example, right, wrong, right gives "1,2,1". GcShapeHome_Click writes a
            ' quit log only when this is non-empty.
            If gLOG_Data.Length = 0 Then '終了ログ出力判定
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data & ",1"
            End If

            PlaySound(My.Resources.correct)
            _correctCount += 1
        Else
            If gLOG_Data.Length = 0 Then '終了ログ出力判定
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data & ",2"
            End If

            PlaySound(My.Resources.incorrect)
        End If

        GcLabel.Text = ""
        If wContents.ENS_Mcnt <> 0 Then
            GcLabel.Text = "もくひょうタイム" & wContents.ENS_Mcnt & "秒　　"
        End If

        ' Mnum is the number of correct answers that ends the round, and it matches the count
        ' shown by 問題作成.
        Select Case gMkbn
            Case 21 To 30
                GcLabel.Text = GcLabel.Text & "9もんちゅう　"
                Mnum = 9
            Case 31, 33 To 35
                GcLabel.Text = GcLabel.Text & "10もんちゅう　"
                Mnum = 10
            Case 32
                GcLabel.Text = GcLabel.Text & "50もんちゅう　"
                Mnum = 50
            Case 36
                GcLabel.Text = GcLabel.Text & "81もんちゅう　"
                Mnum = 81
        End Select
        If _correctCount = 0 Then
            GcLabel.Text = GcLabel.Text & _missCount & "もんめ　"
        Else
            GcLabel.Text = GcLabel.Text & _missCount & "もんめ　" & _correctCount & "もんせいかい"
        End If

        GcButtonCalculator.Visible = False
        GcButtonDecide.Visible = False
        NumberInput.Enabled = False

        ' gCalculatorFlg is cleared before calling 電卓表示処理(False), so every calculator key is both
        ' hidden and disabled until the next problem has been spoken.
        gCalculatorFlg = False
        電卓表示処理(False)

        ' Only correct answers move toward Mnum; wrong answers just lead to the next problem.
        If _correctCount >= Mnum Then
            NumberInput.Visible = False
            Timer1.Enabled = False

            OB_EV_Set(GcLabelMaru, False, False)
            OB_EV_Set(GcLabelBatu, False, False)

            'もんだい⑩終了
            GcButtonAgainB.Visible = True

            GcButtonAgainB.Select()

            NumberLabel1.Text = ""
            NumberLabel2.Text = ""

            InfoLabel1.Text = ""
            InfoLabel2.Text = ""
            InfoLabel3.Text = ""

            WinLabel.Visible = True
            Mark1Label.Visible = True
            Mark2Label.Visible = True
            GcLM3.Visible = True
            GcLM4.Visible = True
            ResultPicture1.Visible = True
            ResultPicture2.Visible = True
            ResultPicture3.Visible = True
            GcLTime1.Visible = True
            GcLTime2.Visible = True
            GcLTime3.Visible = True
            GcLBTime.Visible = True

            GcLline1.Visible = True
            GcLline2.Visible = True
            GcLline3.Visible = True
            GcLline4.Visible = True

            gLOG_Akbn = 1 '終了ログ
            ' GcLTime.Tag still holds the last value written by Timer1_Tick, and that timer has
            ' just been disabled.
            gLOG_Atime = GcLTime.Tag
            Log_Update()

            ' Both branches do the same things: hide the retry button, focus End, and pass
            ' gMaxContents - gContents to Set_進捗演習 when gContents is not -1.
            If wContents.ENS_Mcnt = 0 Then '目標タイムクリアー
                GcButtonAgainB.Visible = False
                GcButtonEnd.Focus()
                '進捗
                If gContents <> -1 Then
                    Set_進捗演習(gMaxContents - gContents)
                End If
            Else
                GcButtonAgainB.Visible = False
                GcButtonEnd.Focus()
                '進捗
                If gContents <> -1 Then
                    Set_進捗演習(gMaxContents - gContents)
                End If
            End If

            GcLM4.Text = ""

            'ベストタイム更新?
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag
                GcLM4.Text = "しんきろく！"
                Me.Refresh()

                ' For gMkbn 30, ベストチェック and Set_進捗すうトレ run under mode _tableRow + 20, so row 7 is
                ' recorded as 27. gMkbn is restored right afterwards.
                Dim wMkbn As Integer = gMkbn
                If gMkbn = 30 Then
                    gMkbn = _tableRow + 20
                End If
                ベストチェック()
                Set_進捗すうトレ()
                gMkbn = wMkbn
            End If

            ベストチェック()

            Me.Refresh()
            ' The counter is reset so that the next round's status line starts from 0.
            _missCount = 0

            Exit Sub
        Else
            ' If the round is not over, the Next button takes focus, and clicking it produces the
            ' next problem.
            GcButtonneNextQ.Visible = True
            GcButtonneNextQ.Select()
        End If

    End Sub

    Private Sub GcButtonneNextQ_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonneNextQ.Click
        ' _missCount goes up on every Next click, whether the answer was right or wrong, and it is
        ' shown before もんめ in the status line.
        _missCount += 1
        問題作成()
    End Sub

    Private Sub GetwSu()

        ' Fills _numbers(1..9) with a shuffle of 1 to 9 for mode 36. Slots 1 to 8 get distinct
        ' random digits, and slot 9 gets the one digit left over; wFlg index 0 is never used.
        Dim i As Integer '添え字
        Dim Wwk As Integer '作業変数
        Dim wFlg(9) As Boolean

        For i = 1 To 9 'クリア
            wFlg(i) = False ''まだ使っていない数字
        Next

        Wwk = 0 '作業変数クリア
        For i = 0 To 7 'i=足されていない　回数
            Wwk = GetRandom(Wwk, 1, 9) '1~9を発生

            If wFlg(Wwk) = False Then '未設定の場合
                wFlg(Wwk) = True '設定済み
                _numbers(i + 1) = Wwk
            Else
                ' Stepping i back makes the For loop redo this slot. For example, draws of 4, 4, 7
                ' put 4 in slot 1 and 7 in slot 2.
                i -= 1
            End If
        Next

        'まだ使っていない数字
        For i = 1 To 9
            ' After eight distinct digits, exactly one flag is still False, and its digit goes
            ' into _numbers(9).
            If wFlg(i) = False Then '未設定の場合
                _numbers(9) = i
            End If
        Next
    End Sub
    ''' <summary>
    ''' 電卓表示処理
    ''' </summary>
    Private Sub 電卓表示処理(wEnabled As Boolean)

        ' Visibility follows gCalculatorFlg while enabled state follows the argument, so callers
        ' must set the flag before calling.
        GcButtonCalculatorDel.Visible = gCalculatorFlg
        GcButtonCalculatorMminus.Visible = gCalculatorFlg
        GcButtonCalculatorPoint.Visible = gCalculatorFlg
        GcButtonCalculator0.Visible = gCalculatorFlg
        GcButtonCalculator1.Visible = gCalculatorFlg
        GcButtonCalculator2.Visible = gCalculatorFlg
        GcButtonCalculator3.Visible = gCalculatorFlg
        GcButtonCalculator4.Visible = gCalculatorFlg
        GcButtonCalculator5.Visible = gCalculatorFlg
        GcButtonCalculator6.Visible = gCalculatorFlg
        GcButtonCalculator7.Visible = gCalculatorFlg
        GcButtonCalculator8.Visible = gCalculatorFlg
        GcButtonCalculator9.Visible = gCalculatorFlg

        GcButtonCalculatorDel.Enabled = wEnabled
        GcButtonCalculatorMminus.Enabled = wEnabled
        GcButtonCalculatorPoint.Enabled = wEnabled
        GcButtonCalculator0.Enabled = wEnabled
        GcButtonCalculator1.Enabled = wEnabled
        GcButtonCalculator2.Enabled = wEnabled
        GcButtonCalculator3.Enabled = wEnabled
        GcButtonCalculator4.Enabled = wEnabled
        GcButtonCalculator5.Enabled = wEnabled
        GcButtonCalculator6.Enabled = wEnabled
        GcButtonCalculator7.Enabled = wEnabled
        GcButtonCalculator8.Enabled = wEnabled
        GcButtonCalculator9.Enabled = wEnabled
    End Sub

    Private Sub GcButtonCalculator_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator.Click

        PlaySound(My.Resources.sousa)

        ' Toggles the keypad, passing True so the keys are clickable whenever the flag makes them
        ' visible.
        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        NumberInput.Select()
    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        ' Clearing resets the value to 0, the same starting value that DTtts1_EndStream sets.
        NumberInput.Value = 0
        NumberInput.Select()
    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        ' NumberInput must be focused first because SendKeys types into whichever control has
        ' focus. {SUBTRACT} is the numeric keypad minus key.
        NumberInput.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(".")
    End Sub
    Private Sub GcButtonCalculator0_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        ' The Integer argument is converted to its digit text, so this types the 0 key; the other
        ' digit buttons work the same way.
        SendKeys.SendWait(0)
    End Sub
    Private Sub GcButtonCalculator1_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(1)
    End Sub
    Private Sub GcButtonCalculator2_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(2)
    End Sub
    Private Sub GcButtonCalculator3_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(3)
    End Sub
    Private Sub GcButtonCalculator4_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(4)
    End Sub
    Private Sub GcButtonCalculator5_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(5)
    End Sub
    Private Sub GcButtonCalculator6_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(6)
    End Sub
    Private Sub GcButtonCalculator7_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(7)
    End Sub
    Private Sub GcButtonCalculator8_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(8)
    End Sub
    Private Sub GcButtonCalculator9_Click(sender As System.Object, e As System.EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(9)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'ラベルにタイマーの値を表示します。
        '返される値には、最後に Start を呼び出し、最後に Stop を呼び出して から経過した時間が反映されます。

        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub

    Private Sub GcShapeHome_Click(sender As System.Object, e As System.EventArgs) Handles GcShapeHome.Click

        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()

        ' fMsgbox leaves its choice in gMsgFlg: 0 stays on the drill, and 1 leaves for the menu.
        ' The quit log, written with time 0, is skipped when no answer has been logged.
        Select Case gMsgFlg
            Case 0
                Exit Sub
            Case 1
                If gLOG_Data.Length <> 0 Then '終了ログ出力判定
                    gLOG_Akbn = 2 '中止ログ
                    gLOG_Atime = 0
                    Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub DTtts1_EndStream(sender As Object, e As CreateSystem.DTalker.DTtts.EndStreamEventArgs) Handles DTtts1.EndStream
        ' Runs when speech finishes. It enables the answer box at 0, shows and enables the
        ' calculator, resets GcLabelMaru and GcLabelBatu through OB_EV_Set, and only then resumes
        ' timing.
        GcShape.Enabled = False
        GcShape.Refresh()

        NumberInput.Visible = True
        NumberInput.Enabled = True
        NumberInput.Value = 0

        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        gCalculatorFlg = True
        電卓表示処理(True)

        OB_EV_Set(GcLabelMaru, False, False)
        OB_EV_Set(GcLabelBatu, False, False)

        NumberInput.Select()
        ' Setting wIflg here lets the next Enter in NumberInput submit the answer.
        wIflg = True

        'ストップウオッチのカウントをスタートします。
        _stopwatch.Start()

    End Sub

    ''' <summary>
    ''' Holds one control's location, size, font and visibility together.
    ''' </summary>
    Private Structure ResizeState
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
End Class
