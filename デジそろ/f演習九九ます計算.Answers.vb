' Runs a timed 9×9 multiplication grid drill on this form. 開始処理 clears the grid and fills the two
' rows of operands, either in order, shuffled by GetwSu, or from a saved comma-separated record.
' It then stores each cell's expected product in that cell's Tag. Each key release in GcNum copies
' its value into the highlighted cell, and Enter or the decide button passes that cell to チェック処理,
' which logs the result and moves on only when the answer is correct. The shared counter Mcnt
' walks cells 1 to 81 and is set to 0 afterwards, so the input handlers do nothing until the next
' start.
Imports System.Threading

Partial Public Class f演習九九ます計算
    Inherits Form

#Region "処理"
    ''' <summary>
    ''' Runs after each key release so the highlighted cell shows GcNum's current value while it is
    ''' typed; with Mcnt at 0 between runs, InputData returns at once.
    ''' </summary>
    Private Sub GcNum_KeyUp(sender As Object, e As KeyEventArgs) Handles GcNum.KeyUp
        InputData(Mcnt)
    End Sub

    ''' <summary>
    ''' Only Enter submits; other keys are left to GcNum and picked up by the KeyUp handler.
    ''' </summary>
    Private Sub GcNum_KeyDown(sender As Object, e As KeyEventArgs) Handles GcNum.KeyDown

        If e.KeyCode = Keys.Enter Then
            チェック処理(Mcnt)
        End If
    End Sub

    ''' <summary>
    ''' Focus goes back to GcNum before checking so the next answer can be typed without clicking
    ''' the box.
    ''' </summary>
    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        GcNum.Select()
        チェック処理(Mcnt)
    End Sub
    ''' <summary>
    ''' A finished run on the last content (wClearFlg set by チェック処理 and gMaxContents equal to
    ''' gContents) shows the crown screen and leaves the form open. Any other call writes the
    ''' leaving log and returns to the contents form.
    ''' </summary>
    Private Sub 終了処理()
        Dim cd As New ContentsData
        cd = arContentsData(CurrentRow)

        PlaySound(My.Resources.sousa)
        If wClearFlg = True And gMaxContents = gContents Then
            ' Reset first so that a second call, after the crown screen, skips this branch and
            ' reaches the closing path.
            wClearFlg = False

            If gContents <> -1 Then
                Set_進捗演習(gMaxContents - gContents)
            End If

            If gMaxContents = gContents Then
                PlaySound(My.Resources.level_clear)
                ' Storing -1 stops the progress update in チェック処理 from running again for this
                ' content.
                gContents = -1
                ' Only the end button stays usable; the grid, operands, result labels and timers
                ' below are all hidden so just the crown picture and messages remain.
                OB_EV_Set(GcLabelLv, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(GcNum, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(PicOu, True, True)
                GcLabel1.Visible = False
                TextLabel1.Visible = False
                TextLabel2.Visible = False
                TextLabel3.Visible = False
                TextLabel4.Visible = False
                TextLabel5.Visible = False
                TextLabel6.Visible = False
                TextLabel7.Visible = False
                TextLabel8.Visible = False
                TextLabel9.Visible = False
                SecondaryLabel2.Visible = False
                Label21.Visible = False
                Label22.Visible = False
                Label23.Visible = False
                Label24.Visible = False
                Label25.Visible = False
                Label26.Visible = False
                Label27.Visible = False
                Label28.Visible = False
                Label29.Visible = False
                SecondaryLabel3.Visible = False
                Label31.Visible = False
                Label32.Visible = False
                Label33.Visible = False
                Label34.Visible = False
                Label35.Visible = False
                Label36.Visible = False
                Label37.Visible = False
                Label38.Visible = False
                Label39.Visible = False
                SecondaryLabel4.Visible = False
                Label41.Visible = False
                Label42.Visible = False
                Label43.Visible = False
                Label44.Visible = False
                Label45.Visible = False
                Label46.Visible = False
                Label47.Visible = False
                Label48.Visible = False
                Label49.Visible = False
                SecondaryLabel5.Visible = False
                Label51.Visible = False
                Label52.Visible = False
                Label53.Visible = False
                Label54.Visible = False
                Label55.Visible = False
                Label56.Visible = False
                Label57.Visible = False
                Label58.Visible = False
                Label59.Visible = False
                SecondaryLabel6.Visible = False
                Label61.Visible = False
                Label62.Visible = False
                Label63.Visible = False
                Label64.Visible = False
                Label65.Visible = False
                Label66.Visible = False
                Label67.Visible = False
                Label68.Visible = False
                Label69.Visible = False
                SecondaryLabel7.Visible = False
                Label71.Visible = False
                Label72.Visible = False
                Label73.Visible = False
                Label74.Visible = False
                Label75.Visible = False
                Label76.Visible = False
                CellLabel77.Visible = False
                CellLabel78.Visible = False
                CellLabel79.Visible = False
                SecondaryLabel1.Visible = False
                Label11.Visible = False
                Label12.Visible = False
                Label13.Visible = False
                Label14.Visible = False
                Label15.Visible = False
                Label16.Visible = False
                Label17.Visible = False
                Label18.Visible = False
                Label19.Visible = False
                LabelL8.Visible = False
                CellLabel81.Visible = False
                CellLabel82.Visible = False
                CellLabel83.Visible = False
                CellLabel84.Visible = False
                CellLabel85.Visible = False
                CellLabel86.Visible = False
                CellLabel87.Visible = False
                CellLabel88.Visible = False
                CellLabel89.Visible = False
                LabelL9.Visible = False
                CellLabel91.Visible = False
                CellLabel92.Visible = False
                CellLabel93.Visible = False
                CellLabel94.Visible = False
                CellLabel95.Visible = False
                CellLabel96.Visible = False
                CellLabel97.Visible = False
                CellLabel98.Visible = False
                CellLabel99.Visible = False
                WrongLabel.Visible = False
                MemoLabel1.Visible = False
                MemoLabel2.Visible = False
                MemoLabel3.Visible = False
                MemoLabel4.Visible = False
                OutputPicture1.Visible = False
                OutputPicture2.Visible = False
                OutputPicture3.Visible = False
                CounterLabel1.Visible = False
                CounterLabel2.Visible = False
                CounterLabel3.Visible = False
                GcLTime1.Visible = False
                GcLTime2.Visible = False
                GcLTime3.Visible = False
                GcLBTime.Visible = False
                GcLline1.Visible = False
                GcLline2.Visible = False
                GcLline3.Visible = False
                GcLline4.Visible = False
                GcLabel.Visible = False
                GcLTime.Visible = False
                GcLabel2.Visible = False

                ' StrConv with Wide turns the level into full-width characters to match the
                ' Japanese text, so level 3 is shown as ３.
                GcLabelMsg1.Text = "レベル" & StrConv(gMonLv, VbStrConv.Wide) & "をクリアしました"
                GcLabelMsg2.Text = "きんのおうかんを　かくとく"
                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)
                ' Returns without closing so the clear screen stays on display.
                Exit Sub
            End If
        End If
        ' The log kind is 0 at start, 1 on completion and 2 here when leaving, always with zero
        ' time.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2

            gLOG_Atime = 0
            Log_Update()
        End If
        f演習コンテンツ.Show()

        Close()

    End Sub
    ''' <summary>
    ''' wKbn True builds new operands from gMkbn; False replays the operands stored in
    ''' GcButtonPlayback.Tag.
    ''' </summary>
    Private Sub 開始処理(ByVal wKbn As Boolean)
        wClearFlg = False
        GcNum.Select()
        GcButtonAgainB.Visible = False
        GcButtonStartB.Visible = False
        GcButtonPlayback.Enabled = False
        GcButtonRecord.Enabled = False

        ' Log state starts fresh: kind 0, zero time and an empty answer string that チェック処理 appends
        ' to.
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""

        Log_Insert()
        GcLTime.Text = "0.00秒"
        For i As Integer = 1 To 9
            _leftOperands(i).Text = ""
            _bottomLabels(i).Text = ""
        Next

        For i As Integer = 1 To 9
            For j As Integer = 1 To 9
                LAnswer(i, j).Text = ""
                LAnswer(i, j).BackColor = Color.White
                LAnswer(i, j).Image = Nothing

            Next
        Next
        ' Repaints the emptied grid before the blocking sleep; otherwise the old values would stay
        ' on screen during the countdown.
        Me.Refresh()

        PlaySound(My.Resources.countdown)


        ' Blocks the UI thread for 3.25 seconds after the countdown sound starts, so no input is
        ' processed until the operands appear.
        Thread.Sleep(3250)

        If wKbn = True Then
            ' 11 puts 1–9 in order on both sides, 12 keeps the left side in order and shuffles the
            ' bottom, and 13 shuffles both sides with separate GetwSu calls.
            Select Case gMkbn
                Case 11
                    For i As Integer = 1 To 9
                        _leftOperands(i).Text = i
                    Next
                    For i As Integer = 1 To 9
                        _bottomLabels(i).Text = i
                    Next
                Case 12
                    For i As Integer = 1 To 9
                        _leftOperands(i).Text = i
                    Next

                    GetwSu()
                    For i As Integer = 1 To 9
                        _bottomLabels(i).Text = _numbers(i)
                    Next
                Case 13
                    GetwSu()
                    For i As Integer = 1 To 9
                        _leftOperands(i).Text = _numbers(i)
                    Next
                    GetwSu()
                    For i As Integer = 1 To 9
                        _bottomLabels(i).Text = _numbers(i)
                    Next

            End Select
        Else
            Dim fDa As String
            Dim strAry() As String
            ' Split entries 0–9 go to left indices 1–10 and entries 10–19 go to bottom indices
            ' 1–10, in order.
            fDa = CType(GcButtonPlayback.Tag, String)
            '" , " を区切り文字にする
            strAry = fDa.Split(","c)
            For i As Integer = 0 To 19
                Dim ia As Integer = i + 1
                If ia <= 10 Then
                    _leftOperands(ia).Text = strAry(i)
                Else
                    ia = ia - 10
                    _bottomLabels(ia).Text = strAry(i)
                End If
            Next
        End If
        ' Each Tag holds the expected product for チェック処理. LAnswer(i, j) multiplies left operand j
        ' by bottom label i, so left 3 and bottom 7 give 21 in LAnswer(7, 3).
        For i As Integer = 1 To 9
            For j As Integer = 1 To 9
                LAnswer(i, j).Tag = CInt(_leftOperands(j).Text) * CInt(_bottomLabels(i).Text)
            Next
        Next

        WrongLabel.Visible = False
        MemoLabel1.Visible = False
        MemoLabel2.Visible = False
        MemoLabel3.Visible = False
        MemoLabel4.Visible = False
        OutputPicture1.Visible = False
        OutputPicture2.Visible = False
        OutputPicture3.Visible = False
        CounterLabel1.Visible = False
        CounterLabel2.Visible = False
        CounterLabel3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False

        GcNum.Visible = True
        GcNum.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True

        GcNum.Select()

        gCalculatorFlg = True
        電卓表示処理(True)
        Me.Refresh()

        ' Mcnt is the 1-based position of the current cell and must be 1 before the highlight and
        ' the first InputData so that input lands in the first cell.
        Mcnt = 1

        InputColor(Mcnt, True)

        InputData(Mcnt)
        ' Timer1 and the stopwatch start last, so the countdown and setup are not counted in the
        ' time.
        Timer1.Enabled = True
        _stopwatch.Reset()
        _stopwatch.Start()

    End Sub
    ''' <summary>
    ''' Maps position wCnt (1–81) to a cell and writes GcNum's value into it. Adding 9 and dividing
    ''' gives the first index: 1 becomes 10, giving iX 1 and iY 1. 9 becomes 18, giving iY 0, which
    ''' is corrected to iX 1 and iY 9. 81 gives iX 9 and iY 9. Each run of nine positions therefore
    ''' fills one first index.
    ''' </summary>
    Private Sub InputData(ByVal wCnt As Integer)
        ' 0 means no drill is running; the mapping would otherwise give iX 0.
        If wCnt = 0 Then Exit Sub

        wCnt = wCnt + 9
        Dim iX As Integer = Fix(wCnt / 9)
        Dim iY As Integer = wCnt - (iX * 9)
        If iY = 0 Then
            iX = iX - 1
            iY = 9
        End If
        LAnswer(iX, iY).Text = GcNum.Value

    End Sub
    ''' <summary>
    ''' Uses the same position-to-cell mapping as InputData; Kbn True paints the current cell yellow
    ''' and False returns it to white.
    ''' </summary>
    Private Sub InputColor(ByVal wCnt As Integer, ByVal Kbn As Boolean)
        If wCnt = 0 Then Exit Sub

        wCnt = wCnt + 9
        Dim iX As Integer = Fix(wCnt / 9)
        Dim iY As Integer = wCnt - (iX * 9)
        If iY = 0 Then
            iX = iX - 1
            iY = 9
        End If
        If Kbn = True Then
            LAnswer(iX, iY).BackColor = Color.Yellow
        Else
            LAnswer(iX, iY).BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' A correct answer logs 1 and advances Mcnt. A wrong one logs 2 and keeps the same cell, so
    ''' the player retries until correct. The log builds up as a comma-separated sequence such as
    ''' 1,2,1.
    ''' </summary>
    Private Sub チェック処理(ByVal wCnt As Integer)
        If wCnt = 0 Then Exit Sub

        wCnt = wCnt + 9
        Dim iX As Integer = Fix(wCnt / 9)
        Dim iY As Integer = wCnt - (iX * 9)
        If iY = 0 Then
            iX = iX - 1
            iY = 9
        End If

        ' The text copied in by InputData is compared with the product that 開始処理 stored in the
        ' Tag.
        If LAnswer(iX, iY).Text = LAnswer(iX, iY).Tag Then

            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data & ",1"
            End If

            Mcnt += 1
            PlaySound(My.Resources.Answer)
        Else


            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data & ",2"
            End If
            PlaySound(My.Resources.Buzzer)
        End If

        ' While still inside the grid, clear the previous cell's highlight, mark the current cell
        ' and reset the input to 0, which InputData also writes into the cell. After a wrong
        ' answer, Mcnt - 1 is an already finished white cell, so whitening it changes nothing.
        If Mcnt <= 81 Then

            If Mcnt > 1 Then
                InputColor(Mcnt - 1, False)
            End If
            InputColor(Mcnt, True)

            GcNum.Value = 0
            GcNum.Select()
            InputData(Mcnt)
            Exit Sub
        End If

        ' Mcnt reaching 82 ends the run: timing stops first, and cell 81 loses its highlight.
        _stopwatch.Stop()
        Timer1.Enabled = False
        InputColor(Mcnt - 1, False)

        GcButtonRecord.Enabled = True
        GcButtonAgainB.Visible = True
        GcButtonAgainB.Select()

        ' Playback is offered only when a record is held in the button's Tag.
        If Len(GcButtonPlayback.Tag) <> 0 Then
            GcButtonPlayback.Enabled = True
        End If

        GcNum.Visible = False
        GcButtonCalculator.Visible = False
        GcButtonDecide.Visible = False

        gCalculatorFlg = False
        電卓表示処理(False)
        WrongLabel.Visible = True
        MemoLabel1.Visible = True
        MemoLabel2.Visible = True
        MemoLabel3.Visible = True
        MemoLabel4.Visible = True
        OutputPicture1.Visible = True
        OutputPicture2.Visible = True
        OutputPicture3.Visible = True
        GcLTime1.Visible = True
        GcLTime2.Visible = True
        GcLTime3.Visible = True
        GcLBTime.Visible = True
        GcLline1.Visible = True
        GcLline2.Visible = True
        GcLline3.Visible = True
        GcLline4.Visible = True

        ' Completion is logged as kind 1 with the elapsed time kept in GcLTime.Tag.
        gLOG_Akbn = 1
        gLOG_Atime = GcLTime.Tag
        Log_Update()


        Dim cd As New ContentsData
        cd = arContentsData(CurrentRow)
        GcButtonAgainB.Visible = False
        GcButtonEnd.Focus()

        If gContents <> -1 Then
            Set_進捗演習(gMaxContents - gContents)
        End If
        ' Tells 終了処理 that this run finished, which it needs before it can show the clear screen.
        wClearFlg = True

        MemoLabel4.Text = ""
        ' A stored best of 0 means there is none yet, so a first finish always counts as a record;
        ' otherwise the run must be strictly faster.
        If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
            MemoLabel4.Text = "しんきろく！"
            ' A new best also updates the shared gRData and gBTime along with the best-time label
            ' and its Tag.
            gRData = GcButtonPlayback.Tag
            GcLBTime.Text = GcLTime.Text
            GcLBTime.Tag = GcLTime.Tag
            gBTime = GcLTime.Tag
            ベストチェック()
            Set_進捗すうトレ()

        End If
        ベストチェック()
        Me.Refresh()
        ' Mcnt 0 makes InputData, InputColor and チェック処理 return at once until 開始処理 sets it back to
        ' 1.
        Mcnt = 0
    End Sub

    ''' <summary>
    ''' Fills _numbers(1..9) with a shuffle of 1 to 9. wh marks the values already used, and draws
    ''' repeat until eight distinct values are placed. The one value never drawn goes into slot 9,
    ''' so the last slot needs no extra draws. For example, draws placing 4,1,7,2,9,3,8,5 leave 6
    ''' for _numbers(9).
    ''' </summary>
    Private Sub GetwSu()

        Dim wh(9) As Boolean
        For i As Integer = 1 To 9
            wh(i) = False
        Next
        Dim iNb As Integer = 0
        Dim iCN As Integer = 0
        Do
            ' The previous draw is passed back in, and the result indexes wh directly, so it has
            ' to fall between 1 and 9.
            iNb = GetRandom(iNb, 1, 9)
            If wh(iNb) = False Then
                wh(iNb) = True
                _numbers(iCN + 1) = iNb
                iCN = iCN + 1
            End If
        Loop While iCN < 8
        For i As Integer = 1 To 9
            If wh(i) = False Then
                _numbers(9) = i
            End If
        Next


    End Sub
#End Region

#Region "電卓表示,使用可,使用不可処理"
    ''' <summary>
    ''' Visibility follows gCalculatorFlg while wEnabled only controls whether the keys respond, so
    ''' callers set the flag before calling.
    ''' </summary>
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)
        Me.GcButtonCalculatorDel.Visible = gCalculatorFlg
        Me.GcButtonCalculatorMminus.Visible = gCalculatorFlg
        Me.GcButtonCalculatorPoint.Visible = gCalculatorFlg
        Me.GcButtonCalculator0.Visible = gCalculatorFlg
        Me.GcButtonCalculator1.Visible = gCalculatorFlg
        Me.GcButtonCalculator2.Visible = gCalculatorFlg
        Me.GcButtonCalculator3.Visible = gCalculatorFlg
        Me.GcButtonCalculator4.Visible = gCalculatorFlg
        Me.GcButtonCalculator5.Visible = gCalculatorFlg
        Me.GcButtonCalculator6.Visible = gCalculatorFlg
        Me.GcButtonCalculator7.Visible = gCalculatorFlg
        Me.GcButtonCalculator8.Visible = gCalculatorFlg
        Me.GcButtonCalculator9.Visible = gCalculatorFlg

        Me.GcButtonCalculatorDel.Enabled = wEnabled
        Me.GcButtonCalculatorMminus.Enabled = wEnabled
        Me.GcButtonCalculatorPoint.Enabled = wEnabled
        Me.GcButtonCalculator0.Enabled = wEnabled
        Me.GcButtonCalculator1.Enabled = wEnabled
        Me.GcButtonCalculator2.Enabled = wEnabled
        Me.GcButtonCalculator3.Enabled = wEnabled
        Me.GcButtonCalculator4.Enabled = wEnabled
        Me.GcButtonCalculator5.Enabled = wEnabled
        Me.GcButtonCalculator6.Enabled = wEnabled
        Me.GcButtonCalculator7.Enabled = wEnabled
        Me.GcButtonCalculator8.Enabled = wEnabled
        Me.GcButtonCalculator9.Enabled = wEnabled
    End Sub

    ''' <summary>
    ''' Toggles whether the on-screen keypad is shown while keeping it enabled, then returns focus
    ''' to GcNum for typing.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)

        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        GcNum.Select()
    End Sub

    ''' <summary>
    ''' Clears the entry and copies the 0 into the current cell straight away, since no key event
    ''' follows.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        GcNum.Value = 0
        GcNum.Select()
        InputData(Mcnt)
    End Sub

    ''' <summary>
    ''' GcNum is selected before SendWait because the simulated keystroke goes to the focused
    ''' control, and from there through GcNum's key handlers like typed input.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    ''' <summary>
    ''' The digit is passed as a number and converted to the text "0" for SendWait.
    ''' </summary>
    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles _
    GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(0)

    End Sub

#End Region

End Class
