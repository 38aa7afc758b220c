' Runs a timed 10×10 addition drill: a start fills the top row and the left column with shuffled
' digits 0–9 and stores each cell's expected sum in its Tag. The learner then fills the cells one
' at a time in row order through a numeric editor or on-screen keypad. _currentQuestion holds the
' active cell from 1 to 100 and is 0 when no drill is running, so InputData, InputColor and チェック処理
' do nothing between drills. Each answer adds "1" (correct) or "2" (wrong) to gLOG_Data, and only
' a correct answer moves on. After the hundredth cell the stopwatch time is logged and compared
' with the best time. The twenty digits of the last new drill are kept as comma-separated text in
' GcButtonPlayback.Tag so the same drill can be replayed.
Partial Public Class f演習すうトレ百ます
    Inherits System.Windows.Forms.Form

    Private Structure ControlSnapshot
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

    ''' <summary>
    ''' Sets gOkbn(1) to the highest of the three target times that the best time meets, showing a
    ''' label for each one met, and leaves it 0 when no best time exists yet. The checks run in
    ''' order 1, 2, 3, so the last passing one wins: with a best of 40 and targets of 60, 45 and 30,
    ''' labels 1 and 2 show and gOkbn(1) becomes 2.
    ''' </summary>
    Private Sub ベストチェック()

        gOkbn(1) = 0

        ' A best time of 0 means no record yet, so no target is checked.
        If GcLBTime.Tag <> 0 Then
            'ターンのベストハイスコアチェック
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                CorrectLabel1.Visible = True
                gOkbn(1) = 1
            End If

            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                CorrectLabel2.Visible = True
                gOkbn(1) = 2
            End If

            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                CorrectLabel3.Visible = True
                gOkbn(1) = 3
            End If

        End If

        Me.Refresh()

    End Sub
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        Call 開始処理(True)
    End Sub

    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        Call 開始処理(False)
    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        ' When any answer has been logged since the last start, the record is closed with kind 2
        ' and zero time before the form is left.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Call Log_Update()
        End If
        Call PlaySound(My.Resources.sousa)
        f演習コンテンツ.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts a drill. True draws new digits, and False replays the digits saved by MonSave. It
    ''' clears the grid, waits out the countdown, sets the expected sums, shows the input controls
    ''' and starts timing at cell 1.
    ''' </summary>
    Private Sub 開始処理(wKbn As Boolean)
        Dim wData As String
        Dim wSplit() As String
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim p As Integer

        Call AnswerInput.Select()

        GcButtonAgainB.Visible = False
        GcButtonStartB.Visible = False
        GcButtonPlayback.Enabled = False
        GcButtonRecord.Enabled = False

        'LOG出力
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Call Log_Insert()

        GcLTime.Text = "0.00秒"

        For i = 1 To 10
            _problemValues(i).Text = ""
            _answerValues(i).Text = ""
        Next
        For j = 1 To 10
            For k = 1 To 10
                LAnswer(j, k).Text = ""
                LAnswer(j, k).BackColor = Color.White
                LAnswer(j, k).Image = Nothing
            Next
        Next


        ' The cleared grid is painted before the Sleep below, because the sleep blocks the UI
        ' thread for the length of the countdown.
        Me.Refresh()

        Call PlaySound(My.Resources.countdown)     'フレーズドリル開始・音   
        'カウントダウン待ち
        Threading.Thread.Sleep(3250)

        If wKbn = True Then
            '乱数取得 
            Call GetwSu()
            For i = 1 To 10
                _problemValues(i).text = _numberList(i)
            Next
            '乱数取得 
            Call GetwSu()
            For i = 1 To 10
                _answerValues(i).text = _numberList(i)
            Next

            ' Only new drills are saved for replay, so a replay keeps the stored digits unchanged.
            Call MonSave()

        Else
            '前回を再現
            wData = CStr(GcButtonPlayback.Tag)
            wSplit = wData.Split(CChar(",")) 'カンマで分割して配列に格納する

            p = 0
            For i = 0 To 19

                k = i + 1
                ' Positions 1–10 go to the top row, and positions 11–20 go to the left column
                ' after subtracting 10.
                If k <= 10 Then
                    _problemValues(k).text = wSplit(p)
                Else
                    k = k - 10
                    _answerValues(k).text = wSplit(p)
                End If
                p = p + 1
            Next

        End If


        '解答合計設定
        For j = 1 To 10
            For k = 1 To 10
                ' Row j takes its digit from the left column and column k from the top row: with
                ' _problemValues(3)=7 and _answerValues(2)=5, cell (2,3) expects 12.
                LAnswer(j, k).tag = CInt(_problemValues(k).text) + CInt(_answerValues(j).text)
            Next
        Next

        WinLabel.Visible = False
        ResultLabel1.Visible = False
        ResultLabel2.Visible = False
        ResultLabel3.Visible = False
        ResultLabel4.Visible = False

        ResultPicture1.Visible = False
        ResultPicture2.Visible = False
        ResultPicture3.Visible = False

        CorrectLabel1.Visible = False
        CorrectLabel2.Visible = False
        CorrectLabel3.Visible = False

        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False

        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False

        AnswerInput.Visible = True
        AnswerInput.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True

        AnswerInput.Select()

        ' The flag must be set before 電卓表示処理, because that method takes its visibility from the
        ' flag and its enabled state from the argument.
        gCalculatorFlg = True   '電卓表示フラグon
        Call 電卓表示処理(True)       '電卓表示処理

        Me.Refresh()

        _currentQuestion = 1
        Call InputColor(_currentQuestion, True)
        Call InputData(_currentQuestion)

        ' The stopwatch is reset after the countdown sleep, so the countdown is not counted in the
        ' time.
        Timer1.Enabled = True
        _stopwatch.Reset()
        _stopwatch.Start()


    End Sub

    Private Sub AnswerInput_KeyUp(sender As Object, e As KeyEventArgs) Handles AnswerInput.KeyUp
        ' Each key release copies the editor's current value into the active cell, so the cell
        ' text always matches what チェック処理 compares.
        Call InputData(_currentQuestion)
    End Sub
    Private Sub AnswerInput_KeyDown(sender As Object, e As KeyEventArgs) Handles AnswerInput.KeyDown

        If e.KeyCode = Keys.Enter Then
            Call チェック処理(_currentQuestion)
        End If

    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click

        Call AnswerInput.Select()
        Call チェック処理(_currentQuestion)

    End Sub
    ''' <summary>
    ''' Maps a cell number from 1 to 100 to its row and column in row order. Adding 10 and dividing
    ''' by 10 gives the row, and the remainder gives the column. A remainder of 0 means column 10 of
    ''' the row before: 23 becomes row 3, column 3, and 30 becomes 40, which gives row 4, column 0,
    ''' adjusted to row 3, column 10.
    ''' </summary>
    Private Sub InputData(wCnt As Integer)
        Dim wGyo As Integer
        Dim wRetu As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10
        wGyo = Fix(wCnt / 10)
        wRetu = wCnt - (wGyo * 10)

        If wRetu = 0 Then
            wGyo = wGyo - 1
            wRetu = 10
        End If

        LAnswer(wGyo, wRetu).text = AnswerInput.Value

    End Sub
    ''' <summary>
    ''' Uses the same cell-number mapping as InputData: True marks the active cell yellow, and False
    ''' returns it to white.
    ''' </summary>
    Private Sub InputColor(wCnt As Integer, Kbn As Boolean)
        Dim wGyo As Integer
        Dim wRetu As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10
        wGyo = Fix(wCnt / 10)
        wRetu = wCnt - (wGyo * 10)

        If wRetu = 0 Then
            wGyo = wGyo - 1
            wRetu = 10
        End If

        If Kbn = True Then
            LAnswer(wGyo, wRetu).backcolor = Color.Yellow
        Else
            LAnswer(wGyo, wRetu).backcolor = Color.White
        End If


    End Sub

    ''' <summary>
    ''' Checks the active cell's text against its stored sum. A correct answer advances
    ''' _currentQuestion, and a wrong one keeps the learner on the same cell. The learner then
    ''' continues to the next cell, or the drill is finished after the hundredth.
    ''' </summary>
    Private Sub チェック処理(wCnt As Integer)
        Dim wGyo As Integer
        Dim wRetu As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10
        wGyo = Fix(wCnt / 10)
        wRetu = wCnt - (wGyo * 10)

        If wRetu = 0 Then
            wGyo = wGyo - 1
            wRetu = 10
        End If


        If LAnswer(wGyo, wRetu).Text = LAnswer(wGyo, wRetu).Tag Then
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data + ",1"
            End If
            _currentQuestion += 1
            Call PlaySound(My.Resources.Answer)     '◯音
        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data + ",2"
            End If
            Call PlaySound(My.Resources.Buzzer)
        End If

        ' After a wrong answer _currentQuestion is unchanged, so the previous cell is whitened
        ' again and the same cell stays highlighted with its entry reset to 0.
        If _currentQuestion <= 100 Then
            If _currentQuestion > 1 Then
                Call InputColor(_currentQuestion - 1, False)
            End If
            Call InputColor(_currentQuestion, True)
            AnswerInput.Value = 0
            AnswerInput.Select()
            Call InputData(_currentQuestion)
        Else
            _stopwatch.Stop()
            Timer1.Enabled = False
            ' _currentQuestion is 101 here, so the cell whitened is cell 100.
            Call InputColor(_currentQuestion - 1, False)
            GcButtonRecord.Enabled = True
            GcButtonAgainB.Visible = True
            Call GcButtonAgainB.Select()
            If Len(GcButtonPlayback.Tag) <> 0 Then
                GcButtonPlayback.Enabled = True
            End If

            AnswerInput.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False

            gCalculatorFlg = False   '電卓表示フラグoff
            Call 電卓表示処理(False)       '電卓表示処理

            WinLabel.Visible = True
            ResultLabel1.Visible = True
            ResultLabel2.Visible = True
            ResultLabel3.Visible = True
            ResultLabel4.Visible = True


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

            'LOG出力
            gLOG_Akbn = 1
            ' The logged time is the last value Timer1_Tick wrote into GcLTime.Tag.
            gLOG_Atime = CDec(GcLTime.Tag)
            Call Log_Update()

            Dim wManKey As ContentsData
            wManKey = arContentsData.Item(mSoroban.CurrentRow)

            GcButtonAgainB.Visible = False
            GcButtonEnd.Focus()

            ' The exercise progress is updated unless gContents is -1.
            If gContents <> -1 Then
                Call Set_進捗演習(gMaxContents - gContents)
            End If

            ResultLabel4.Text = ""

            ' A new record is taken when this run is faster or when there is no best time yet (0).
            ' The best time's text, tag and gBTime are then replaced before the targets are
            ' checked again.
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                ResultLabel4.Text = "しんきろく！"
                gRData = CStr(GcButtonPlayback.Tag)  '記録用データ
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = CDec(GcLTime.Tag)
                Call ベストチェック()
                Call Set_進捗すうトレ()
            End If

            Call ベストチェック()

            Me.Refresh()
            ' Setting 0 turns the cell methods into no-ops, so key presses after the drill cannot
            ' write into the grid.
            _currentQuestion = 0
        End If

    End Sub

    ''' <summary>
    ''' Fills _numberList(1) to _numberList(10) with the digits 0–9 in random order. Draws are
    ''' repeated until nine distinct digits are collected, and the one digit never drawn goes into
    ''' the tenth slot.
    ''' </summary>
    Private Sub GetwSu()

        Dim wInt As Integer
        Dim Hit(10) As Boolean
        Dim wRand As Decimal
        Dim i As Integer


        For i = 0 To 9
            Hit(i) = False
        Next

        wInt = 0
        i = 0
        Do

            ' GetRandom's result minus one is used directly as the index into Hit, so repeated
            ' digits are discarded by the Hit check.
            wRand = GetRandom(wInt, 1, 10) - 1
            wInt = wRand
            If Hit(wInt) = False Then
                Hit(wInt) = True
                _numberList(i + 1) = wInt
                i = i + 1
            End If
        Loop While i < 9

        ' After nine distinct draws from 0–9 exactly one index is still False, and that digit
        ' becomes the last entry.
        For i = 0 To 9
            If Hit(i) = False Then
                _numberList(10) = i
            End If
        Next

    End Sub

    ''' <summary>
    ''' Visibility of every keypad button follows gCalculatorFlg and enabled state follows wEnabled,
    ''' so the keypad can be hidden while staying enabled, or shown but disabled.
    ''' </summary>
    Private Sub 電卓表示処理(wEnabled As Boolean)
        '電卓表示処理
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

    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        ' Toggles only the keypad's visibility, and the buttons stay enabled.
        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If

        Call 電卓表示処理(True)       '電卓表示処理

        Call AnswerInput.Select()

    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        ' Setting Value directly raises no key event, so InputData is called here to copy the zero
        ' into the active cell.
        AnswerInput.value = 0
        AnswerInput.Select()
        InputData(_currentQuestion)
    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        ' SendKeys goes to the focused control, which is why the editor is selected first.
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        ' SendKeys types into the focused control, so the editor is selected first. The resulting
        ' key release copies the value into the cell through AnswerInput_KeyUp.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(2)
    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(3)
    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(4)
    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(6)
    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(7)
    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        Call AnswerInput.Select()
        SendKeys.SendWait(9)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Elapsed milliseconds are truncated to hundredths of a second: 12345 ms becomes 1234.5,
        ' then 1234 after Fix, then 12.34. The Tag keeps the plain number for later CDec
        ' comparisons, and the Text adds the seconds unit.
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub


    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        Call PlaySound(My.Resources.sousa)     '操作音
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        ' fMsgbox runs modally and reports the choice in gMsgFlg: 0 stays on this form, and 1 logs
        ' any unfinished answers and returns to the menu.
        fMsgbox.ShowDialog()

        Select Case gMsgFlg
            Case 0

            Case 1

                'LOG出力
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Call Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Builds the replay text: ten top-row digits, then ten left-column digits, joined by commas.
    ''' It stores the text in both gRData and GcButtonPlayback.Tag, and the False branch of 開始処理
    ''' reads it back from the Tag.
    ''' </summary>
    Private Sub MonSave()
        Dim i As Integer
        gRData = ""
        For i = 1 To 10
            If i = 1 Then
                gRData += _problemValues(i).Text
            Else
                gRData += "," & _problemValues(i).Text
            End If
        Next

        For i = 1 To 10
            gRData += "," & _answerValues(i).Text
        Next

        GcButtonPlayback.Tag = CStr(gRData)

    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

    Private Sub GcLabel_Click(sender As Object, e As EventArgs) Handles GcLabel.Click

    End Sub

    Private Sub GcButtonPlayback_Click(sender As Object, e As EventArgs) Handles GcButtonPlayback.Click

    End Sub

    Private Sub GcButtonRecord_Click(sender As Object, e As EventArgs) Handles GcButtonRecord.Click

    End Sub
End Class
