' Runs a timed drill in which each problem shows one number and the player enters the number that
' brings it to 5 or to 10, depending on gMkbn. 開始処理 fills _recordGrid with random pairs, resets
' the log and starts Timer1 and _stopwatch. Each entry goes through InputData into the highlighted
' LAnswer slot, and チェック処理 checks it. A wrong answer keeps Mcnt on the same problem; a right one
' advances it. When Mcnt passes 10 or 100, the results are shown page by page, logged through
' Log_Update, and compared with the best time.
Imports System.Drawing.Color
Imports System.Drawing
Imports System.Threading
Imports Microsoft.VisualBasic.DateAndTime
Imports DTtts

Partial Public Class fすうトレともだち
    Inherits Form

    ''' <summary>
    ''' Sets gOkbn(1) to the highest of the three thresholds (GcLTime1..3 tags) that the best time
    ''' meets or beats, and reveals the matching CountLabels; later checks overwrite earlier ones,
    ''' e.g. best 25.0 against 30/28/20 gives 2. A best tag of 0 means no record yet, which leaves
    ''' gOkbn(1) at 0.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0

        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                CountLabel1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                CountLabel2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                CountLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If

        Me.Refresh()

    End Sub

    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        GcButtonStartB.Visible = False
        開始処理()
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        開始処理()
    End Sub

    ''' <summary>
    ''' A non-empty gLOG_Data means at least one answer was judged this round, so the unfinished
    ''' attempt is closed in the log with Akbn 2 and zero time before leaving.
    ''' </summary>
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Call Log_Update()
        End If
        PlaySound(My.Resources.sousa)
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub

    Private Sub 開始処理()
        '初期表示
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Log_Insert()
        GcLTime.Text = "0.00秒"
        ' Column 0 gets the shown number and column 1 its complement to the target sum (5 for
        ' modes 3 and 5, 10 for modes 4 and 9); modes 3 and 4 generate 10 problems, 5 and 9
        ' generate 100. Column 1 is later overwritten with the player's answer.
        Dim w1 As Integer
        wStartFlg = False
        Select Case gMkbn
            Case 3
                For icnt As Integer = 1 To 10 Step 1
                    w1 = GetRandom(w1, 1, 4)
                    _recordGrid(icnt, 0) = w1
                    _recordGrid(icnt, 1) = (5 - w1)
                Next
            Case 4
                For icnt As Integer = 1 To 10 Step 1
                    w1 = GetRandom(w1, 1, 9)
                    _recordGrid(icnt, 0) = w1
                    _recordGrid(icnt, 1) = (10 - w1)
                Next
            Case 5
                For icnt As Integer = 1 To 100 Step 1
                    w1 = GetRandom(w1, 1, 4)
                    _recordGrid(icnt, 0) = w1
                    _recordGrid(icnt, 1) = (5 - w1)
                Next
            Case 9
                For icnt As Integer = 1 To 100 Step 1
                    w1 = GetRandom(w1, 1, 9)
                    _recordGrid(icnt, 0) = w1
                    _recordGrid(icnt, 1) = (10 - w1)
                Next
        End Select
        '問題表示用
        For icnt As Integer = 1 To 10 Step 1
            _labelTexts(icnt).Text = ""
            LAnswer(icnt).Text = ""
            _guessLabels(icnt).Image = Nothing
        Next
        LeftButton.Visible = False
        RightButton.Visible = False
        Me.Refresh()

        PlaySound(My.Resources.countdown)

        ' Blocks the UI thread while the countdown sound plays, so no input is handled until it
        ' ends.
        System.Threading.Thread.Sleep(3250)

        GcLW.Visible = False
        MarkLabel1.Visible = False
        MarkLabel2.Visible = False
        MarkLabel3.Visible = False
        LabelM4.Visible = False
        ResultPicture1.Visible = False
        ResultPicture2.Visible = False
        ResultPicture3.Visible = False
        CountLabel1.Visible = False
        CountLabel2.Visible = False
        CountLabel3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False

        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False

        NumberInput.Visible = True
        NumberInput.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        NumberInput.Select()

        ' The calculator pad starts shown and enabled for every new round.
        gCalculatorFlg = True
        Call 電卓表示処理(True)

        ' Mcnt is the 1-based current problem number shared by every handler below; 0 means no
        ' round is running.
        Mcnt = 1

        Call 問題表示(Mcnt)

        Call InputColor(Mcnt, True)
        Me.Refresh()
        Timer1.Enabled = True
        _stopwatch.Reset()
        _stopwatch.Start()
    End Sub


    ''' <summary>
    ''' Refills the ten problem labels only when wCnt is the first problem of a block of ten.
    ''' Example: wCnt 11 becomes 10, w10 = 10 - 10 + 1 = 1, so the labels show records 11..20. With
    ''' wCnt 13, w10 is 3 and nothing changes.
    ''' </summary>
    Private Sub 問題表示(ByVal wCnt As Integer)
        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt - 1
        ' Computes the 1..10 row on screen for the zero-based index: the remainder after dividing
        ' by ten, plus one.
        Dim w10 As Integer = wCnt - Fix(wCnt / 10) * 10 + 1

        If w10 = 1 Then
            For icnt As Integer = 1 To 10 Step 1
                _labelTexts(icnt).Text = _recordGrid(wCnt + icnt, 0)
                LAnswer(icnt).Text = ""
            Next
        End If
    End Sub

    ''' <summary>
    ''' Every key release copies the input's current value into the answer slot, so typing shows
    ''' live. Enter also judges the answer. Nothing happens until wStartFlg is true, and 開始処理 sets
    ''' it False.
    ''' </summary>
    Private Sub NumberInput_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyUp
        If wStartFlg Then
            Call InputData(Mcnt)

            If e.KeyCode = Keys.Enter Then
                Call チェック処理(Mcnt)
            End If
        End If
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        NumberInput.Select()
        Call InputData(Mcnt)
        Call チェック処理(Mcnt)
    End Sub


    ''' <summary>
    ''' Writes NumberInput's value into the on-screen slot for problem wCnt; Mcnt 0 makes it a no-op
    ''' after a round ends.
    ''' </summary>
    Private Sub InputData(ByVal wCnt As Integer)
        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt - 1
        Dim w10 As Integer = wCnt - Fix(wCnt / 10) * 10 + 1
        '解答 入力
        LAnswer(w10).Text = NumberInput.Value
    End Sub

    ''' <summary>
    ''' Highlights (True) or clears (False) the slot for wCnt. A slot number 1..10 passed instead of
    ''' a problem number maps back to the same slot, e.g. 10 gives 9, then slot 10.
    ''' </summary>
    Private Sub InputColor(ByVal wCnt As Integer, ByVal Kbn As Boolean)
        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt - 1
        Dim w10 As Integer = wCnt - Fix(wCnt / 10) * 10 + 1
        '解答 色
        If Kbn Then
            LAnswer(w10).BackColor = Color.Yellow
        Else
            LAnswer(w10).BackColor = Color.White
        End If


    End Sub


    ''' <summary>
    ''' Judges the current problem. Callers pass Mcnt, and the grid is indexed by Mcnt directly,
    ''' while wCnt only locates the on-screen slot.
    ''' </summary>
    Private Sub チェック処理(ByVal wCnt As Integer)
        If wCnt = 0 Then
            Exit Sub
        End If


        wCnt = wCnt - 1
        Dim w10 As Integer = wCnt - Fix(wCnt / 10) * 10 + 1

        ' Replaces the expected complement with the typed text, so the sum check below and 解答表示
        ' both use the player's answer.
        _recordGrid(Mcnt, 1) = LAnswer(w10).Text

        Select Case gMkbn
            Case 3
                ' On a wrong sum, "2" is appended to the comma-separated log, the slot is cleared
                ' and the sub exits without advancing, so the same problem must be retried. A
                ' correct sum appends "1"; a miss then a hit gives "2,1".
                If _recordGrid(Mcnt, 0) + _recordGrid(Mcnt, 1) <> 5 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    PlaySound(My.Resources.Buzzer)
                    LAnswer(w10).Text = ""
                    NumberInput.Value = 0
                    NumberInput.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    PlaySound(My.Resources.Answer)
                End If
            Case 4
                If _recordGrid(Mcnt, 0) + _recordGrid(Mcnt, 1) <> 10 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    PlaySound(My.Resources.Buzzer)
                    LAnswer(w10).Text = ""
                    NumberInput.Value = 0
                    NumberInput.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    PlaySound(My.Resources.Answer)
                End If
            Case 5
                If _recordGrid(Mcnt, 0) + _recordGrid(Mcnt, 1) <> 5 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    PlaySound(My.Resources.Buzzer)
                    LAnswer(w10).Text = ""
                    NumberInput.Value = 0
                    NumberInput.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    PlaySound(My.Resources.Answer)
                End If
            Case 9
                If _recordGrid(Mcnt, 0) + _recordGrid(Mcnt, 1) <> 10 Then
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "2"
                    Else
                        gLOG_Data = gLOG_Data & ",2"
                    End If
                    PlaySound(My.Resources.Buzzer)
                    LAnswer(w10).Text = ""
                    NumberInput.Value = 0
                    NumberInput.Select()
                    Exit Sub
                Else
                    If gLOG_Data.Length = 0 Then
                        gLOG_Data = "1"
                    Else
                        gLOG_Data = gLOG_Data & ",1"
                    End If
                    PlaySound(My.Resources.Answer)
                End If
        End Select

        Mcnt += 1

        ' Must match the counts generated in 開始処理; any other gMkbn leaves wMax 0, so the first
        ' correct answer would end the round.
        Dim wMax As Integer
        Select Case gMkbn
            Case 3
                wMax = 10
            Case 4
                wMax = 10
            Case 5
                wMax = 100
            Case 9
                wMax = 100
        End Select

        If Mcnt <= wMax Then
            If Mcnt > 1 Then
                ' w10 still holds the slot just answered, so passing it un-highlights that slot.
                Call InputColor(w10, False)
            End If
            wCnt = Mcnt - 1
            w10 = wCnt - Fix(wCnt / 10) * 10 + 1

            Call InputColor(w10, True)


            Call 問題表示(Mcnt)

            NumberInput.Value = 0
            NumberInput.Select()
            ' InputData writes the reset value 0 into the new slot, and the next line blanks it so
            ' the row starts empty.
            Call InputData(Mcnt)
            LAnswer(w10).Text = ""
        Else
            'タイマー停止
            _stopwatch.Stop()
            ' kbn is never changed from True here, so the record test below depends only on the
            ' times.
            Dim kbn As Boolean = True
            wPage = 1
            Call 解答表示()
            Timer1.Enabled = False
            ' Mcnt - 1 equals wMax here, i.e. the last slot (10 for both 10 and 100).
            Call InputColor(Mcnt - 1, False)
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()
            NumberInput.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False
            gCalculatorFlg = False
            Call 電卓表示処理(False)
            '答え確認かくにん
            GcLW.Visible = True
            MarkLabel1.Visible = True
            MarkLabel2.Visible = True
            MarkLabel3.Visible = True
            LabelM4.Visible = True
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

            'ログ記録
            gLOG_Akbn = 1
            ' GcLTime.Tag holds the elapsed time shown in GcLTime and is logged as the attempt
            ' time with result kind 1.
            gLOG_Atime = GcLTime.Tag
            Call Log_Update()

            LabelM4.Text = ""
            ' A best tag of 0 means no record exists, so any finished time becomes the new best.
            ' Example: best 0 with 18.40 gives a new record, and a later 19.00 does not beat
            ' 18.40.
            If kbn And (CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then
                LabelM4.Text = "しんきろく！"
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag
                Call ベストチェック()
                Call Set_進捗すうトレ()
            End If

            Call ベストチェック()

            Me.Refresh()
            ' Resetting to 0 makes InputData, InputColor, 問題表示 and チェック処理 return at once until the
            ' next start.
            Mcnt = 0

        End If
    End Sub

    ''' <summary>
    ''' wPage is not clamped here; only the button visibility set by 解答表示 keeps it within 1..10.
    ''' </summary>
    Private Sub RightButton_Click(sender As Object, e As EventArgs) Handles RightButton.Click
        wPage += 1
        Call 解答表示()
    End Sub

    Private Sub LeftButton_Click(sender As Object, e As EventArgs) Handles LeftButton.Click
        wPage += -1
        Call 解答表示()
    End Sub

    ''' <summary>
    ''' Only the 100-problem modes page through results; pages 1 and 10 hide the button that would
    ''' leave the range. Modes 3 and 4 leave both buttons hidden as 開始処理 set them.
    ''' </summary>
    Private Sub 解答表示()
        If gMkbn = 5 Or gMkbn = 9 Then
            Select Case wPage
                Case 1
                    LeftButton.Visible = False
                    RightButton.Visible = True
                Case 2, 3, 4, 5, 6, 7, 8, 9
                    LeftButton.Visible = True
                    RightButton.Visible = True
                Case 10
                    LeftButton.Visible = True
                    RightButton.Visible = False
            End Select
        End If
        Dim icnt As Integer
        Dim w10 As Integer = (wPage - 1) * 10
        ' 表示部
        For icnt = 1 To 10 Step 1
            ' Maps row icnt of page wPage to a record, e.g. page 3 row 4 gives 4 + 20 = record 24.
            w10 = icnt + ((wPage - 1) * 10)
            _labelTexts(icnt).Text = _recordGrid(w10, 0)
            LAnswer(icnt).Text = _recordGrid(w10, 1)
            Select Case gMkbn
                Case 3
                    ' Selects the mark kind for Get_MarubatuSmall: 2 when the stored pair misses
                    ' the target sum, 1 when it reaches it; the answer itself is passed along with
                    ' the size 60.
                    If _recordGrid(w10, 0) + _recordGrid(w10, 1) <> 5 Then
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 2, 60, _recordGrid(w10, 1))
                    Else
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 1, 60, _recordGrid(w10, 1))
                    End If
                Case 4
                    If _recordGrid(w10, 0) + _recordGrid(w10, 1) <> 10 Then
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 2, 60, _recordGrid(w10, 1))
                    Else
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 1, 60, _recordGrid(w10, 1))
                    End If
                Case 5
                    If _recordGrid(w10, 0) + _recordGrid(w10, 1) <> 5 Then
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 2, 60, _recordGrid(w10, 1))
                    Else
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 1, 60, _recordGrid(w10, 1))
                    End If
                Case 9
                    If _recordGrid(w10, 0) + _recordGrid(w10, 1) <> 10 Then
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 2, 60, _recordGrid(w10, 1))
                    Else
                        _guessLabels(icnt).Image = Get_MarubatuSmall(_guessLabels(icnt), 1, 60, _recordGrid(w10, 1))
                    End If
            End Select

        Next

    End Sub

    ''' <summary>
    ''' Builds a random order of the digits 0..9 in _numberCounts(1..10). Random draws fill slots
    ''' 1..9 with distinct digits, retrying on repeats; the single digit never drawn goes into slot
    ''' 10.
    ''' </summary>
    Private Sub GetwSu()
        Dim icnt As Integer
        Dim wUse(10) As Boolean
        Dim wNOWSu As Integer
        'すう　配列初期化
        For icnt = 0 To 9 Step 1
            wUse(icnt) = False
        Next
        '最初だけ
        wNOWSu = 0


        '配列生成 0～9
        icnt = 0
        Do
            'ランダムで現在地　　0-9
            wNOWSu = GetRandom(wNOWSu, 1, 10) - 1

            ' Repeated draws are skipped, so the loop runs until nine distinct digits are placed.
            If wUse(wNOWSu) = False Then
                wUse(wNOWSu) = True
                _numberCounts(icnt + 1) = wNOWSu
                icnt += 1
            End If
        Loop While icnt < 9
        'の残り
        For icnt = 0 To 9 Step 1
            If wUse(icnt) = False Then
                _numberCounts(10) = icnt
            End If
        Next
    End Sub

    ''' <summary>
    ''' Visibility follows gCalculatorFlg, and clickability follows wEnabled, so the pad can be
    ''' shown but disabled.
    ''' </summary>
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)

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
    ''' <summary>
    ''' Toggles whether the pad is shown; it stays enabled whenever it is visible through this
    ''' button.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If

        Call 電卓表示処理(True)
        NumberInput.Select()
    End Sub

    ''' <summary>
    ''' Clears the entry to 0 and mirrors it into the current answer slot at once, because no key
    ''' event fires here.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Value = 0
        NumberInput.Select()

        Call InputData(Mcnt)
    End Sub
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click

        PlaySound(My.Resources.sousa)

        ' Focus must move to NumberInput first so the simulated key lands there; its KeyUp handler
        ' then copies the value into the answer slot.
        NumberInput.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        ' SendWait takes a string; the integer is converted to "0", so the digit is typed as if
        ' pressed.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(2)
    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(3)
    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(4)
    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(6)
    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(7)
    End Sub


End Class
