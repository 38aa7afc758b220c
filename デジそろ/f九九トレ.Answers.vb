' Checks each answer for a drill form and decides whether the session continues or ends.
' Speaker_EndStream runs when speech output ends: it opens the input box and the on-screen
' calculator and starts the stopwatch. チェック処理 then stops the stopwatch, compares GcNum with
' wAnswer, appends the result to gLOG_Data and rebuilds the progress label. It then either offers
' the next question or, once enough answers are correct, shows the result screen, checks the best
' time and writes the log. Timer1_Tick shows the running time, and the calculator buttons type
' into GcNum by sending keystrokes.
Partial Public Class f九九トレ
    Inherits System.Windows.Forms.Form

    '*****   変数定義　  *****


    Private Sub チェック処理()

        ''*** 計測終了 ************
        sw.Stop()
        '*************************


        Dim wi As Decimal
        ' Nullable, so an empty GcNum gives Nothing; comparing Nothing with wi yields Nothing,
        ' which If treats as False, so an empty answer is scored as wrong.
        Dim wInum As Decimal?    '// 入力数値

        Dim wMon As Integer     '//   問題数
        wi = CType(wAnswer, Decimal)    '//   正解
        ''**************
        wInum = GcNum.Value

        If wi = wInum Then
            ' gLOG_Data is a comma-separated list with 1 for a correct answer and 2 for a wrong
            ' one; the length check keeps a leading comma out. For example, correct, wrong,
            ' correct gives "1,2,1".
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data += ",1"
            End If

            PlaySound(My.Resources.correct)
            OKcnt += 1        '//   正解数加算
        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data += ",2"
            End If
            PlaySound(My.Resources.incorrect)
        End If
        '**************

        '****** メッセージ　表示  ************
        Select Case gMkbn
            ' For 11, and for any value not listed, the label is not reset and wMon stays 0, so
            ' the OKcnt >= wMon test below passes on the first check.
            Case 11
            Case 21, 22, 23, 24, 25, 26, 27, 28, 29, 30
                GcLabel.Text = "9もんちゅう　"
                wMon = 9
            Case 31
                GcLabel.Text = "10もんちゅう　"
                wMon = 10
            Case 32
                GcLabel.Text = "50もんちゅう　"
                wMon = 50
        End Select
        If OKcnt = 0 Then
            GcLabel.Text = GcLabel.Text & Mcnt & "もんめ　"
        Else
            GcLabel.Text = GcLabel.Text & Mcnt & "もんめ　" & OKcnt & "もんせいかい"
        End If

        '*** 電卓　表示 *****
        GcButtonCalculator.Visible = False
        ' Input stays hidden and disabled between questions; Speaker_EndStream turns it back on
        ' for the next one.
        GcButtonDecide.Visible = False
        GcNum.Enabled = False
        gCalculatorFlg = False
        電卓表示処理(False)
        '********************

        If OKcnt >= wMon Then
            ' The session ends when the correct answers reach the goal, not after a set number of
            ' questions, so each wrong answer adds another question.
            GcNum.Visible = False
            Timer1.Enabled = False
            OB_EV_Set(GcLabelMaru, False, False)                    '//   正解ボタン表示
            OB_EV_Set(GcLabelBatu, False, False)                    '//   不正解ボタン表示
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()

            GcSu1.Text = ""
            GcSu2.Text = ""
            GcL1.Text = ""
            GcL2.Text = ""
            GcL3.Text = ""
            WrongMarkLabel.Visible = True
            MarkLabel1.Visible = True
            MarkLabel2.Visible = True
            MinusLabel3.Visible = True
            MinusLabel4.Visible = True
            PictureOutput1.Visible = True
            PictureOutput2.Visible = True
            PictureOutput3.Visible = True
            GcLTime1.Visible = True
            GcLTime2.Visible = True
            GcLTime3.Visible = True
            GcLBTime.Visible = True
            GcLline1.Visible = True
            GcLline2.Visible = True
            GcLline3.Visible = True
            GcLline4.Visible = True
            MinusLabel4.Text = ""
            ''*****   自己べスト調査 ****************************

            If (CType(GcLTime.Tag, Decimal) < CType(GcLBTime.Tag, Decimal)) Or (CType(GcLBTime.Tag, Decimal) = 0) Then
                ' A new best is recorded when this run's time is lower than the stored best, or
                ' when the stored best Tag is 0. Both Tags hold the number strings written by
                ' Timer1_Tick.
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = CType(GcLTime.Tag, Decimal)
                MinusLabel4.Text = "しんきろく！"
                ' Repaints so that "しんきろく！" shows before the progress writes below run.
                Me.Refresh()

                ''***** 進捗テーブル書換え *****
                Dim wMk As Integer

                wMk = gMkbn
                Select Case gMkbn
                    Case 30     '//   １～９ 　実習　？（かけざんかちょうせん）
                        gMkbn = CType(wDan + 20, Integer)
                End Select
                ベストチェック()
                Set_進捗すうトレ()
                gMkbn = wMk

                ''***** 進捗テーブル　書き換え　************
            End If

            ' （個々のデータ）
            gLOG_Akbn = 1
            ' A finished run is logged with kind 1 and its final time. Leaving early from
            ' GcShapeHome_Click logs kind 2 with time 0.
            gLOG_Atime = CType(GcLTime.Tag, Decimal)
            Log_Update()
            ベストチェック()


            Me.Refresh()
            ' Resets the question counter after a finished session.
            Mcnt = 0
        Else
            ''''*********　次の問題へ　***************
            GcButtonneNextQ.Visible = True
            ' Focusing the button lets the keyboard move on. Its click adds 1 to Mcnt and builds
            ' the next question.
            GcButtonneNextQ.Select()

        End If

    End Sub


    Private Sub GcButtonneNextQ_Click(sender As Object, e As EventArgs) Handles GcButtonneNextQ.Click
        Mcnt += 1         '//   問題数
        問題作成()
    End Sub

    ''' <summary>
    ''' Fills _choices(1) to _choices(9) with distinct values in random order, then puts into
    ''' _choices(10) a value from 0 to 9 that was not picked.
    ''' </summary>
    Private Sub GetwSu()
        '//   問題の数字持ち数字　作成
        Dim Flgs(10) As Boolean     '//   使用済み？
        Dim i As Integer
        Dim j As Integer

        For i = 0 To 9
            Flgs(i) = False
        Next i

        j = 0
        i = 0
        Do
            ' The result of GetRandom minus 1 is used as an index into Flgs. An index that was
            ' already used just draws again, so the loop runs until nine distinct values are
            ' marked.
            j = CType(GetRandom(j, 1, 10) - 1, Integer)
            If Flgs(j) = False Then
                Flgs(j) = True
                _choices(i + 1) = j
                i += 1
            End If
        Loop While i < 9

        ' After nine distinct picks, the value from 0 to 9 still unmarked goes into slot 10. For
        ' example, if only 4 is left, _choices(10) = 4.
        For i = 0 To 9
            If Flgs(i) = False Then
                _choices(10) = CType(i, Integer)
            End If
        Next i


    End Sub

    ''' <summary>
    ''' Visibility follows gCalculatorFlg while Enabled follows the argument. チェック処理 clears the flag
    ''' and passes False, hiding and disabling the keys. GcButtonCalculator toggles the flag but
    ''' always passes True.
    ''' </summary>
    Private Sub 電卓表示処理(wEnabled As Boolean)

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
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        GcNum.Select()
    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        ' Clearing sets the value to 0, not to an empty value.
        GcNum.Value = 0
        GcNum.Select()
    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        ' GcNum must have focus before SendWait, or the keystroke goes to whichever control is
        ' focused. {SUBTRACT} is the numeric keypad minus key.
        GcNum.Select()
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
        ' CType(0, String) gives "0", so each digit key sends its own digit to GcNum.
        SendKeys.SendWait(CType(0, String))
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(1, String))
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(2, String))
    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(3, String))
    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(4, String))
    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(5, String))
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(6, String))
    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(7, String))
    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(8, String))
    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(CType(9, String))
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The time is cut down to hundredths of a second. For example, 12345 ms gives Fix(1234.5)
        ' = 1234, then 12.34. The Tag keeps the bare number that チェック処理 compares, and the Text
        ' adds 秒.
        GcLTime.Tag = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub


    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0             ' //   メッセージ区分
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""

        ' ShowDialog blocks until the message form closes; the choice is then read from gMsgFlg.
        fMsgbox.ShowDialog()            ' // メッセージ画面
        Select Case gMsgFlg
            Case 0               ' //     キャンセル
            Case 1

                ' ***** メニューへ戻る ************************
                If gLOG_Data.Length Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
                Exit Select

        End Select

    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

    Private Sub Speaker_Load(sender As Object, e As EventArgs) Handles Speaker.Load

    End Sub

    Private Sub Speaker_EndStream(sender As Object, e As CreateSystem.DTalker.DTtts.EndStreamEventArgs) Handles Speaker.EndStream
        ' Runs when speech output ends, so timing and input begin only after the audio has
        ' finished.
        GcShape.Enabled = False
        GcShape.Refresh()

        GcNum.Visible = True
        GcNum.Enabled = True
        GcNum.Value = 0

        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        ' Sets the flag before 電卓表示処理(True) so the calculator keys are both shown and enabled.
        gCalculatorFlg = True
        電卓表示処理(True)

        OB_EV_Set(GcLabelMaru, False, False)                    '//   正解ボタン表示
        OB_EV_Set(GcLabelBatu, False, False)                    '//   不正解ボタン表示

        ' GcNum gets focus so the answer can be typed at once.
        GcNum.Select()
        wIflg = True

        ''''*** 計測開始*******
        sw.Start()
    End Sub

    Private Sub GcSu2_Click(sender As Object, e As EventArgs) Handles GcSu2.Click

    End Sub

    '*** 見方外枠定義 *******
    Private Structure ControlState
        Public inPoint As Point         '//   位置
        Public inSizet As Size          '//   大きさ
        Public inFont As Font              '//   文字　タイプ
        Public inVisible As Boolean     '//   表示区分

    End Structure

End Class
