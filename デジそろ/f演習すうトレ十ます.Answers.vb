' Checks answers and runs the finish of a ten-question drill form, and also drives its on-screen
' calculator keypad and its timer display. Each check compares an answer label's text with its Tag
' and appends 1 or 2 to the shared gLOG_Data string. Until the question counter passes 10 it moves
' the highlight and input to a question; after that it stops the stopwatch and timer, shows the
' result controls, writes the log and compares the time with the stored best. Timer1_Tick keeps
' GcLTime.Tag current, and the finish step logs and compares that Tag. Calculator keys put input
' into GcNum by focusing it and sending keystrokes.
Imports DTtts
Imports System.Data.SqlClient
Imports GrapeCity
Imports GrapeCity.Win.Editors
Imports System.Security.Permissions

Partial Public Class f演習すうトレ十ます
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで必要です。"

#End Region

    ''' <summary>
    ''' Groups a control's location, size, font and visibility into one value.
    ''' </summary>
    Private Structure ControlState
        Public inPoint As System.Drawing.Point
        Public inSizet As System.Drawing.Size
        Public inFont As System.Drawing.Font
        Public inVisible As Boolean
    End Structure

    '=================================================================================================
    '　　　　　　１　問   チェック処理
    ' 
    '=================================================================================================
    Private Sub チェック処理(ByVal wCnt As Integer)

        ' A zero index stands for no question, so nothing is logged and no sound plays.
        If wCnt = 0 Then Exit Sub

        ' Adding 10 turns the 1-based index into a row and column. For example, 3 becomes 13,
        ' giving row 1 and column 3, and 11 becomes 21, giving row 2 and column 1.
        wCnt += 10

        Dim wG1 As Integer = Fix(wCnt / 10)      '行
        Dim wG2 As Integer = wCnt - wG1 * 10          '列
        ' Multiples of ten give column 0, so they move back to column 10 of the row before. For
        ' example, 10 becomes 20, giving row 2 and column 0, which becomes row 1 and column 10.
        If wG2 = 0 Then
            wG1 = wG1 - 1
            wG2 = 10
        End If

        ' The expected answer is kept in the label's Tag, and the typed answer is shown in its
        ' Text.
        If LAnswer(wG1, wG2).Text = LAnswer(wG1, wG2).Tag Then
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data &= ",1"
            End If
            ' The counter only goes up on a match. After a wrong answer, the branch below
            ' highlights the same question again, clears GcNum and reloads that question so it can
            ' be tried again.
            _mistakeCount += 1
            PlaySound(My.Resources.Answer)

        Else

            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data &= ",2"
            End If

            PlaySound(My.Resources.Buzzer)

        End If


        ' Values up to 10 mean the drill goes on. Any larger value means every question has been
        ' answered correctly, and the finish sequence runs.
        If _mistakeCount <= 10 Then

            ' There is no question before the first one, so the guard skips un-highlighting when
            ' the counter is 1.
            If _mistakeCount > 1 Then InputColor(_mistakeCount - 1, False)
            InputColor(_mistakeCount, True)
            GcNum.Value = 0
            GcNum.Select()

            '問題数値の読込み（１問）
            InputData(_mistakeCount)

        Else

            ' The stopwatch stops first so the elapsed time no longer changes, and then the timer
            ' stops so GcLTime.Tag keeps its last value.
            _stopwatch.Stop()

            Timer1.Enabled = False

            InputColor(_mistakeCount - 1, False)

            GcButtonRecord.Enabled = True

            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()

            ' Playback is enabled only when MonSave has stored recorded data in the button's Tag.
            If Len(GcButtonPlayback.Tag) <> 0 Then GcButtonPlayback.Enabled = True
            GcNum.Visible = False

            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False
            gCalculatorFlg = False

            電卓表示処理(False)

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

            ' Result kind 1 marks a finished run with its time. The HOME handler logs kind 2 with
            ' time 0 when a run is left partway.
            gLOG_Akbn = 1
            gLOG_Atime = GcLTime.Tag

            Log_Update()
            '------------------------------------------------
            '   進捗　表示 
            '------------------------------------------------
            With CType(arContentsData(CurrentRow), ContentsData)
                ' The button shown above is hidden again here, so focus ends on GcButtonEnd.
                GcButtonAgainB.Visible = False
                GcButtonEnd.Focus()

                ' A gContents value of -1 skips the progress update.
                If gContents <> -1 Then Set_進捗演習(gMaxContents - gContents)

                GcLM4.Text = ""

                ' CDec parses the formatted Tag strings, which include thousands separators. A
                ' best time of 0 counts as no record yet, so the first finished run always becomes
                ' the record. Or evaluates both comparisons.
                If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                    GcLM4.Text = "しんきろく！"
                    ' The recording in the Playback button's Tag becomes the saved record data,
                    ' together with the new best time.
                    gRData = GcButtonPlayback.Tag
                    GcLBTime.Text = GcLTime.Text
                    GcLBTime.Tag = GcLTime.Tag

                    gBTime = GcLTime.Tag

                    ベストチェック()
                    Set_進捗すうトレ()

                End If

                ベストチェック()

            End With

            Me.Refresh()


            ' The counter is reset so that a new run starts from a clean state.
            _mistakeCount = 0
        End If

    End Sub
    '=================================================================================================
    ' 　位置ランダム　GET
    '=================================================================================================
    Private Sub GetwSu()
        Dim wIx As Integer
        ' Entry i of wFlg is set once value i has been placed. The loop below draws until 9
        ' distinct values fill slots 1 to 9 of _numbers.
        Dim wFlg(10) As Boolean
        Dim wCnt As Integer
        For wIx = 0 To 9
            wFlg(wIx) = False
        Next

        wCnt = 0
        wIx = 0
        Do
            wCnt = GetRandom(wCnt, 1, 10) - 1
            If Not wFlg(wCnt) Then
                wFlg(wCnt) = True
                _numbers(wIx + 1) = wCnt
                wIx += 1
            End If
        Loop While wIx < 9

        ' After 9 distinct values have been flagged, the one value in 0 to 9 that is still
        ' unflagged goes into slot 10, which completes a shuffled order of all ten.
        For wIx = 0 To 9
            If Not wFlg(wIx) Then
                _numbers(10) = wIx
            End If
        Next

    End Sub

    '================================================================================================================
    '　　電卓表示処理
    '================================================================================================================
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)

        ' Visibility follows the global flag, while the enabled state follows the argument. The
        ' finish step clears the flag before calling with False, which hides and disables the
        ' whole keypad.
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

    '---------------------------------------------------------------------------
    '   電卓処理
    '---------------------------------------------------------------------------
    Private Sub GcButtonCalculator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcButtonCalculator.Click

        PlaySound(My.Resources.sousa)
        ' Each press shows or hides the keypad. It always leaves the keys enabled.
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If

        電卓表示処理(True)

        GcNum.Select()

    End Sub

    Private Sub GcButtonCalculatorDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculatorDel.Click


        PlaySound(My.Resources.sousa)
        ' Clears the typed value and reloads the current question, because the counter has not
        ' moved.
        GcNum.Value = 0
        GcNum.Select()

        '問題数値の読込み（１問）
        InputData(_mistakeCount)

    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        ' GcNum must have focus before SendWait runs, or the keystroke would go to whatever
        ' control has focus. SendWait returns only after the key has been processed.
        SendKeys.SendWait("{SUBTRACT}")

    End Sub


    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click


        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        ' The Integer argument is turned into the key string "0" by implicit conversion. The digit
        ' keys below work the same way.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click


        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(2)

    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(3)

    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(4)
    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click


        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(6)

    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click


        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(7)
    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click

        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(9)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        '経過時間　表示
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")   'Tag にタイムを保持する

        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")

    End Sub

    '***************************************************************
    '   HOME btn  処理
    '***************************************************************
    Private Sub GcShapeHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcShapeHome.Click

        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""

        fMsgbox.ShowDialog()

        '------------------------------------------------------------------------------
        '   戻り値が何か？
        '------------------------------------------------------------------------------
        Select Case gMsgFlg
            ' gMsgFlg is set by the dialog. A value of 0 cancels and stays on the form, and a
            ' value of 1 goes back to the menu.
            Case 0
                Exit Sub
            Case 1
                ' A log entry is written only if at least one answer has been recorded in this
                ' run.
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If

                fそろばんメニュー.Show()
                Me.Close()

        End Select


    End Sub

    '***************************************************************
    '   O MON.  処理
    '***************************************************************
    Private Sub MonSave()
        gRData = ""

        ' Builds a comma-joined string of the ten text values, followed by the single label value.
        ' For example, it gives "a1,…,a10,b1". GcButtonPlayback.Tag holds this string, and the
        ' finish step checks it and copies it as the record data.
        For lp As Integer = 1 To 10 '　10問
            If lp = 1 Then
                gRData += _textValues(lp).Text
            Else
                gRData += "," & _textValues(lp).Text
            End If
        Next

        For lp As Integer = 1 To 1 '　１問
            gRData += "," & _labelValues(lp).Text
        Next

        GcButtonPlayback.Tag = gRData

    End Sub

    ''' <summary>
    ''' These handlers have empty bodies, so clicks on these controls have no effect here.
    ''' </summary>
    Private Sub Lname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lname.Click

    End Sub

    Private Sub GcLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcLabel.Click

    End Sub

    Private Sub GcButtonPlayback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonPlayback.Click


    End Sub

    Private Sub GcButtonRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonRecord.Click


    End Sub
End Class
