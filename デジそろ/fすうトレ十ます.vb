''' <summary>
''' Runs a timed ten-cell addition drill: one left number is added to each of ten shuffled top
''' numbers, and the player types each sum into the highlighted answer cell. On load the form
''' snapshots every control's layout, maximises, rescales, binds the label arrays and loads the
''' three threshold times plus the stored best time from the database. A start or retry button
''' resets the board, fills the numbers and starts a stopwatch shown through Timer1. Each check
''' either advances the shared counter Mcnt or stays on the cell, and appends the outcome to
''' gLOG_Data. After the tenth correct answer the form stops timing, logs the run, and updates the
''' best time and badges when it is beaten.
''' </summary>
Public Class fすうトレ十ます
    Private all() As System.Windows.Forms.Control
    Private Structure ResizeSnapshot
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
    Private inCnt As Integer
    ''' <summary>
    ''' Must run before Set_Resize. Index 0 of alData holds the form's own size, and index i holds
    ''' the snapshot of the i-th control in all, so the two lists stay aligned only if all is not
    ''' rebuilt in between.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0
        Dim p As ResizeSnapshot
        p.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(p)
        For Each c As System.Windows.Forms.Control In all
            Console.WriteLine(c.Name & c.Location.X)
            inCnt += 1
            p.inPoint = New Point(c.Location.X, c.Location.Y)
            p.inSizet = New Size(c.Size.Width, c.Size.Height)
            p.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style, c.Font.Unit)
            p.inVisible = c.Visible
            ' Every control is hidden here; Set_Resize restores the recorded visibility, so
            ' nothing shows until that call.
            c.Visible = False
            alData.Add(p)
        Next
        p = alData(0)
    End Sub
    ''' <summary>
    ''' Recursive depth-first walk: each child is added before its own descendants, giving a stable
    ''' order that the snapshot indices in alData depend on.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) _
        As Control()
        Dim wAll As New ArrayList
        For Each c As Control In top.Controls
            wAll.Add(c)
            wAll.AddRange(GetAllControls(c))
        Next

        Return DirectCast(wAll.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Scales every control from its snapshot by the smaller of the width and height ratios against
    ''' a 960x540 base, then centres along the other axis. For example, a 1920x1200 form gives cx=2
    ''' and cy≈2.22, so c=2; if the recorded form height was 540, marginY=(1200-1080)/2=60.
    ''' </summary>
    Private Sub Set_Resize()
        inCnt = 0
        Dim p As ResizeSnapshot
        p = alData(inCnt)

        Dim cx As Double = Size.Width / 960
        Dim cy As Double = Size.Height / 540
        Dim marginX As Double = 0
        Dim marginY As Double = 0
        Dim c As Double
        If cx > cy Then
            c = cy
            marginX = (Size.Width - (p.inSizet.Width * c)) / 2
        Else
            c = cx
            marginY = (Size.Height - (p.inSizet.Height * c)) / 2
        End If
        For Each a As System.Windows.Forms.Control In all
            inCnt += 1
            p = alData(inCnt)
            a.Location = New Point(CInt(p.inPoint.X * c + marginX), CInt(p.inPoint.Y * c + marginY))
            a.Size = New Size(CInt(p.inSizet.Width * c), CInt(p.inSizet.Height * c))
            a.Font = New System.Drawing.Font(p.inFont.Name, CSng(p.inFont.Size * c), p.inFont.Style, p.inFont.Unit)
            a.Visible = p.inVisible
        Next
    End Sub
    ''' <summary>
    ''' Label arrays are 1-based and slot 0 is unused. They are typed Object, so .Text, .Tag and
    ''' .Image are resolved late at run time.
    ''' </summary>
    Dim LT(10) As Object     'ラベルオブジェクト
    Dim LL(1) As Object      'ラベルオブジェクト
    ''' <summary>
    ''' Only row 1 is used; the row index is what InputData, InputColor and チェック処理 compute as
    ''' wFirstCnt.
    ''' </summary>
    Dim LAnswer(1, 10) As Object  'ラベルオブジェクト 
    ''' <summary>
    ''' Holds the last shuffle from GetwSu in slots 1 to 10, so each call overwrites the previous
    ''' one.
    ''' </summary>
    Dim wSu(10) As Integer
    Dim sw As New Stopwatch
    ''' <summary>
    ''' 1-based position of the answer cell being filled; 0 means no run is active, and the cell
    ''' helpers return early.
    ''' </summary>
    Dim Mcnt As Integer
    Private alData As ArrayList
    Private Sub fすうトレ十ます_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        iniResize()
        ' Maximising changes Size, so Set_Resize has to come after it to scale to the final
        ' window.
        WindowState = FormWindowState.Maximized
        Lname.Text = "十ます計算"
        Set_Resize()
        Refresh()
        LT(1) = OperandCell1
        LT(2) = OperandCell2
        LT(3) = OperandCell3
        LT(4) = OperandCell4
        LT(5) = OperandCell5
        LT(6) = OperandCell6
        LT(7) = OperandCell7
        LT(8) = OperandCell8
        LT(9) = OperandCell9
        LT(10) = OperandCell10

        LL(1) = LeftOperandCell

        LAnswer(1, 1) = AnswerCell1
        LAnswer(1, 2) = AnswerCell2
        LAnswer(1, 3) = AnswerCell3
        LAnswer(1, 4) = AnswerCell4
        LAnswer(1, 5) = AnswerCell5
        LAnswer(1, 6) = AnswerCell6
        LAnswer(1, 7) = AnswerCell7
        LAnswer(1, 8) = AnswerCell8
        LAnswer(1, 9) = AnswerCell9
        LAnswer(1, 10) = AnswerCell10

        タイム表示()

        GcButtonStartB.Select()
    End Sub
    Private Sub タイム表示()
        Dim DR As OleDb.OleDbDataReader
        Dim wTime(4) As Integer
        Call Connect_Data()
        Dim wSQL As String = ""
        wSQL += " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        wSQL += " 		        ISNULL((SELECT    	SUD_Time"
        wSQL += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        wSQL += "                       WHERE       SUD_Kbn = SUT_Kbn"
        wSQL += " 					                AND SUD_Hid = ?"
        wSQL += " 					                AND SUD_Sid = ?"
        wSQL += " 			                        AND SUD_Uid = ?"
        wSQL += "                       ), 0) AS E_BTime"
        wSQL += " FROM          [すうﾄﾚﾏｽﾀｰ]"
        wSQL += " WHERE         SUT_Kbn = ?"
        Dim cmd As New OleDb.OleDbCommand(wSQL, DbConnection)
        cmd.Parameters.AddWithValue("@Hid", If(gHId, ""))
        cmd.Parameters.AddWithValue("@Sid", If(gSId, ""))
        cmd.Parameters.AddWithValue("@Uid", If(gUId, ""))
        cmd.Parameters.AddWithValue("@Kbn", gMkbn)
        Try
            DR = cmd.ExecuteReader
            If DR.Read Then
                GcLTime1.Tag = DR.Item("SUT_Time1")
                GcLTime2.Tag = DR.Item("SUT_Time2")
                GcLTime3.Tag = DR.Item("SUT_Time3")
                GcLBTime.Tag = DR.Item("E_BTime")
                GcLTime1.Text = DR.Item("SUT_Time1") & "秒"
                GcLTime2.Text = DR.Item("SUT_Time2") & "秒"
                GcLTime3.Text = DR.Item("SUT_Time3") & "秒"
                GcLBTime.Text = DR.Item("E_BTime") & "秒"
            Else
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
        ' Runs after the Try block as well, so the connection is closed even when the query failed
        ' and a message was shown.
        Call Close_Data()
        ベストチェック()
        Refresh()
    End Sub
    ''' <summary>
    ''' Compares the best time with each threshold in turn using &lt;=, so gOkbn(1) ends at the
    ''' highest-numbered threshold met. For example, best 30 against thresholds 40, 35, 25 shows
    ''' badges 1 and 2 and leaves gOkbn(1)=2. Badges are only switched on here; 開始処理 is what hides
    ''' them.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0
        ' A best time of 0 means none is stored, so no badge is awarded.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                RecordBadge1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                RecordBadge2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                RecordBadge3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Refresh()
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
    ''' If a run was logged, closes that log entry with result kind 2 and time 0 before returning to
    ''' the content form.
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
    ''' <summary>
    ''' Starts a run: opens a new log entry, clears the board, plays the countdown and blocks the UI
    ''' for 3.25 seconds, deals the numbers, computes the expected sums, then highlights cell 1 and
    ''' starts the clock last so the countdown is not timed.
    ''' </summary>
    Private Sub 開始処理()

        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Call Log_Insert()

        GcLTime.Text = "0.00秒"
        Dim wCnt As Integer

        For wCnt = 1 To 10
            LT(wCnt).Text = ""
        Next
        LL(1).Text = ""
        For x As Integer = 1 To 1
            For y As Integer = 1 To 10
                LAnswer(x, y).Text = ""
                LAnswer(x, y).BackColor = Color.White
                LAnswer(x, y).Image = Nothing
            Next
        Next
        Refresh()

        PlaySound(My.Resources.countdown)
        System.Threading.Thread.Sleep(3250)

        GetwSu()
        For wCnt = 1 To 10
            LT(wCnt).Text = wSu(wCnt)
        Next

        ' The second shuffle replaces the first, which has already been copied into the top
        ' labels. Only its first value is used, as the left number.
        GetwSu()
        For wCnt = 1 To 1
            LL(wCnt).Text = wSu(wCnt)
        Next

        For x As Integer = 1 To 1
            For y As Integer = 1 To 10
                ' Each answer cell's Tag stores top plus left, and チェック処理 later compares the cell
                ' text against it.
                LAnswer(x, y).Tag = CInt(LT(y).Text) + CInt(LL(x).Text)
            Next
        Next

        ResultPanel.Visible = False
        GoldCrownText.Visible = False
        GoalText.Visible = False
        BestTimeCaption.Visible = False
        NewRecordText.Visible = False
        CrownGold.Visible = False
        CrownSilver.Visible = False
        CrownBronze.Visible = False
        RecordBadge1.Visible = False
        RecordBadge2.Visible = False
        RecordBadge3.Visible = False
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
        gCalculatorFlg = True
        電卓表示処理(True)

        Refresh()

        Mcnt = 1
        InputColor(Mcnt, True)
        InputData(Mcnt)
        Timer1.Enabled = True
        sw.Reset()
        sw.Start()
    End Sub
    ''' <summary>
    ''' Copies the input box value into the current cell after every key, so the cell always mirrors
    ''' what is typed.
    ''' </summary>
    Private Sub NumberInput_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyUp

        InputData(Mcnt)
    End Sub
    Private Sub NumberInput_KeyDown(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            チェック処理(Mcnt)
        End If
        Exit Sub

    End Sub
    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        NumberInput.Select()
        チェック処理(Mcnt)
    End Sub
    ''' <summary>
    ''' Maps the 1-based counter to a (row, column) cell by adding 10 and splitting into tens and
    ''' units, with a remainder of 0 meaning column 10 of the row before. For example, Mcnt=3 gives
    ''' 13, which is row 1, column 3, and Mcnt=10 gives 20, which is row 2, remainder 0, so row 1,
    ''' column 10. The same mapping is repeated in InputColor and チェック処理.
    ''' </summary>
    Private Sub InputData(wCnt As Integer)

        Dim wFirstCnt As Integer
        Dim wSecondCnt As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt + 10 '[2 - 1]すでに答えた数 + 次の答えの数=答えることしている数

        wFirstCnt = Fix(wCnt / 10)
        wSecondCnt = wCnt - (wFirstCnt * 10)
        If wSecondCnt = 0 Then
            wFirstCnt = wFirstCnt - 1
            wSecondCnt = 10
        End If
        LAnswer(wFirstCnt, wSecondCnt).Text = NumberInput.Value
    End Sub
    ''' <summary>
    ''' Kbn True paints the cell yellow to mark it as current, and False returns it to white.
    ''' </summary>
    Private Sub InputColor(wCnt As Integer, Kbn As Boolean)

        Dim wFirstCnt As Integer
        Dim wSecondCnt As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt + 10 '[2 - 1]すでに答えた数 + 次の答えの数=答えることしている数

        wFirstCnt = Fix(wCnt / 10)
        wSecondCnt = wCnt - (wFirstCnt * 10)
        If wSecondCnt = 0 Then
            wFirstCnt = wFirstCnt - 1
            wSecondCnt = 10
        End If

        If Kbn Then
            LAnswer(wFirstCnt, wSecondCnt).BackColor = Color.Yellow
        Else
            LAnswer(wFirstCnt, wSecondCnt).BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' A correct answer appends 1 to the comma-separated log and advances Mcnt; a wrong one appends
    ''' 2 and leaves Mcnt unchanged, so the player retries the same cell. Either way the display is
    ''' refreshed for whatever Mcnt is now.
    ''' </summary>
    Private Sub チェック処理(wCnt As Integer)

        Dim wFirstCnt As Integer
        Dim wSecondCnt As Integer

        If wCnt = 0 Then
            Exit Sub
        End If
        wCnt = wCnt + 10 '[2 - 1]すでに答えた数 + 次の答えの数=答えることしている数

        wFirstCnt = Fix(wCnt / 10)
        wSecondCnt = wCnt - (wFirstCnt * 10)
        If wSecondCnt = 0 Then
            wFirstCnt = wFirstCnt - 1
            wSecondCnt = 10
        End If
        ' Compares the cell's text with the integer sum stored in Tag, so a value such as 7.0
        ' typed with the point key may not match 7.
        If LAnswer(wFirstCnt, wSecondCnt).Text = LAnswer(wFirstCnt, wSecondCnt).Tag Then
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data += ",1"
            End If
            Mcnt += 1
            PlaySound(My.Resources.Answer)
        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data += ",2"
            End If
            PlaySound(My.Resources.Buzzer)
        End If

        ' The previous cell is cleared only when Mcnt moved, but after a wrong answer Mcnt-1 is
        ' the cell before the current one, so repainting it white has no visible effect.
        If Mcnt <= 10 Then
            If Mcnt > 1 Then
                InputColor(Mcnt - 1, False)
            End If
            InputColor(Mcnt, True)
            NumberInput.Value = 0
            NumberInput.Select()
            InputData(Mcnt)
        Else
            sw.Stop()
            Timer1.Enabled = False
            InputColor(Mcnt - 1, False)
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()
            NumberInput.Visible = False
            GcButtonCalculator.Visible = False
            GcButtonDecide.Visible = False
            gCalculatorFlg = False
            電卓表示処理(False)
            ResultPanel.Visible = True
            GoldCrownText.Visible = True
            GoalText.Visible = True
            BestTimeCaption.Visible = True
            NewRecordText.Visible = True
            CrownGold.Visible = True
            CrownSilver.Visible = True
            CrownBronze.Visible = True
            GcLTime1.Visible = True
            GcLTime2.Visible = True
            GcLTime3.Visible = True
            GcLBTime.Visible = True
            GcLline1.Visible = True
            GcLline2.Visible = True
            GcLline3.Visible = True
            GcLline4.Visible = True

            gLOG_Akbn = 1
            ' GcLTime.Tag holds the formatted string written by the last Timer1 tick, so the
            ' logged time can trail the stopped stopwatch by up to one tick.
            gLOG_Atime = GcLTime.Tag
            Call Log_Update()

            NewRecordText.Text = ""
            ' A best time of 0 counts as no record, so the first finished run always becomes the
            ' new best.
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                NewRecordText.Text = "しんきろく！"
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = GcLTime.Tag
                Call ベストチェック()
                Call Set_進捗すうトレ()
            End If
            ベストチェック()
            Refresh()
            ' Resetting to 0 makes the early-exit guards in the cell helpers ignore input until a
            ' new run starts.
            Mcnt = 0
        End If

    End Sub
    ''' <summary>
    ''' Marks values in flags 0 to 9 as they are drawn until nine distinct values fill wSu(1) to
    ''' wSu(9); the single unmarked value is then placed in wSu(10), giving a permutation of 0 to 9.
    ''' GetRandom receives the previous draw as its first argument.
    ''' </summary>
    Private Sub GetwSu()

        Dim wCnt As Integer
        Dim wSuch As Integer
        Dim wFlag(10) As Boolean

        For wCnt = 0 To 9
            wFlag(wCnt) = False
        Next

        wSuch = 0
        wCnt = 0
        Do
            wSuch = GetRandom(wSuch, 1, 10) - 1
            If wFlag(wSuch) = False Then
                wFlag(wSuch) = True
                wSu(wCnt + 1) = wSuch
                wCnt = wCnt + 1
            End If
        Loop Until wCnt >= 9

        For wCnt = 0 To 9
            If wFlag(wCnt) = False Then
                wSu(10) = wCnt
            End If
        Next

    End Sub
    ''' <summary>
    ''' Button visibility follows the shared gCalculatorFlg, while wEnabled only sets whether they
    ''' respond. A finished run therefore hides them, and the toggle button can show them again.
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
        NumberInput.Select()
    End Sub
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Value = 0
        NumberInput.Select()
        InputData(Mcnt)
    End Sub
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        ' Each keypad button first gives the input box focus because SendKeys types into whichever
        ' control is focused.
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
        ' The integer argument is converted to its digit string before being sent.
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
    ''' <summary>
    ''' Truncates to hundredths of a second: 12345 ms becomes Fix(1234.5)=1234, which is 12.34. Tag
    ''' keeps the number text for later CDec comparisons, and Text adds the seconds unit.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        GcLTime.Tag = Format((Fix(sw.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00")
        GcLTime.Text = Format((Fix(sw.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00秒")
    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()
        ' A gMsgFlg of 0 stays on the form. A gMsgFlg of 1 closes any open log entry as abandoned
        ' and returns to the menu.
        Select Case gMsgFlg
            Case 0
            Case 1
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Call Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

End Class
