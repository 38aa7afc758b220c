' Runs the timed 9-by-9 answer grid on this form. チェック処理 takes a 1-based cell number, grades that
' cell against its Tag, and appends 1 or 2 to the comma-separated gLOG_Data; ProblemIndex moves on
' only when the answer is right. After the 81st cell it stops the stopwatch and timer, shows the
' result controls, writes the log and compares the elapsed time with the best. Timer1_Tick keeps
' GcLTime's Tag and Text in step with the stopwatch, and the finish step reads that Tag. The
' calculator buttons type into NumberInput by selecting it and sending keystrokes, while Record
' saves the header labels into GcButtonPlayback.Tag for replay.
Partial Public Class f九九ます計算
    Inherits System.Windows.Forms.Form

    Private Structure ControlLayoutState
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure


#Region " チェック処理 "
    ''' <summary>
    ''' Expects wCnt from 1 to 81; zero means there is nothing to grade, so it returns at once.
    ''' </summary>
    Private Sub チェック処理(ByVal wCnt As Integer)


        If wCnt = 0 Then Exit Sub

        ' Adding 9 makes the row come out 1-based: cell 1 becomes 10, giving row 1 column 1, and
        ' cell 10 becomes 19, giving row 2 column 1.
        wCnt = wCnt + 9

        Dim nn As Integer
        nn = Fix(wCnt / 9)
        Dim mm As Integer = wCnt - nn * 9
        ' A multiple of 9 leaves remainder 0, which is the last column of the previous row: cell 9
        ' becomes 18, so nn=2 and mm=0, corrected to row 1 column 9.
        If mm = 0 Then
            nn = nn - 1
            mm = 9
        End If


        ' The cell's displayed Text must equal its Tag for the answer to count.
        If LAnswer(nn, mm).Text = LAnswer(nn, mm).Tag Then

            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data & ",1"
            End If
            ' Only a correct answer advances; on a wrong one ProblemIndex stays put, so the branch
            ' below re-highlights and clears the same cell for another try.
            ProblemIndex += 1
            '正解の場合
            PlaySound(My.Resources.Answer)
        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data & ",2"
            End If

            '不正解の場合
            PlaySound(My.Resources.Buzzer)
        End If

        '次のデータ表示
        If ProblemIndex <= 81 Then
            ' Skipped for the first cell, since there is no cell 0 to un-highlight.
            If ProblemIndex > 1 Then InputColor(ProblemIndex - 1, False)
            InputColor(ProblemIndex, True)


            ' Clearing the input and reselecting it lets the next value be typed straight away.
            NumberInput.Value = 0
            NumberInput.Select()
            InputData(ProblemIndex)
        Else

            'stopwatchを止めてTimer1を止める
            _stopwatch.Stop()
            ' Stopping the timer freezes GcLTime.Tag at the final time, which the log and
            ' best-time comparison below read.
            Timer1.Enabled = False

            ' ProblemIndex is 82 here, so this un-highlights cell 81.
            InputColor(ProblemIndex - 1, False)

            GcButtonRecord.Enabled = True
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()

            ' Playback is offered only when a problem has been recorded into its Tag.
            If Len(GcButtonPlayback.Tag) <> 0 Then
                GcButtonPlayback.Enabled = True
            End If

            NumberInput.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False

            ' Clearing the flag before calling the display routine hides every calculator key.
            gCalculatorFlg = False
            電卓表示処理(False)

            WinLabel.Visible = True
            MultiplierLabel1.Visible = True
            MultiplierLabel2.Visible = True
            MultiplierLabel3.Visible = True

            MessageLabel.Visible = True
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


            ' 1 marks a finished run in the log; the Home handler writes 2 for an abandoned one.
            gLOG_Akbn = 1
            gLOG_Atime = GcLTime.Tag
            Log_Update()

            MessageLabel.Text = ""
            ' A best of 0 means none has been set yet, so any finishing time becomes the record;
            ' otherwise the time must be strictly lower, e.g. 45.12 beats 47.00 but a tie does
            ' not.
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                MessageLabel.Text = "しんきろく！"
                ' The current recorded problem is kept alongside the new best time.
                gRData = GcButtonPlayback.Tag
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag

                ベストチェック()
                Set_進捗すうトレ()
            End If

            ベストチェック()

            Refresh()

            ' Resetting to 0 leaves no current cell once the run is over.
            ProblemIndex = 0
        End If
    End Sub
#End Region

#Region " データセット "

    ''' <summary>
    ''' Fills Digits(1) to Digits(9) with the numbers 1 to 9 in random order, each exactly once.
    ''' </summary>
    Private Sub GetwSu()
        Dim i As Integer
        Dim nn As Integer

        ' Index 0 goes unused; hSta(n) records whether n has already been drawn.
        Dim hSta(9) As Boolean

        For i = 1 To 9
            hSta(i) = False
        Next

        nn = 0
        i = 0
        ' Redraws whenever a number is already taken, and stops after 8 distinct values have been
        ' placed.
        Do
            nn = GetRandom(nn, 1, 9)
            If hSta(nn) Then
            Else
                hSta(nn) = True
                Digits(i + 1) = nn
                i += 1
            End If
        Loop While i < 8

        ' Exactly one of 1 to 9 is still unmarked after 8 draws, and it fills the last slot
        ' without another random draw.
        For i = 1 To 9
            If hSta(i) = False Then
                Digits(9) = i
            End If
        Next

    End Sub
#End Region


#Region " 電卓表示処理 "

    ''' <summary>
    ''' Visibility follows gCalculatorFlg, while the parameter only sets whether the keys respond.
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


    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)


        ' Each press toggles the keypad between shown and hidden; this handler always redraws the
        ' keys enabled.
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        ' Focus returns to NumberInput so typing keeps going there.
        NumberInput.Select()

    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)

        ' Clears the whole entry and redraws the current problem rather than deleting one
        ' character.
        NumberInput.Value = 0
        NumberInput.Select()
        InputData(ProblemIndex)
    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        ' Selecting NumberInput first makes the simulated keystroke land there instead of on the
        ' button just pressed.
        NumberInput.Select()
        ' {SUBTRACT} is the numeric keypad minus key.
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
        ' The integer is converted to its digit string for SendWait; the same holds for keys 1 to
        ' 9 below.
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

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(8)

    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(9)

    End Sub
#End Region


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Elapsed milliseconds are cut to whole hundredths, then shown as seconds: 12,345 ms gives
        ' Fix(1234.5)=1234, so 12.34. The Tag keeps the plain number for CDec comparisons, while
        ' Text carries the 秒 suffix.
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub

#Region " Home処理 "
    ''' <summary>
    ''' Asks before leaving; gMsgFlg 0 means the user declined, and 1 means go back to the menu.
    ''' </summary>
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
                Return
            Case 1
                ' A run with no graded answers yet writes no log entry.
                If (gLOG_Data.Length <> 0) Then
                    ' 2 marks an abandoned run, which is logged with a time of 0.
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If
                ' The menu is shown before this form closes.
                fそろばんメニュー.Show()
                Me.Close()
        End Select

    End Sub
#End Region

#Region " Record処理 "
    ''' <summary>
    ''' Asks before overwriting a problem recorded earlier; a reply of 0 cancels.
    ''' </summary>
    Private Sub GcButtonRecord_Click(sender As Object, e As EventArgs) Handles GcButtonRecord.Click
        If Len(GcButtonPlayback.Tag) <> 0 Then
            gMsgKbn = 0
            gMsgT = "もんだいをきろくする"
            gMsg1 = "きろくしていた　もんだいを"
            gMsg2 = "うわがき　しますか？"
            gMsg3 = ""
            gMsg4 = ""
            fMsgbox.ShowDialog()
            Select Case gMsgFlg
                Case 0
                    Return
                Case 1
            End Select
        End If

        Dim i As Integer

        gRData = ""
        ' Joins the 10 top-label texts and then the 10 side-label texts into one comma-separated
        ' string of 20 fields.
        For i = 1 To 10
            If i = 1 Then
                gRData = gRData + TopLabels(i).Text
            Else
                gRData = gRData + ("," & TopLabels(i).Text)
            End If
        Next

        For i = 1 To 10
            gRData = gRData + ("," & SideLabels(i).Text)
        Next

        ' Playback reads the problem back from this Tag.
        GcButtonPlayback.Tag = gRData

        ' A newly recorded problem starts with no best time, so its status marks and displayed
        ' best are cleared too.
        gBTime = 0
        gOkbn(1) = 0    '再挑戦した場合にクリアしたときに出てくるOKマークを消す

        '再挑戦すると　星の数を０にする
        AnswerLabel1.Visible = False
        AnswerLabel2.Visible = False
        AnswerLabel3.Visible = False
        GcLBTime.Text = "0.00秒"


        Set_進捗すうトレ()

        GcButtonPlayback.Enabled = True

        ' Type 1 shows a plain notice that the problem was recorded.
        gMsgKbn = 1
        gMsgT = "もんだいをきろくする"
        gMsg1 = ""
        gMsg2 = "きろくされました"
        gMsg3 = ""
        gMsg4 = ""
        fMsgbox.ShowDialog()
    End Sub
#End Region

#Region " Playback処理 "
    ''' <summary>
    ''' Starts a run through 開始処理 with False.
    ''' </summary>
    Private Sub GcButtonPlayback_Click(sender As Object, e As EventArgs) Handles GcButtonPlayback.Click
        開始処理(False)

    End Sub
#End Region

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub
End Class
