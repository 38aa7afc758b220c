' Runs a timed drill in which the form shows between one and nine ● marks in a row of nineteen
' slots, and the learner enters how many more make ten, until fifty answers are correct. On load,
' the form records every control's design layout, scales it to the maximized window, and reads the
' target and best times from the database. The start and again buttons call 開始処理, which resets the
' state and calls 問題作成. The decide button or the Enter key then runs チェック処理, and the next button
' loops back to 問題作成. A Stopwatch runs only while a question is open, Timer1 copies its reading
' into GcLTime, and the final time is compared with the stored best time and written to the
' progress and log records.
Imports System.Threading

Public Class f演習すうトレたりないかず
    ''' <summary>
    ''' Holds every control on the form in the pre-order given by GetAllControls; Set_Resize depends
    ''' on this order matching alData entry for entry, so it must not be refilled between iniResize
    ''' and Set_Resize.
    ''' </summary>
    Private all() As Control
    ''' <summary>
    ''' Holds one control's layout as captured at design size. Because it is a Structure, each
    ''' alData.Add stores a separate boxed copy, so iniResize can reuse one variable for every
    ''' control.
    ''' </summary>
    Private Structure ControlLayout
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean
    End Structure
    ''' <summary>
    ''' Serves as a running cursor into alData. Each resize method resets it to 0 and advances it by
    ''' one per control.
    ''' </summary>
    Private inCnt As Integer
    ''' <summary>
    ''' Maps indexes 1 to 19 onto the answer slots, and index 0 stays empty. Members such as Text
    ''' and Image are resolved late because the elements are typed Object.
    ''' </summary>
    Private LAnswer(19) As Object
    ''' <summary>
    ''' Receives a permutation of 0 to 9 in indexes 1 to 10 from GetwSu.
    ''' </summary>
    Private wSu(10) As Integer
    ''' <summary>
    ''' Measures only answering time: it is reset in 開始処理, started in 問題作成 and stopped in チェック処理.
    ''' </summary>
    Dim sw As New Stopwatch()
    ''' <summary>
    ''' Holds the number of the current question, counting wrong answers as well, so it can go past
    ''' 50 before the drill ends.
    ''' </summary>
    Private Mcnt As Integer
    ''' <summary>
    ''' Counts correct answers; the drill ends when it reaches 50.
    ''' </summary>
    Private OKcnt As Integer
    ''' <summary>
    ''' Holds the number of black marks shown for the current question, from 1 to 9; the correct
    ''' input is 10 minus this value.
    ''' </summary>
    Private wAnswer As Integer
    Private wIflg As Boolean
    ''' <summary>
    ''' Entry 0 holds the form's design size and entry n holds the layout of all(n-1).
    ''' </summary>
    Private alData As Collections.ArrayList

    ''' <summary>
    ''' Must run before the window is resized, so that it records design positions, sizes, fonts and
    ''' visibility. It then hides every control until Set_Resize restores each one's recorded
    ''' visibility.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0

        Dim a As New ControlLayout
        ' Only the size is set in entry 0; Set_Resize reads it to center the scaled layout.
        a.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(a)


        For Each c As Control In all
            Console.WriteLine(c.Name & c.Location.X)
            inCnt = inCnt + 1
            'ＸＹ座標の設定
            a.inPoint = New Point(c.Location.X, c.Location.Y)
            '幅・高さの設定
            a.inSizet = New Size(c.Size.Width, c.Size.Height)

            'フォント名，サイズの設定
            a.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style, c.Font.Unit)
            '開始時の表示・非表示の設定
            a.inVisible = c.Visible
            '初期設定は非表示
            c.Visible = False
            alData.Add(a)
        Next c

        a = alData(0)
    End Sub

    'フォーム内の全てのコントロールを取り出す
    Public Function GetAllControls(ByVal top As Control) As Control()
        ' Walks the tree depth first, adding each control before its descendants, so the order is
        ' stable for the same form.
        Dim alllist As ArrayList = New ArrayList()
        For Each c As Control In top.Controls
            alllist.Add(c)
            alllist.AddRange(GetAllControls(c))
        Next c
        Return CType(alllist.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Scales every recorded layout by one uniform factor, so the design keeps its proportions, and
    ''' centers it along the axis that has spare room.
    ''' </summary>
    Private Sub Set_Resize()

        Dim a As ControlLayout
        Dim w_Dev As Double
        Dim h_Dev As Double
        Dim wHosei As Double = 0
        Dim hHosei As Double = 0

        inCnt = 0
        a = alData(inCnt)

        ' Takes each ratio against a 960×540 reference. The smaller ratio becomes the common scale
        ' factor.
        w_Dev = Me.Size.Width / 960
        h_Dev = Me.Size.Height / 540

        ' Example: at a 1920×1200 window, w_Dev is 2 and h_Dev is about 2.22, so the else branch
        ' runs with a factor of 2. If the recorded form height were 540, hHosei would be (1200 −
        ' 1080) / 2 = 60 pixels of top margin.
        If w_Dev > h_Dev Then
            '高さのサイズで比率を決める
            w_Dev = h_Dev
            wHosei = (Me.Size.Width - a.inSizet.Width * w_Dev) / 2
        Else
            '幅のサイズで比率を決める
            h_Dev = w_Dev
            hHosei = (Me.Size.Height - a.inSizet.Height * w_Dev) / 2
        End If


        ' Entry inCnt after the increment belongs to all(inCnt − 1), which is why alData has one
        ' more entry than all.
        For Each c As Control In all
            inCnt = inCnt + 1
            '格納値を配列から取り出す
            a = alData(inCnt)
            '位置と大きさを比率倍する
            c.Location = New Point(a.inPoint.X * w_Dev + wHosei, a.inPoint.Y * w_Dev + hHosei)
            ' h_Dev equals w_Dev at this point, so width and height scale equally.
            c.Size = New Size(a.inSizet.Width * w_Dev, a.inSizet.Height * h_Dev)
            ' Font size is scaled by the same factor as position, in the unit the designer font used.
            c.Font = New Font(a.inFont.Name, (a.inFont.Size * w_Dev), a.inFont.Style, a.inFont.Unit)
            c.Visible = a.inVisible
        Next c
    End Sub

    ''' <summary>
    ''' Fixes the order of setup: capture the layout, maximize, scale, bind the slot array, then
    ''' load the times, which also sets the clear badges.
    ''' </summary>
    Private Sub f演習すうトレたりないかず_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim wCData As ContentsData = arContentsData(CurrentRow)

        ' Captures the layout before maximizing, so that the recorded values are the design values
        ' and not already scaled.
        iniResize()
        Me.WindowState = FormWindowState.Maximized   ' サイズ変更時処理


        Lname.Text = "たりない●のかずは？"

        Set_Resize()
        Me.Refresh()

        ' Binds the slot array after scaling, since scaling changes only the controls' properties
        ' and not the references.
        LAnswer(1) = AnswerSlot1
        LAnswer(2) = AnswerSlot2
        LAnswer(3) = AnswerSlot3
        LAnswer(4) = AnswerSlot4
        LAnswer(5) = AnswerSlot5
        LAnswer(6) = AnswerSlot6
        LAnswer(7) = AnswerSlot7
        LAnswer(8) = AnswerSlot8
        LAnswer(9) = AnswerSlot9
        LAnswer(10) = AnswerSlot10
        LAnswer(11) = AnswerSlot11
        LAnswer(12) = AnswerSlot12
        LAnswer(13) = AnswerSlot13
        LAnswer(14) = AnswerSlot14
        LAnswer(15) = AnswerSlot15
        LAnswer(16) = AnswerSlot16
        LAnswer(17) = AnswerSlot17
        LAnswer(18) = AnswerSlot18
        LAnswer(19) = AnswerSlot19

        '○と×セット
        GcLabelMaru.Image = Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = Get_Marubatu(GcLabelMaru, 2)

        タイム表示()

        ' Converts the level to full-width characters to match the surrounding full-width text.
        GcLabelLv.Text = "＜" & gTitle & "　" & "レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"

        GcLabel.Text = "もくひょうタイム" & wCData.ENS_Mcnt & "秒"

        'スタートボタン　セレクト
        GcButtonStartB.Select()

    End Sub

    ''' <summary>
    ''' Loads the three target times and this learner's best time for the current category. Each Tag
    ''' keeps the raw number for comparisons and each Text keeps the display form.
    ''' </summary>
    Private Sub タイム表示()
        Dim wST(4) As Integer
        Dim strSQL As String
        Dim DB_Command As OleDb.OleDbCommand
        Dim DB_Reader As OleDb.OleDbDataReader

        '***SQL文の設定
        Connect_Data()

        ' The subquery returns the learner's stored time for the same category, and ISNULL turns a
        ' missing progress row into 0, which later code reads as no best time.
        strSQL = ""
        strSQL += " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        strSQL += " 		        ISNULL((SELECT    	SUD_Time"
        strSQL += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        strSQL += "                       WHERE       SUD_Kbn = SUT_Kbn"
        strSQL += " 					                AND SUD_Hid = ?"
        strSQL += " 					                AND SUD_Sid = ?"
        strSQL += " 			                        AND SUD_Uid = ?"
        strSQL += "                       ), 0) AS E_BTime"
        strSQL += " FROM          [すうﾄﾚﾏｽﾀｰ]"
        strSQL += " WHERE         SUT_Kbn = ?"


        DB_Command = New OleDb.OleDbCommand(strSQL, DbConnection)
        ' OleDb binds ? placeholders by position, not by name, so these must be added in the order
        ' Hid, Sid, Uid, then Kbn to match the query text.
        DB_Command.Parameters.AddWithValue("@SUD_Hid", gHId)
        DB_Command.Parameters.AddWithValue("@SUD_Sid", gSId)
        DB_Command.Parameters.AddWithValue("@SUD_Uid", gUId)
        DB_Command.Parameters.AddWithValue("@SUT_Kbn", gMkbn)
        Try
            DB_Reader = DB_Command.ExecuteReader()

            If DB_Reader.Read Then
                GcLTime1.Tag = DB_Reader("SUT_Time1")
                GcLTime2.Tag = DB_Reader("SUT_Time2")
                GcLTime3.Tag = DB_Reader("SUT_Time3")
                GcLBTime.Tag = DB_Reader("E_BTime")
                GcLTime1.Text = DB_Reader("SUT_Time1") & "秒"
                GcLTime2.Text = DB_Reader("SUT_Time2") & "秒"
                GcLTime3.Text = DB_Reader("SUT_Time3") & "秒"
                GcLBTime.Text = DB_Reader("E_BTime") & "秒"
            Else
                ' When no master row exists, every time falls back to 0, which also leaves ベストチェック
                ' with no badges to show.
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

        ' Runs after a failed query too, because the Catch block handles the exception and returns
        ' control here.
        Close_Data()
        ベストチェック()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Sets gOkbn(1) to the number of the last target that the best time meets and shows the badge
    ''' for every target met. Example: targets 60, 45 and 30 with a best time of 40 show badges 1
    ''' and 2 and set gOkbn(1) to 2. It only turns badges on; 開始処理 hides them again.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0
        ' A best time of 0 means no run has been recorded, so no badge applies.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                ClearBadge1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                ClearBadge2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                ClearBadge3.Visible = True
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

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click

        ' Records the session as ended early (code 2) only if at least one answer has been logged,
        ' then returns to the contents form.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Log_Update()
        End If

        PlaySound(My.Resources.sousa)

        f演習コンテンツ.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens a new log record, clears the board, plays the countdown, hides the result panel and
    ''' arms the timer. The stopwatch stays at zero until 問題作成 starts it.
    ''' </summary>
    Private Sub 開始処理()
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        ' gLOG_Data gathers one code per answer, separated by commas, and is written to the log by
        ' Log_Update when the drill is finished or left.
        Log_Insert()

        GcLTime.Text = "0.00秒"
        Dim wCData As ContentsData = arContentsData(CurrentRow)
        GcLabel.Text = "もくひょうタイム" & wCData.ENS_Mcnt & "秒"

        '問題Clear
        For i As Integer = 1 To 19
            ' Clears the marks, colors and images from every slot that an earlier run may have
            ' painted.
            LAnswer(i).Text = ""
            LAnswer(i).BackColor = Color.White
            LAnswer(i).Image = Nothing
        Next i
        Me.Refresh()

        'すうトレカウントダウン（半分の秒数に設定）
        PlaySound(My.Resources.countdown)
        ' Blocks the UI thread while the countdown sound plays, so the form takes no input until
        ' it ends; the Refresh before it ensures the cleared board is drawn first.
        Thread.Sleep(3250)


        ResultBox.Visible = False
        GoldCrownLabel.Visible = False
        AimLabel.Visible = False
        BestTimeTitleLabel.Visible = False
        NewRecordLabel.Visible = False
        CrownGoldPicture.Visible = False
        CrownSilverPicture.Visible = False
        CrownBronzePicture.Visible = False
        ClearBadge1.Visible = False
        ClearBadge2.Visible = False
        ClearBadge3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False

        ' Question numbering starts at 1 and the correct count at 0; 問題作成 shows the correct count
        ' only once it is above 0.
        Mcnt = 1
        OKcnt = 0

        Me.Refresh()

        ' Timer1 keeps ticking between questions, but the shown time does not move because the
        ' stopwatch is stopped there.
        Timer1.Enabled = True
        sw.Reset()

        '問題作成処理へ
        問題作成()

    End Sub

    ''' <summary>
    ''' Prepares one question: updates the header, draws wAnswer black marks in the first slots,
    ''' resets and focuses the input, shows the keypad and resumes the stopwatch.
    ''' </summary>
    Private Sub 問題作成()

        Dim wCData As ContentsData = arContentsData(CurrentRow)
        GcLabel.Text = "もくひょうタイム" & wCData.ENS_Mcnt & "秒"
        If OKcnt = 0 Then
            GcLabel.Text = GcLabel.Text & "　　　50もんちゅう　" & Mcnt & "もんめ"
        Else
            GcLabel.Text = GcLabel.Text & "　　　50もんちゅう　" & Mcnt & "もんめ　" & OKcnt & "もんせいかい"
        End If

        ' Arms the guard that makes the first KeyUp the input gets for this question do nothing.
        wIflg = False
        wAnswer = GetRandom(wAnswer, 1, 9)

        GcButtonneNextQ.Visible = False
        AnswerInput.Enabled = True
        AnswerInput.Visible = True
        AnswerInput.Value = 0

        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        AnswerInput.Select()

        gCalculatorFlg = True
        電卓表示処理(True)

        OB_EV_Set(GcLabelMaru, False, False)
        OB_EV_Set(GcLabelBatu, False, False)


        ' Example: with wAnswer 7, slots 1 to 7 show black ● and slots 8 to 19 are blank.
        For i = 1 To 19
            If i <= wAnswer Then
                LAnswer(i).Text = "●"
            Else
                LAnswer(i).Text = ""
            End If
            LAnswer(i).ForeColor = Color.Black
        Next i

        ' Resumes the stopwatch without resetting it, so the time adds up across all questions of
        ' the run.
        sw.Start()

    End Sub
    ''' <summary>
    ''' The first KeyUp after each question only clears the guard, so a key released just as the
    ''' input gains focus cannot submit an answer. Each later Enter checks the answer.
    ''' </summary>
    Private Sub AnswerInput_KeyUp(sender As Object, e As KeyEventArgs) Handles AnswerInput.KeyUp
        If wIflg = False Then
            wIflg = True
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then
            チェック処理()
        End If

    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        AnswerInput.Select()
        チェック処理()
    End Sub

    ''' <summary>
    ''' Checks the answer, paints the entered number of marks after the black ones, updates the
    ''' counters and the log, and then shows either the next button or, after the fiftieth correct
    ''' answer, the results.
    ''' </summary>
    Private Sub チェック処理()

        Dim wCData As ContentsData = arContentsData(CurrentRow)
        ' Stops timing first, so the feedback and the time spent before the next question are not
        ' counted.
        sw.Stop()

        ' Example: with 7 black marks, an input of 3 is correct and slots 8 to 10 turn blue; an
        ' input of 5 is wrong and slots 8 to 12 turn red. Painting stays within the slots only
        ' while wAnswer plus the input is at most 19.
        If wAnswer = 10 - AnswerInput.Value Then
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data & ",1"
            End If
            PlaySound(My.Resources.correct)

            OKcnt += 1

            ' Log code 1 marks a correct answer and code 2 a wrong one.
            For i As Integer = 1 To AnswerInput.Value
                OB_EV_Set(GcLabelMaru, True, True)
                LAnswer(i + wAnswer).Text = "●"
                LAnswer(i + wAnswer).ForeColor = Color.Blue
            Next i

        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data & ",2"
            End If
            OB_EV_Set(GcLabelBatu, True, True)
            PlaySound(My.Resources.incorrect)
            For i As Integer = 1 To AnswerInput.Value
                LAnswer(i + wAnswer).Text = "●"
                LAnswer(i + wAnswer).ForeColor = Color.Red
            Next i
        End If

        GcLabel.Text = "もくひょうタイム" & wCData.ENS_Mcnt & "秒"
        GcLabel.Text = GcLabel.Text & "　　　50もんちゅう　" & Mcnt & "もんめ　" & OKcnt & "もんせいかい"

        GcButtonCalculator.Visible = False
        GcButtonDecide.Visible = False
        AnswerInput.Enabled = False

        gCalculatorFlg = False
        電卓表示処理(False)

        ' Only correct answers count toward ending, so wrong answers make the drill longer.
        If OKcnt >= 50 Then

            AnswerInput.Visible = False
            Timer1.Enabled = False
            OB_EV_Set(GcLabelMaru, False, False)
            OB_EV_Set(GcLabelBatu, False, False)

            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()

            ResultBox.Visible = True
            GoldCrownLabel.Visible = True
            AimLabel.Visible = True
            BestTimeTitleLabel.Visible = True
            NewRecordLabel.Visible = True
            CrownGoldPicture.Visible = True
            CrownSilverPicture.Visible = True
            CrownBronzePicture.Visible = True
            GcLTime1.Visible = True
            GcLTime2.Visible = True
            GcLTime3.Visible = True
            GcLBTime.Visible = True
            GcLline1.Visible = True
            GcLline2.Visible = True
            GcLline3.Visible = True
            GcLline4.Visible = True
            NewRecordLabel.Text = ""
            GcButtonAgainB.Visible = False
            GcButtonEnd.Focus()

            ' A gContents value of −1 skips the exercise progress update.
            If gContents <> -1 Then
                Set_進捗演習(gMaxContents - gContents)
            End If

            '今回のほうがさいこうタイムより速ければタイムをいれかえる
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                ' GcLTime.Tag holds the formatted string set by Timer1_Tick, which CDec converts
                ' back to a number. A stored best of 0 means none exists yet, so the first
                ' finished run always counts as a new record.
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag
                NewRecordLabel.Text = "しんきろく！"
                ベストチェック()
                Set_進捗すうトレ()
            End If


            ' Log code 1 marks a finished run, stored together with the final time.
            gLOG_Akbn = 1
            gLOG_Atime = GcLTime.Tag
            Log_Update()

            'ベストチェックをする
            ベストチェック()

            Me.Refresh()

            ' Resets the question counter; the again button starts the next run from 開始処理.
            Mcnt = 0
        Else
            GcButtonneNextQ.Visible = True
            GcButtonneNextQ.Select()

        End If

    End Sub

    ''' <summary>
    ''' Moves to the next question number whether or not the last answer was correct.
    ''' </summary>
    Private Sub GcButtonneNextQ_Click(sender As Object, e As EventArgs) Handles GcButtonneNextQ.Click
        Mcnt += 1

        '問題作成処理へ
        問題作成()

    End Sub

    ''' <summary>
    ''' Picks nine distinct values by retrying until an unused digit is drawn, then fills index 10
    ''' with the one digit left unchecked. Example: if 0 to 8 are drawn in some order, wSu(10)
    ''' becomes 9.
    ''' </summary>
    Private Sub GetwSu()    '重複なしで乱数0から9を設定
        Dim rdNum As Integer
        Dim chk(10) As Boolean
        Dim i As Integer

        'フラグクリア
        For i = 0 To 9
            chk(i) = False
        Next i

        '乱数取得
        rdNum = 0
        i = 0
        Do
            ' Shifts the 1 to 10 range down to 0 to 9 so it can index chk directly.
            rdNum = GetRandom(rdNum, 1, 10) - 1

            If chk(rdNum) = False Then
                chk(rdNum) = True
                wSu(i + 1) = rdNum
                i += 1
            End If

        Loop While i < 9

        For i = 0 To 9
            If chk(i) = False Then
                wSu(10) = i
            End If
        Next i


    End Sub

    ''' <summary>
    ''' Visibility follows the shared gCalculatorFlg and the enabled state follows the argument, so
    ''' callers can show the keypad as disabled.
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
    ''' Toggles only the visibility flag, keeps the keys enabled and gives focus back to the input.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If

        '電卓表示処理
        電卓表示処理(True)

        AnswerInput.Select()

    End Sub

    ''' <summary>
    ''' Clears the input straight through Value rather than by sending keys.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Value = 0
        AnswerInput.Select()

    End Sub

    ''' <summary>
    ''' Each keypad button focuses the input before SendKeys, because SendKeys types into whatever
    ''' control has focus.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        ' The Integer argument is converted to its digit string, so this types that one digit.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(2)
    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(3)

    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(4)

    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(6)

    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(7)

    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(8)

    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        AnswerInput.Select()
        SendKeys.SendWait(9)

    End Sub

    ''' <summary>
    ''' Updates the time about as often as Timer1 ticks, and only while the stopwatch runs does the
    ''' value change.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Truncates to hundredths of a second: 12345 ms / 10 = 1234.5, Fix gives 1234, and / 100
        ' gives 12.34. The Tag keeps this string without the unit for later comparison and
        ' logging.
        GcLTime.Tag = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")

        GcLTime.Text = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")

    End Sub

    ''' <summary>
    ''' Confirms with the shared message dialog through its global fields. Only the yes result
    ''' (gMsgFlg 1) logs an early end and returns to the menu.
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

        ' The result 0 (no) leaves the drill as it is.
        Select Case gMsgFlg
            Case 0   'いいえ
            Case 1   'はい

                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If

                fそろばんメニュー.Show()

                Me.Close()

        End Select

    End Sub


    Private Sub AnswerInput_ValueChanged(sender As Object, e As EventArgs) Handles AnswerInput.ValueChanged

    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

End Class
