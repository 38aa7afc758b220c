' Runs a timed addition drill on a 10×10 grid, where each cell's answer is its column header plus
' its row header. 開始処理 sets up a round, taking random headers from GetwSu or a stored problem from
' GcButtonPlayback.Tag, stores each cell's expected sum in its Tag and starts the stopwatch.
' CurrentCount then walks cells 1 to 100 row by row. Keys typed into GcNum are echoed into the
' current cell by InputData, and Enter or Decide runs チェック処理, which logs each attempt, advances
' only on a correct answer and, after cell 100, shows the results and checks the time against the
' best. The on-screen keypad feeds GcNum through SendKeys, and Record writes the headers in the
' same comma layout that playback reads.
Partial Public Class fすうトレ百ます
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds a control's location, size, font and visibility together as one value.
    ''' </summary>
    Private Structure ResizeState
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

    ''' <summary>
    ''' wKbn True draws fresh random headers; False replays the 20 comma-separated values in
    ''' GcButtonPlayback.Tag. The log is opened with kind 0, time 0 and empty data before the board
    ''' appears, so each round, replays included, gets its own entry.
    ''' </summary>
    Private Sub 開始処理(ByVal wKbn As Boolean)

        GcNum.Select()

        Me.GcButtonAgainB.Visible = False
        Me.GcButtonStartB.Visible = False

        Me.GcButtonPlayback.Enabled = False
        Me.GcButtonRecord.Enabled = False

        mデジそろ.gLOG_Akbn = 0
        mデジそろ.gLOG_Atime = 0
        mデジそろ.gLOG_Data = ""
        mデジそろ.Log_Insert()

        GcLTime.Text = "0.00秒"

        For W1 As Integer = 1 To 10
            TopLabels(W1).Text = ""
            LeftLabels(W1).Text = ""
        Next

        For W1 As Integer = 1 To 10
            For W2 As Integer = 1 To 10
                LAnswer(W1, W2).Text = ""
                LAnswer(W1, W2).BackColor = Color.White
                LAnswer(W1, W2).Image = Nothing
            Next
        Next

        ' The cleared board must be painted now, because the Sleep below blocks the UI thread and
        ' nothing else would repaint during the countdown.
        Me.Refresh()

        mデジそろ.PlaySound(My.Resources.countdown)

        ' Blocks for 3.25 seconds while the countdown sound plays, so no input or timer ticks are
        ' handled until the numbers appear.
        System.Threading.Thread.Sleep(3250) 'ミリ秒

        If wKbn Then
            '' すうじランダムセット
            GetwSu()

            ' GetwSu runs once for each header row, so the top and left headers are separate
            ' permutations.
            For W1 As Integer = 1 To 10
                TopLabels(W1).Text = RandomNumbers(W1)
            Next

            GetwSu()
            For W1 As Integer = 1 To 10
                LeftLabels(W1).Text = RandomNumbers(W1)
            Next
        Else
            Dim W_vu() As String
            Dim W_u As String
            Dim W_x As Integer

            ' Entries 0 to 9 go to TopLabels 1 to 10 and entries 10 to 19 go to LeftLabels 1 to
            ' 10, so entry 12 becomes LeftLabels(3). The string must hold at least 20 entries or
            ' W_vu(W1) goes out of range.
            W_u = GcButtonPlayback.Tag

            W_vu = W_u.Split(",")

            For W1 = 0 To 19
                W_x = W1 + 1
                If W_x <= 10 Then
                    TopLabels(W_x).Text = W_vu(W1)
                Else
                    W_x = W_x - 10
                    LeftLabels(W_x).Text = W_vu(W1)
                End If
            Next
        End If


        ' Row W1, column W2 stores top header W2 plus left header W1, so a top of 7 and a left of
        ' 5 give 12. チェック処理 compares the typed text against this value.
        For W1 As Integer = 1 To 10
            For W2 As Integer = 1 To 10
                LAnswer(W1, W2).Tag = CInt(TopLabels(W2).Text) + CInt(LeftLabels(W1).Text)
            Next
        Next

        WinLabel.Visible = False
        MarkLabel1.Visible = False
        MarkLabel2.Visible = False
        MarkLabel3.Visible = False
        GcLM4.Visible = False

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
        Me.GcButtonCalculator.Visible = True
        Me.GcButtonDecide.Visible = True

        GcNum.Select()

        ' The keypad is shown at the start of every round, whatever it was toggled to before.
        mデジそろ.gCalculatorFlg = True

        電卓表示処理(True)

        Me.Refresh()

        ' Count 1 is the top-left cell. The stopwatch starts last so the setup time is not
        ' counted.
        CurrentCount = 1

        InputColor(CurrentCount, True)
        InputData(CurrentCount)

        Timer1.Enabled = True
        _stopwatch.Reset()
        _stopwatch.Start()
    End Sub

    ''' <summary>
    ''' Runs after every key release, so the current cell mirrors what is typed, including
    ''' keystrokes sent by the on-screen keypad.
    ''' </summary>
    Private Sub GcNum_KeyUp(sender As Object, e As KeyEventArgs) Handles GcNum.KeyUp
        InputData(CurrentCount)
    End Sub

    Private Sub GcNum_KeyDown(sender As Object, e As KeyEventArgs) Handles GcNum.KeyDown
        If e.KeyCode = Keys.Enter Then
            チェック処理(CurrentCount)
        End If
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        GcNum.Select()
        チェック処理(CurrentCount)
    End Sub

    ''' <summary>
    ''' Maps a count of 1 to 100 to row-major grid coordinates. Count 1 gives 11, so row 1, column
    ''' 1. Count 10 gives 20, whose remainder 0 becomes row 1, column 10. Count 100 gives 110, so
    ''' row 10, column 10. Count 0 is the idle state and does nothing.
    ''' </summary>
    Private Sub InputData(ByVal wCnt As Integer)
        Dim W_y As Integer
        Dim W_x As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10

        W_y = Fix(wCnt / 10)
        W_x = wCnt - (W_y * 10)

        If W_x = 0 Then
            W_y = W_y - 1
            W_x = 10
        End If

        LAnswer(W_y, W_x).Text = GcNum.Value

    End Sub

    ''' <summary>
    ''' Uses the same count-to-cell mapping as InputData. Yellow marks the cell being answered and
    ''' white restores it.
    ''' </summary>
    Private Sub InputColor(ByVal wCnt As Integer, ByVal Kbn As Boolean)
        Dim W_y As Integer
        Dim W_x As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10

        W_y = Fix(wCnt / 10)
        W_x = wCnt - (W_y * 10)

        If W_x = 0 Then
            W_y = W_y - 1
            W_x = 10
        End If

        If Kbn Then
            LAnswer(W_y, W_x).BackColor = Color.Yellow
        Else
            LAnswer(W_y, W_x).BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Uses the same mapping as InputData to find the current cell. Each attempt adds one
    ''' comma-separated entry to gLOG_Data: 1 for correct and 2 for wrong.
    ''' </summary>
    Private Sub チェック処理(ByVal wCnt As Integer)
        Dim W_y As Integer
        Dim W_x As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 10

        W_y = Fix(wCnt / 10)
        W_x = wCnt - (W_y * 10)

        If W_x = 0 Then
            W_y = W_y - 1
            W_x = 10
        End If

        ' Only a match with the stored sum advances CurrentCount, so a wrong answer keeps the same
        ' cell.
        If LAnswer(W_y, W_x).Text = LAnswer(W_y, W_x).Tag Then
            If mデジそろ.gLOG_Data.Length = 0 Then
                mデジそろ.gLOG_Data = "1"
            Else
                mデジそろ.gLOG_Data += ",1"
            End If

            CurrentCount += 1

            mデジそろ.PlaySound(My.Resources.Answer)
        Else
            If mデジそろ.gLOG_Data.Length = 0 Then
                mデジそろ.gLOG_Data = "2"
            Else
                mデジそろ.gLOG_Data += ",2"
            End If

            mデジそろ.PlaySound(My.Resources.Buzzer)
        End If


        ' After a wrong answer the count is unchanged, so the same cell stays yellow and its text
        ' is reset to 0 for another try. After a correct answer the previous cell turns white and
        ' the next turns yellow.
        If CurrentCount <= 100 Then
            If CurrentCount > 1 Then
                InputColor(CurrentCount - 1, False)
            End If

            InputColor(CurrentCount, True)
            GcNum.Value = 0
            GcNum.Select()
            InputData(CurrentCount)
        Else
            ' A count of 101 means all 100 cells were answered. Timing stops, the keypad is hidden
            ' and the result labels are shown.
            _stopwatch.Stop()

            Timer1.Enabled = False
            InputColor(CurrentCount - 1, False)

            Me.GcButtonRecord.Enabled = True
            Me.GcButtonAgainB.Visible = True
            Me.GcButtonAgainB.Select()
            If Len(Me.GcButtonPlayback.Tag) <> 0 Then
                Me.GcButtonPlayback.Enabled = True
            End If

            GcNum.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False

            mデジそろ.gCalculatorFlg = False

            電卓表示処理(False)

            WinLabel.Visible = True
            MarkLabel1.Visible = True
            MarkLabel2.Visible = True
            MarkLabel3.Visible = True
            GcLM4.Visible = True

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

            mデジそろ.gLOG_Akbn = 1
            ' The logged time is GcLTime.Tag, the value written at the last timer tick, not a
            ' fresh stopwatch reading.
            mデジそろ.gLOG_Atime = GcLTime.Tag
            mデジそろ.Log_Update()

            GcLM4.Text = ""

            ' A best time of 0 means no best exists yet, so the first finished round always counts
            ' as a record. For example, 45.20 against a best of 50.10 is a new record, and the
            ' current problem string is saved with it.
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                GcLM4.Text = "しんきろく！"
                mデジそろ.gRData = Me.GcButtonPlayback.Tag
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                mデジそろ.gBTime = GcLTime.Tag
                ベストチェック()
                mSoroban.Set_進捗すうトレ()
            End If

            ベストチェック()

            Me.Refresh()

            ' Returning to 0 makes the cell helpers exit early, so further Enter presses do
            ' nothing until the next start.
            CurrentCount = 0
        End If

    End Sub

    ''' <summary>
    ''' Fills RandomNumbers(1 to 10) with a shuffled set of ten distinct indices 0 to 9, used as
    ''' header numbers.
    ''' </summary>
    Private Sub GetwSu()
        Dim W_Kbn(10) As Boolean
        Dim wx As Integer
        Dim Wcnt As Integer

        For W_s As Integer = 0 To 9
            W_Kbn(W_s) = False
        Next

        wx = 0

        Wcnt = 0
        Do
            ' Each draw is shifted down by one to index W_Kbn. A value already used is discarded
            ' and drawn again.
            wx = GetRandom(wx, 1, 10) - 1
            If W_Kbn(wx) = False Then
                W_Kbn(wx) = True
                RandomNumbers(Wcnt + 1) = wx
                Wcnt += 1
            End If
        Loop While Wcnt < 9

        ' After nine distinct picks, the one index still unmarked goes into slot 10, so the loop
        ' need not keep drawing for the last value.
        For W_s As Integer = 0 To 9
            If W_Kbn(W_s) = False Then
                RandomNumbers(10) = W_s
            End If
        Next

    End Sub

    ''' <summary>
    ''' Visibility follows the shared gCalculatorFlg, while wEnabled decides whether the keys
    ''' respond. At the end of a round both are off.
    ''' </summary>
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)
        Me.GcButtonCalculatorDel.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculatorMminus.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculatorPoint.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator0.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator1.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator2.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator3.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator4.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator5.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator6.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator7.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator8.Visible = mデジそろ.gCalculatorFlg
        Me.GcButtonCalculator9.Visible = mデジそろ.gCalculatorFlg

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
    ''' Flips keypad visibility while keeping the keys enabled, then returns focus to GcNum so
    ''' typing continues.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click

        mデジそろ.PlaySound(My.Resources.sousa)

        If mデジそろ.gCalculatorFlg Then
            mデジそろ.gCalculatorFlg = False
        Else
            mデジそろ.gCalculatorFlg = True
        End If

        電卓表示処理(True)

        GcNum.Select()

    End Sub

    ''' <summary>
    ''' Clears the entry to 0 and shows it in the current cell at once.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Value = 0
        GcNum.Select()
        InputData(CurrentCount)
    End Sub

    ''' <summary>
    ''' Each keypad button focuses GcNum first, because SendKeys types into whichever control has
    ''' focus. SendWait returns once the key is processed, and the KeyUp handler then echoes it into
    ''' the cell.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        ' The numeric argument is converted to its digit string before sending.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(2)
    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(3)
    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(4)
    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(6)
    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(7)
    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        GcNum.Select()
        SendKeys.SendWait(9)
    End Sub

    ''' <summary>
    ''' Elapsed time is truncated to hundredths: 12,345 ms becomes Fix(1234.5) = 1234, then 12.34.
    ''' Tag keeps the bare number for comparisons and Text adds the seconds unit.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        mデジそろ.PlaySound(My.Resources.sousa)

        mデジそろ.gMsgKbn = 0
        mデジそろ.gMsgT = "めにゅーに　もどります"
        mデジそろ.gMsg1 = "もんだいの　とちゅうのばあい"
        mデジそろ.gMsg2 = "さいしょから　やりなおしに"
        mデジそろ.gMsg3 = "なりますが、よろしいですか？"
        mデジそろ.gMsg4 = ""
        fMsgbox.ShowDialog()

        ' gMsgFlg 1 means the user confirmed leaving, and 0 means stay on this screen.
        Select Case mデジそろ.gMsgFlg
            Case 0
            Case 1
                ' If any attempt was logged since the last start, the log is updated with kind 2
                ' and time 0 before returning to the menu.
                If mデジそろ.gLOG_Data.Length <> 0 Then
                    mデジそろ.gLOG_Akbn = 2
                    mデジそろ.gLOG_Atime = 0
                    mデジそろ.Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Saves the current headers as the replay problem. If a problem is already stored, cancelling
    ''' the overwrite prompt leaves everything unchanged.
    ''' </summary>
    Private Sub GcButtonRecord_Click(sender As Object, e As EventArgs) Handles GcButtonRecord.Click

        If Len(Me.GcButtonPlayback.Tag) <> 0 Then
            mデジそろ.gMsgKbn = 0
            mデジそろ.gMsgT = "もんだいをきろくする"
            mデジそろ.gMsg1 = "きろくしていた　もんだいを"
            mデジそろ.gMsg2 = "うわがき　しますか？"
            mデジそろ.gMsg3 = ""
            mデジそろ.gMsg4 = ""
            fMsgbox.ShowDialog()

            Select Case mデジそろ.gMsgFlg
                Case 0
                    Exit Sub
                Case 1
            End Select
        End If

        mデジそろ.gRData = ""

        ' Writes the ten top headers and then the ten left headers as one comma-separated string,
        ' the layout 開始処理(False) reads back.
        For W1 As Integer = 1 To 10
            If W1 = 1 Then
                mデジそろ.gRData = mデジそろ.gRData + TopLabels(W1).Text

            Else
                mデジそろ.gRData = mデジそろ.gRData + ("," & TopLabels(W1).Text)
            End If
        Next

        For W1 As Integer = 1 To 10
            mデジそろ.gRData = mデジそろ.gRData + ("," & LeftLabels(W1).Text)
        Next

        Me.GcButtonPlayback.Tag = mデジそろ.gRData

        ' A newly stored problem starts with no best time. The best values are set to 0, which the
        ' record check in チェック処理 treats as no best.
        mデジそろ.gBTime = 0
        mデジそろ.gOkbn(1) = 0

        CounterLabel1.Visible = False
        CounterLabel2.Visible = False
        CounterLabel3.Visible = False

        GcLBTime.Text = "0.00秒"
        GcLBTime.Tag = 0

        mSoroban.Set_進捗すうトレ()

        Me.GcButtonPlayback.Enabled = True

        mデジそろ.gMsgKbn = 1
        mデジそろ.gMsgT = "もんだいをきろくする"
        mデジそろ.gMsg1 = ""
        mデジそろ.gMsg2 = "きろくされました"
        mデジそろ.gMsg3 = ""
        mデジそろ.gMsg4 = ""
        fMsgbox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replays the stored problem instead of drawing new numbers.
    ''' </summary>
    Private Sub GcButtonPlayback_Click(sender As Object, e As EventArgs) Handles GcButtonPlayback.Click
        開始処理(False)
    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

End Class
