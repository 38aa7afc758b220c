' Runs a timed drill: a row of 19 cells shows some black dots, and the player enters how many more
' are needed to make ten. Each answer is checked, the added dots are coloured and correct answers
' are counted until there are 50. On load the form records every control's design layout,
' maximizes, rescales that layout, binds cells GcL1–GcL19 into LAnswer, and shows target and best
' times read from the database. A session starts through 開始处理 from the start or again button, then
' alternates 問題作成 and チェック処理, and ends at 50 correct answers, when a new best time may be saved
' and the result logged. The Stopwatch sw runs only while a question is open, and Timer1 copies
' its reading into GcLTime as both Text and Tag.
Option Explicit On '変数は必ず宣言する:true / 暗黙の宣言をする:false 
Option Infer Off '型推論を働かせる:true  / 型推論を働かせない:false 

Imports GrapeCity.Win.Editors
Public Class fすうトレたりないかず
#Region "フォーム変数定義ここから"
    'テーブル配置用メンバー変数
    Private Structure ControlLayout
        ''' <summary>
        ''' One saved layout record. Being a Structure, each alData.Add stores a boxed copy, so
        ''' iniResize can reuse the single variable key for every control; entry 0 uses only
        ''' inSizet, for the form's design size.
        ''' </summary>
        Public inPoint As Point        'Location
        Public inSizet As Size         'Size
        Public inFont As Font          'フォントだって？
        Public inVisible As Boolean    'Visible
    End Structure
    ''' <summary>
    ''' Every control on the form in the order GetAllControls returns; Set_Resize pairs this array
    ''' with alData purely by position.
    ''' </summary>
    Private all() As Control
    ''' <summary>
    ''' Walks alData in step with all; alData(inCnt) belongs to the inCnt-th control because index 0
    ''' holds the form size.
    ''' </summary>
    Private inCnt As Integer
    Private alData As ArrayList        '保持データ

    ''' <summary>
    ''' Cells 1 to 19 of the dot row, filled in the Load handler, with index 0 left empty. Being
    ''' typed Object, .Text, .BackColor and the rest are late-bound calls.
    ''' </summary>
    Dim LAnswer(19) As Object
    Dim wSu(10) As Integer

    ''' <summary>
    ''' Reset in 開始処理, started in 問題作成 and stopped in チェック処理, so time between questions is not
    ''' counted toward the session.
    ''' </summary>
    Dim sw As New Stopwatch
    ''' <summary>
    ''' Mcnt is the question number shown to the player. OKcnt counts correct answers, and the
    ''' session ends only when it reaches 50, so wrong answers add questions.
    ''' </summary>
    Dim Mcnt, OKcnt As Integer
    ''' <summary>
    ''' Number of black dots in the current question; the expected answer is 10 minus this.
    ''' </summary>
    Dim wAnswer As Integer
    ''' <summary>
    ''' False right after a question is set up, so GcNum_KeyUp ignores the first key release.
    ''' </summary>
    Dim wIflg As Boolean
#End Region

#Region "リサイズ制御"
    ''' <summary>
    ''' Snapshots the design-time layout: alData(0) holds the form size, followed by one entry per
    ''' control in the order of all. It must run before the form is maximized, since Set_Resize
    ''' scales these stored values rather than the current ones.
    ''' </summary>
    Private Sub iniResize()
        'alldata
        all = GetAllControls(DirectCast(Me, Control))
        alData = New ArrayList()
        inCnt = 0

        'keyTB()に初期のデータを保持
        Dim key As ControlLayout
        'ウィンドウサイズ
        key.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(key)

        Dim ctl As Control    'その子のコントロールも調べたい

        For Each ctl In all
            Console.WriteLine(ctl.Name + ctl.Location.X.ToString())

            'カウンタ加算、keyクラスに代入
            inCnt += 1
            key.inPoint = New Point(ctl.Location.X, ctl.Location.Y)
            key.inSizet = New Size(ctl.Size.Width, ctl.Size.Height)
            ' A new Font is built from name, size, style and unit, so the record keeps its own
            ' values after Set_Resize assigns scaled fonts.
            key.inFont = New Font(ctl.Font.Name, ctl.Font.Size, ctl.Font.Style, ctl.Font.Unit)
            key.inVisible = ctl.Visible

            'visibleをデフォルト値にする
            ctl.Visible = False

            'keyを追加
            alData.Add(key)
        Next ctl

        'キー情報読み込み
        key = CType(alData(0), ControlLayout)
    End Sub
    ''' <summary>
    ''' Pre-order recursive walk: each control is added before its own children, so nested controls
    ''' are included and the order is the same on each call while the control tree is unchanged.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        'すべてのコントロールを返す
        Dim controls As New ArrayList()
        For Each ctl As Control In top.Controls
            controls.Add(ctl)
            controls.AddRange(GetAllControls(ctl))
        Next ctl
        Return DirectCast(controls.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Scales every recorded position, size and font size by one factor, keeping the 960x540
    ''' proportions, and centres the result along the axis with spare room. It requires iniResize to
    ''' have run first.
    ''' </summary>
    Private Sub Set_Resize()
        inCnt = 0
        'キー情報読み込み
        Dim key As ControlLayout
        ' Entry 0 is the design form size, used only for the centring margin.
        key = CType(alData(inCnt), ControlLayout)

        Dim xBairitu, yBairitu, wBairitu As Double
        Dim wMarginX, wMarginy As Double
        xBairitu = Me.Size.Width / 960
        yBairitu = Me.Size.Height / 540
        wMarginX = 0
        wMarginy = 0

        ' The smaller ratio wins. A 1920x1200 form gives 2.0 and about 2.22, so the factor is 2.0;
        ' with a stored design height of 540, the vertical margin is (1200 - 1080) / 2 = 60.
        If xBairitu > yBairitu Then
            wBairitu = yBairitu
            wMarginX = (Me.Size.Width - (key.inSizet.Width * wBairitu)) / 2
        Else
            wBairitu = xBairitu
            wMarginy = (Me.Size.Height - (key.inSizet.Height * wBairitu)) / 2
        End If
        Dim ctl As Control    'その子のコントロールも調べたい
        For Each ctl In all
            'カウンタ加算、keyクラスに代入
            inCnt += 1
            key = CType(alData(inCnt), ControlLayout)

            ' CInt rounds to the nearest integer: a stored X of 100 with factor 1.5 and margin 60
            ' lands at 210.
            ctl.Location = New Point(CInt(key.inPoint.X * wBairitu + wMarginX), CInt(key.inPoint.Y * wBairitu + wMarginy))
            ctl.Size = New Size(CInt(key.inSizet.Width * wBairitu), CInt(key.inSizet.Height * wBairitu))
            ' Font size is scaled by the same factor so text grows with its control.
            ctl.Font = New Font(key.inFont.Name, CSng(key.inFont.Size * wBairitu), key.inFont.Style, key.inFont.Unit)
            ctl.Visible = key.inVisible
        Next ctl
    End Sub
#End Region

    Private Sub fすうトレたりないかず_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The layout must be captured before maximizing; Set_Resize then rescales it for the
        ' maximized size.
        iniResize()
        ' 現在の解像度にフォームのサイズを合わせる
        Me.WindowState = FormWindowState.Maximized
        Lname.Text = "たりない●のかずは？"
        Call Set_Resize()
        Me.Refresh()
        ' Lets the drill code loop over the cell labels by index 1 to 19.
        LAnswer(1) = GcL1
        LAnswer(2) = GcL2
        LAnswer(3) = GcL3
        LAnswer(4) = GcL4
        LAnswer(5) = GcL5
        LAnswer(6) = GcL6
        LAnswer(7) = GcL7
        LAnswer(8) = GcL8
        LAnswer(9) = GcL9
        LAnswer(10) = GcL10
        LAnswer(11) = GcL11
        LAnswer(12) = GcL12
        LAnswer(13) = GcL13
        LAnswer(14) = GcL14
        LAnswer(15) = GcL15
        LAnswer(16) = GcL16
        LAnswer(17) = GcL17
        LAnswer(18) = GcL18
        LAnswer(19) = GcL19

        GcLabelMaru.Image = mSoroban.Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = mSoroban.Get_Marubatu(GcLabelMaru, 2)

        タイム表示()
        GcButtonStartB.Select()
    End Sub

#Region "タイム表示"
    ''' <summary>
    ''' Reads the three target times for category gMkbn and this user's best time. Each number is
    ''' kept in the label's Tag for later comparison and shown with a seconds suffix in Text. With
    ''' no matching row every value becomes 0; a database error goes to a message box, and
    ''' Close_Data is still called afterwards.
    ''' </summary>
    Private Sub タイム表示()
        Dim wTime(4) As Integer
        Call Connect_Data()
        Dim wStmt As String
        wStmt = ""
        wStmt = wStmt & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' ISNULL turns a missing progress row into a best time of 0, which ベストチェック and チェック処理
        ' treat as no record.
        wStmt = wStmt & " 		        ISNULL((SELECT    	SUD_Time"
        wStmt = wStmt & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        wStmt = wStmt & "                       WHERE       SUD_Kbn = SUT_Kbn"
        wStmt = wStmt & " 					                AND SUD_Hid = ?"
        wStmt = wStmt & " 					                AND SUD_Sid = ?"
        wStmt = wStmt & " 			                        AND SUD_Uid = ?"
        wStmt = wStmt & "                       ), 0) AS E_BTime"
        wStmt = wStmt & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        wStmt = wStmt & " WHERE         SUT_Kbn = " & gMkbn
        Dim OleCommand As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand(wStmt, Database.DbConnection)
        ' OleDb binds ? placeholders by position, not by name, so these must be added in the order
        ' Hid, Sid, Uid as they appear in the SQL.
        OleCommand.Parameters.AddWithValue("@Hid", gHId)
        OleCommand.Parameters.AddWithValue("@Sid", gSId)
        OleCommand.Parameters.AddWithValue("@Uid", gUId)
        Try
            Dim OleReader As System.Data.OleDb.OleDbDataReader = OleCommand.ExecuteReader

            If OleReader.Read() Then
                GcLTime1.Tag = OleReader.Item("SUT_Time1")
                GcLTime2.Tag = OleReader.Item("SUT_Time2")
                GcLTime3.Tag = OleReader.Item("SUT_Time3")
                GcLBTime.Tag = OleReader.Item("E_BTime")
                GcLTime1.Text = OleReader.Item("SUT_Time1") & "秒"
                GcLTime2.Text = OleReader.Item("SUT_Time2") & "秒"
                GcLTime3.Text = OleReader.Item("SUT_Time3") & "秒"
                GcLBTime.Text = OleReader.Item("E_BTime") & "秒"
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
        Call Close_Data()
        Call ベストチェック()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Sets gOkbn(1) to the last of targets 1, 2, 3 that the best time meets or beats, and shows
    ''' the matching GcLC marks. For example, best 40 with targets 60, 45, 30 shows GcLC1 and GcLC2
    ''' and leaves gOkbn(1) = 2. A best of 0 leaves gOkbn(1) = 0. Marks are only shown here; 開始処理
    ''' hides them.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                GcLC1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                GcLC2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                GcLC3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()
    End Sub
#End Region

    Private Sub GcButtonStartB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonStartB.Click
        GcButtonStartB.Visible = False
        Call 開始処理()
    End Sub
    Private Sub GcButtonAgainB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        Call 開始処理()
    End Sub
    ''' <summary>
    ''' Logs the session as left (result 2, time 0) only if at least one answer was recorded.
    ''' </summary>
    Private Sub GcButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonEnd.Click
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Call Log_Update()
        End If

        Call PlaySound(My.Resources.sousa) '操作音
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes a start log row with an empty answer record, clears the board, waits out the
    ''' countdown, hides the result panel, resets counters and the stopwatch, then sets up the first
    ''' question.
    ''' </summary>
    Private Sub 開始処理()
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Call Log_Insert()

        GcLTime.Text = "0.00秒"
        GcLabel.Text = ""
        For c As Integer = 1 To 19
            LAnswer(c).Text = ""
            LAnswer(c).BackColor = Color.White
            LAnswer(c).Image = Nothing
        Next
        Me.Refresh()
        Call PlaySound(My.Resources.countdown)
        ' Blocks the UI thread for 3.25 seconds, so the form does not respond during the
        ' countdown; the Refresh above makes the cleared board visible first.
        System.Threading.Thread.Sleep(3250)
        GcLW.Visible = False
        GcLM1.Visible = False
        GcLM2.Visible = False
        GcLM3.Visible = False
        GcLM4.Visible = False
        PicOu1.Visible = False
        PicOu2.Visible = False
        PicOu3.Visible = False
        GcLC1.Visible = False
        GcLC2.Visible = False
        GcLC3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False
        Mcnt = 1
        OKcnt = 0
        Me.Refresh()

        ' Timer1 only mirrors sw onto the screen; the Reset right after zeroes the session time
        ' before 問題作成 starts it.
        Timer1.Enabled = True
        sw.Reset()
        Call 問題作成()

    End Sub
    ''' <summary>
    ''' Updates the progress label, draws wAnswer black dots from cell 1, clears the rest, resets
    ''' GcNum to 0, shows the keypad and resumes the stopwatch. For example, wAnswer = 7 fills cells
    ''' 1 to 7 and expects 3.
    ''' </summary>
    Private Sub 問題作成()
        If OKcnt = 0 Then
            GcLabel.Text = "50もんちゅう　" & Mcnt & "もんめ"
        Else
            GcLabel.Text = "50もんちゅう　" & Mcnt & "もんめ　" & OKcnt & "もんせいかい"
        End If
        wIflg = False
        wAnswer = CInt(GetRandom(wAnswer, 1, 9))
        GcButtonneNextQ.Visible = False
        GcNum.Enabled = True
        GcNum.Visible = True
        GcNum.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True
        GcNum.Select()
        ' Setting the flag before 電卓表示処理 makes the keypad visible at the start of every question.
        gCalculatorFlg = True
        Call 電卓表示処理(True)

        Call mSoroban.OB_EV_Set(GcLabelMaru, False, False)
        Call mSoroban.OB_EV_Set(GcLabelBatu, False, False)

        For s As Integer = 1 To 19
            If s <= wAnswer Then
                LAnswer(s).Text = "●"
            Else
                LAnswer(s).Text = ""
            End If
            LAnswer(s).ForeColor = Color.Black
        Next
        sw.Start()
    End Sub

#Region "こたえチェック"
    ''' <summary>
    ''' Only Enter submits. Because 問題作成 moves focus to GcNum, the first key released here
    ''' afterwards, which may be the key that pressed the next-question button, is dropped. A digit
    ''' typed first still reaches GcNum, since only this KeyUp handling is skipped.
    ''' </summary>
    Private Sub GcNum_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GcNum.KeyUp
        '初期化直後の１回目のキー入力を空振りさせる
        If wIflg = False Then
            wIflg = True
        Else
            If e.KeyCode = Keys.Enter Then
                Call チェック処理()
            End If
        End If
    End Sub
    Private Sub GcButtonDecide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonDecide.Click
        GcNum.Select()
        Call チェック処理()
    End Sub
    ''' <summary>
    ''' Stops the clock, judges GcNum against 10 - wAnswer and records the result. It then draws the
    ''' entered number of dots after the given ones, blue when right and red when wrong; wAnswer = 7
    ''' with entry 3 is right and fills cells 8 to 10 in blue.
    ''' </summary>
    Private Sub チェック処理()
        sw.Stop()
        If wAnswer = (10 - GcNum.Value) Then
            ' gLOG_Data grows as a comma list of results, 1 for right and 2 for wrong, such as
            ' "1,1,2"; empty means no answer yet this session.
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "1"
            Else
                gLOG_Data = gLOG_Data & ",1"
            End If
            Call PlaySound(My.Resources.correct)

            OKcnt += 1
            For i As Integer = 1 To GcNum.Value
                Call mSoroban.OB_EV_Set(GcLabelMaru, True, True)
                LAnswer(i + wAnswer).Text = "●"
                LAnswer(i + wAnswer).ForeColor = Color.Blue

            Next
        Else
            If gLOG_Data.Length = 0 Then
                gLOG_Data = "2"
            Else
                gLOG_Data = gLOG_Data & ",2"
            End If
            Call mSoroban.OB_EV_Set(GcLabelBatu, True, True)

            Call PlaySound(My.Resources.incorrect)
            For i As Integer = 1 To GcNum.Value
                LAnswer(i + wAnswer).Text = "●"
                LAnswer(i + wAnswer).ForeColor = Color.Red
            Next
        End If

        GcLabel.Text = "50もんちゅう　" & Mcnt & "もんめ　" & OKcnt & "もんせいかい"


        ' Clearing gCalculatorFlg before 電卓表示処理 hides and disables the keypad until the next
        ' question.
        GcButtonCalculator.Visible = False
        GcButtonDecide.Visible = False
        GcNum.Enabled = False
        gCalculatorFlg = False
        Call 電卓表示処理(False)

        If OKcnt >= 50 Then
            GcNum.Visible = False
            Timer1.Enabled = False
            Call mSoroban.OB_EV_Set(GcLabelMaru, False, False)
            Call mSoroban.OB_EV_Set(GcLabelBatu, False, False)
            GcButtonAgainB.Visible = True
            GcButtonAgainB.Select()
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
            GcLM4.Text = ""
            ' A lower time, or a stored best of 0 meaning none yet, counts as a new record; CDec
            ' converts both Tags, which may hold text, before comparing.
            If CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0 Then
                GcLBTime.Text = GcLTime.Text
                GcLBTime.Tag = GcLTime.Tag
                gBTime = CDec(GcLTime.Tag)
                GcLM4.Text = "しんきろく！"
                Call ベストチェック()
                Call Set_進捗すうトレ()
            End If
            ' Result 1 with the final time marks a finished session, unlike the 2 with time 0
            ' written when leaving early.
            gLOG_Akbn = 1
            gLOG_Atime = CDec(GcLTime.Tag)
            Call Log_Update()
            Call ベストチェック()
            Me.Refresh()
            Mcnt = 0
        Else
            GcButtonneNextQ.Visible = True
            GcButtonneNextQ.Select()
        End If
    End Sub
    ''' <summary>
    ''' Advances the question number only; OKcnt carries over.
    ''' </summary>
    Private Sub GcButtonneNextQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonneNextQ.Click
        Mcnt += 1
        Call 問題作成()
    End Sub

    Private Sub GetwSu()
        '数列セット()
        Dim wChk(10) As Boolean
        Dim i As Integer
        For i = 0 To 9
            wChk(i) = False
        Next

        Dim wNumber As Integer = 0
        i = 0
        Do
            wNumber = CInt(GetRandom(wNumber, 1, 10) - 1)
            If wChk(wNumber) = False Then
                wChk(wNumber) = True
                wSu(i + 1) = wNumber
                i += 1
            End If
        Loop While i < 9
        For i = 0 To 9
            If wChk(i) = False Then
                wSu(10) = i
            End If
        Next
    End Sub

    ''' <summary>
    ''' Visibility follows the shared gCalculatorFlg, while wEnabled decides whether the keys react,
    ''' so callers set the flag before calling.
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

    ''' <summary>
    ''' Toggles only the keypad's visibility; the keys stay enabled.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcButtonCalculator.Click
        Call PlaySound(My.Resources.sousa) '操作音
        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        Call 電卓表示処理(True)
        GcNum.Select()
    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Value = 0
        GcNum.Select()
    End Sub
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        Call PlaySound(My.Resources.sousa) '操作音
        ' SendKeys types into the focused control, so GcNum is selected first; {SUBTRACT} is the
        ' keypad minus key.
        GcNum.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub
    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        ' The integer is converted to its digit string, which SendWait types into GcNum like a key
        ' press.
        SendKeys.SendWait(0)
    End Sub
    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(1)
    End Sub
    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(2)
    End Sub
    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(3)
    End Sub
    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(4)
    End Sub
    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(5)
    End Sub
    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(6)
    End Sub
    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(7)
    End Sub
    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        Call PlaySound(My.Resources.sousa) '操作音
        GcNum.Select()
        SendKeys.SendWait(9)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Truncates to hundredths: 12,345 ms gives Fix(1234.5) / 100 = 12.34. Tag keeps the
        ' formatted number for the end-of-session comparison, and Text adds the seconds suffix.
        GcLTime.Tag = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")

    End Sub

    ''' <summary>
    ''' Asks for confirmation through fMsgbox using the shared gMsg fields. gMsgFlg 1 logs an
    ''' unfinished session the way the end button does and opens the menu; 0 stays on this form.
    ''' </summary>
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        Call PlaySound(My.Resources.sousa) '操作音
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""

        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0 '●もどる

            Case 1 ' メニューへ
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Call Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

#End Region

    Private Sub GcNum_ValueChanged(sender As Object, e As EventArgs) Handles GcNum.ValueChanged
    End Sub

    Private Sub GcNum_KeyExit(sender As Object, e As KeyExitEventArgs) Handles GcNum.KeyExit
    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub
End Class
