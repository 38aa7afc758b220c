' Drives a 9×9 multiplication-grid drill form. On load it records the design-time layout of every
' control, maximizes the form, and rescales all controls by one uniform factor. It then binds the
' grid labels into the TopLabels, SideLabels and LAnswer arrays. It reads the target times, the
' user's best time and the replay data from the database, and marks which targets the best time
' meets. Starting a round clears the grid, fills the top and side operands according to gMkbn,
' stores each cell's expected product in its Tag, and starts the timer and stopwatch. Cells are
' addressed by a problem number from 1 to 81, which InputData and InputColor convert to a row and
' column.
Imports System.Threading
Imports System.Data.OleDb
Imports GrapeCity.Win.Buttons
Partial Public Class f九九ます計算
    Inherits System.Windows.Forms.Form

#Region "画面パラメタ自動調整処理"
    '--------------------------------------------------------
    '　Resize情報を設定するProcedure
    '--------------------------------------------------------
    Private Sub iniResize()

        'フォーム上の全コントロールを配列に入れる
        all = GetAllControls(Me)

        'Resize情報　動的配列の定義
        alData = New ArrayList()
        ' Must run before the form is maximized, so the stored values are the design-time layout.
        ' In alData, entry 0 holds the form size and entry k holds the k-th control of all;
        ' Set_Resize depends on that order.
        Dim MyData As New ControlLayoutState

        'フォームのサイズを保存する
        inCnt = 0
        ' The saved form size is read back by Set_Resize to centre the scaled layout.
        MyData.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(MyData)

        Dim cons As Control
        '全てのコントロールのRECT情報を保存する
        For Each cons In all
            'Debug用
            Console.WriteLine(cons.Name & cons.Location.X)
            ' inCnt counts the control entries after entry 0, so it ends equal to the number of
            ' controls.
            inCnt = inCnt + 1
            MyData.inPoint = New Point(cons.Location.X, cons.Location.Y)
            MyData.inSizet = New Size(cons.Size.Width, cons.Size.Height)
            MyData.inFont = New Font(cons.Font.Name, cons.Font.Size, cons.Font.Style, cons.Font.Unit)
            MyData.inVisible = cons.Visible
            ' Each control stays hidden until Set_Resize applies its scaled bounds and restores
            ' the visibility saved just above.
            cons.Visible = False
            alData.Add(MyData)
        Next
        MyData = alData(0)

    End Sub

    '--------------------------------------------------------
    '　全てのコントロールを取得する（再帰呼び出し）
    '--------------------------------------------------------
    Public Function GetAllControls(ByVal top As Control) As Control()
        ' Depth-first, pre-order: each child is listed before its own descendants, and this order
        ' defines the index mapping into alData. A control with no children adds nothing.
        Dim buf As New ArrayList()
        Dim child As Control
        '子コントロールの分だけ繰り返す
        For Each child In top.Controls
            '子コントロールを追加
            buf.Add(child)
            '子コントロールの子コントロールを取得（再帰）
            buf.AddRange(GetAllControls(child))
        Next
        '配列にして返す
        Return CType(buf.ToArray(GetType(Control)), Control())
    End Function

    '---------------------------------------------------------
    '　サイズ調整処理
    '---------------------------------------------------------
    Private Sub Set_Resize()

        Dim MyData As New ControlLayoutState

        '  フォームのサイズを取得するための処理
        inCnt = 0
        ' Entry 0 is the saved form size. inCnt then steps through all in the same order as
        ' iniResize, so entry inCnt belongs to the current control.
        MyData = alData(inCnt)

        '画面サイズからリサイズ比率を算出する
        Dim ResizeX As Double
        Dim ResizeY As Double
        ' The reference size is 960×540. The smaller of the two ratios is used, so the layout
        ' keeps its aspect ratio and fits in both directions.
        ResizeX = Me.Size.Width / 960
        ResizeY = Me.Size.Height / 540

        Dim cons As Control

        'フォームの位置とサイズを調整する
        Dim Rsu As Double
        Dim PointX As Double = 0
        Dim PointY As Double = 0
        ' The spare space on the wider axis is split evenly as a margin. For a 1920×1200 form,
        ' ResizeX = 2 and ResizeY ≈ 2.22, so Rsu = 2. With a saved form height of 540, PointY =
        ' (1200 − 1080) / 2 = 60.
        If ResizeX > ResizeY Then
            Rsu = ResizeY
            PointX = (Me.Size.Width - (MyData.inSizet.Width * Rsu)) / 2
        Else
            Rsu = ResizeX
            PointY = (Me.Size.Height - (MyData.inSizet.Height * Rsu)) / 2
        End If

        '全てのコントロールに対し、順次resize処理を行う
        For Each cons In all
            inCnt = inCnt + 1
            ' Location, size and font are computed from the saved design values, not the current
            ' ones, so repeated calls do not compound the scale.
            MyData = alData(inCnt)

            '位置とサイズをresize処理をする
            cons.Location = New Point(MyData.inPoint.X * Rsu + PointX, MyData.inPoint.Y * Rsu + PointY)
            cons.Size = New Size(MyData.inSizet.Width * Rsu, MyData.inSizet.Height * Rsu)
            ' The new size is the saved font size multiplied by Rsu, in the saved unit.
            cons.Font = New System.Drawing.Font(MyData.inFont.Name, MyData.inFont.Size * Rsu, MyData.inFont.Style, MyData.inFont.Unit)
            ' Restores the visibility that iniResize saved before it hid the control.
            cons.Visible = MyData.inVisible
        Next

    End Sub
#End Region

    '------------------------------------------------------------------------
    '画面表示
    '------------------------------------------------------------------------
    Private Sub f九九ます計算_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        '画面最大表示処理
        iniResize()
        ' The layout is captured first at its design size. Only after maximizing does Set_Resize
        ' compute its ratios, from the maximized size.
        WindowState = FormWindowState.Maximized

        ' gMkbn selects the mode: 11 is basic, and 12 and 13 are the two applied variants. The
        ' same value chooses how 開始処理 generates operands and which master row タイム表示 reads.
        Select Case gMkbn
            Case 11
                Lname.Text = "九九ます計算（きほん）"
            Case 12
                Lname.Text = "九九ます計算（おうよう１）"
            Case 13
                Lname.Text = "九九ます計算（おうよう２）"
        End Select

        'サイズを画面に合わせて動的に変更
        Set_Resize()

        Me.Refresh()

        ' The arrays are 1-based: TopLabels(j) is column j's operand, SideLabels(i) is row i's
        ' operand, and LAnswer(i, j) is the cell at row i, column j. The rest of the form reaches
        ' the grid only through these arrays.
        TopLabels(1) = TopOperandLabel1
        TopLabels(2) = TopOperandLabel2
        TopLabels(3) = TopOperandLabel3
        TopLabels(4) = TopOperandLabel4
        TopLabels(5) = SlotLabelT5
        TopLabels(6) = SlotLabelT6
        TopLabels(7) = SlotLabelT7
        TopLabels(8) = SlotLabelT8
        TopLabels(9) = SlotLabelT9
        SideLabels(1) = LeftOperandLabel1
        SideLabels(2) = SlotLabelL2
        SideLabels(3) = SlotLabelL3
        SideLabels(4) = SlotLabelL4
        SideLabels(5) = SlotLabelL5
        SideLabels(6) = SlotLabelL6
        SideLabels(7) = SlotLabelL7
        SideLabels(8) = SlotLabelL8
        SideLabels(9) = LeftLabel9
        LAnswer(1, 1) = AnswerLabel11
        LAnswer(1, 2) = AnswerLabel12
        LAnswer(1, 3) = AnswerLabel13
        LAnswer(1, 4) = SlotLabel14
        LAnswer(1, 5) = SlotLabel15
        LAnswer(1, 6) = SlotLabel16
        LAnswer(1, 7) = SlotLabel17
        LAnswer(1, 8) = SlotLabel18
        LAnswer(1, 9) = SlotLabel19

        LAnswer(2, 1) = SlotLabel21
        LAnswer(2, 2) = SlotLabel22
        LAnswer(2, 3) = SlotLabel23
        LAnswer(2, 4) = SlotLabel24
        LAnswer(2, 5) = SlotLabel25
        LAnswer(2, 6) = SlotLabel26
        LAnswer(2, 7) = SlotLabel27
        LAnswer(2, 8) = SlotLabel28
        LAnswer(2, 9) = SlotLabel29

        LAnswer(3, 1) = SlotLabel31
        LAnswer(3, 2) = SlotLabel32
        LAnswer(3, 3) = SlotLabel33
        LAnswer(3, 4) = SlotLabel34
        LAnswer(3, 5) = SlotLabel35
        LAnswer(3, 6) = SlotLabel36
        LAnswer(3, 7) = SlotLabel37
        LAnswer(3, 8) = SlotLabel38
        LAnswer(3, 9) = SlotLabel39

        LAnswer(4, 1) = SlotLabel41
        LAnswer(4, 2) = SlotLabel42
        LAnswer(4, 3) = SlotLabel43
        LAnswer(4, 4) = SlotLabel44
        LAnswer(4, 5) = SlotLabel45
        LAnswer(4, 6) = SlotLabel46
        LAnswer(4, 7) = SlotLabel47
        LAnswer(4, 8) = SlotLabel48
        LAnswer(4, 9) = SlotLabel49

        LAnswer(5, 1) = SlotLabel51
        LAnswer(5, 2) = SlotLabel52
        LAnswer(5, 3) = SlotLabel53
        LAnswer(5, 4) = SlotLabel54
        LAnswer(5, 5) = SlotLabel55
        LAnswer(5, 6) = SlotLabel56
        LAnswer(5, 7) = SlotLabel57
        LAnswer(5, 8) = SlotLabel58
        LAnswer(5, 9) = SlotLabel59

        LAnswer(6, 1) = SlotLabel61
        LAnswer(6, 2) = SlotLabel62
        LAnswer(6, 3) = SlotLabel63
        LAnswer(6, 4) = SlotLabel64
        LAnswer(6, 5) = SlotLabel65
        LAnswer(6, 6) = SlotLabel66
        LAnswer(6, 7) = SlotLabel67
        LAnswer(6, 8) = SlotLabel68
        LAnswer(6, 9) = SlotLabel69

        LAnswer(7, 1) = SlotLabel71
        LAnswer(7, 2) = SlotLabel72
        LAnswer(7, 3) = SlotLabel73
        LAnswer(7, 4) = SlotLabel74
        LAnswer(7, 5) = SlotLabel75
        LAnswer(7, 6) = SlotLabel76
        LAnswer(7, 7) = SlotLabel77
        LAnswer(7, 8) = SlotLabel78
        LAnswer(7, 9) = SlotLabel79

        LAnswer(8, 1) = SlotLabel81
        LAnswer(8, 2) = SlotLabel82
        LAnswer(8, 3) = ProblemLabel83
        LAnswer(8, 4) = ProblemLabel84
        LAnswer(8, 5) = ProblemLabel85
        LAnswer(8, 6) = ProblemLabel86
        LAnswer(8, 7) = ProblemLabel87
        LAnswer(8, 8) = ProblemLabel88
        LAnswer(8, 9) = ProblemLabel89

        LAnswer(9, 1) = ProblemLabel91
        LAnswer(9, 2) = ProblemLabel92
        LAnswer(9, 3) = ProblemLabel93
        LAnswer(9, 4) = ProblemLabel94
        LAnswer(9, 5) = ProblemLabel95
        LAnswer(9, 6) = ProblemLabel96
        LAnswer(9, 7) = ProblemLabel97
        LAnswer(9, 8) = ProblemLabel98
        LAnswer(9, 9) = ProblemLabel99

        'タイムを表示する
        タイム表示()


        ' Gives keyboard focus to the start button, so a key press can begin the first round.
        GcButtonStartB.Select()

    End Sub

    Private Sub タイム表示()

        Dim BTime(4) As Integer
        Dim dr As OleDbDataReader
        Dim Sql As String

        ' データベースへの接続
        Connect_Data()

        ' Playback stays disabled unless a non-empty replay string is read below.
        GcButtonPlayback.Tag = ""
        GcButtonPlayback.Enabled = False
        Sql = ""
        Sql += " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' Both subqueries look up the user's record for this mode. They fall back to 0 and an
        ' empty string when there is none, so E_BTime = 0 means no best time yet.
        Sql += " 		        ISNULL((SELECT    	SUD_Time"
        Sql += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        Sql += "                       WHERE       SUD_Kbn = SUT_Kbn"
        Sql += " 					                AND SUD_Hid = ?"
        Sql += " 					                AND SUD_Sid = ?"
        Sql += " 			                        AND SUD_Uid = ?"
        Sql += "                       ), 0) AS E_BTime,"
        Sql += " 		        ISNULL((SELECT    	SUD_Data"
        Sql += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        Sql += "                       WHERE       SUD_Kbn = SUT_Kbn"
        Sql += " 					                AND SUD_Hid = ?"
        Sql += " 					                AND SUD_Sid = ?"
        Sql += " 			                        AND SUD_Uid = ?"
        Sql += "                       ), '') AS E_Data"
        Sql += " FROM          [すうﾄﾚﾏｽﾀｰ]"
        Sql += " WHERE         SUT_Kbn = ?"
        ' OleDb binds ? placeholders by position, not by name. The parameters must be added in
        ' exactly the order Hid, Sid, Uid, Hid, Sid, Uid, Kbn; the names play no part.
        Dim cmd As New System.Data.OleDb.OleDbCommand(Sql, DbConnection)
        cmd.Parameters.AddWithValue("@Hid1", gHId)
        cmd.Parameters.AddWithValue("@Sid1", gSId)
        cmd.Parameters.AddWithValue("@Uid1", gUId)
        cmd.Parameters.AddWithValue("@Hid2", gHId)
        cmd.Parameters.AddWithValue("@Sid2", gSId)
        cmd.Parameters.AddWithValue("@Uid2", gUId)
        cmd.Parameters.AddWithValue("@Kbn", gMkbn)

        Try
            ' SQLの実行
            dr = cmd.ExecuteReader()

            ' データの読み込み
            If dr.Read Then

                ' The Tags keep the raw values for the comparisons in ベストチェック. The Text copies add
                ' the seconds unit for display.
                GcLTime1.Tag = dr.Item("SUT_Time1")
                GcLTime2.Tag = dr.Item("SUT_Time2")
                GcLTime3.Tag = dr.Item("SUT_Time3")
                GcLBTime.Tag = dr.Item("E_BTime")
                GcLTime1.Text = dr.Item("SUT_Time1") & "秒"
                GcLTime2.Text = dr.Item("SUT_Time2") & "秒"
                GcLTime3.Text = dr.Item("SUT_Time3") & "秒"
                GcLBTime.Text = dr.Item("E_BTime") & "秒"

                GcButtonPlayback.Tag = dr.Item("E_Data")
                If Len(GcButtonPlayback.Tag) <> 0 Then
                    GcButtonPlayback.Enabled = True
                End If
                gBTime = dr.Item("E_BTime")
            Else
                ' With no master row for this mode, every time becomes 0, which ベストチェック treats as
                ' no best time.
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
            ' A query error is only reported; Close_Data and the best-time check still run
            ' afterwards.
            MessageBox.Show(ex.Message)
        End Try

        ' 切断
        Call Close_Data()

        'ベストタイムチェック
        ベストチェック()

        Me.Refresh()

    End Sub
    Private Sub ベストチェック()
        ' gOkbn(1) ends as the highest target index the best time meets, because each later
        ' satisfied check overwrites it. Example: a best time of 40 with targets 60, 45 and 30
        ' shows marks 1 and 2 and leaves gOkbn(1) = 2.
        gOkbn(1) = 0

        ' A best time of 0 means no record, so no mark is shown. A best time equal to a target
        ' counts as meeting it.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                AnswerLabel1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                AnswerLabel2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                AnswerLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' The start and again buttons both begin a round with newly generated operands.
    ''' </summary>
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        開始処理(True)
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        開始処理(True)
    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        '終了ログ
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Log_Update()
        End If
        PlaySound(My.Resources.sousa)
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' When wKbn is True, new operands are generated. When it is False, the operands come from the
    ''' stored playback string.
    ''' </summary>
    Private Sub 開始処理(wKbn As Boolean)
        Dim i As Integer
        Dim j As Integer

        NumberInput.Select()

        GcButtonAgainB.Visible = False
        GcButtonStartB.Visible = False
        GcButtonPlayback.Enabled = False
        GcButtonRecord.Enabled = False

        '開始ログ
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        ' Action code 0 marks the start of a round; the end button writes code 2.
        Log_Insert()

        GcLTime.Text = "0.00秒"
        For i = 1 To 9
            TopLabels(i).Text = ""
            SideLabels(i).Text = ""
        Next

        For i = 1 To 9
            For j = 1 To 9
                LAnswer(i, j).Text = ""
                LAnswer(i, j).BackColor = Color.White
                LAnswer(i, j).Image = Nothing
            Next
        Next

        ' Refresh paints the cleared grid before Thread.Sleep blocks the UI thread for the
        ' 3.25-second countdown sound.
        Me.Refresh()
        PlaySound(My.Resources.countdown)
        Thread.Sleep(3250)

        If wKbn Then
            '通常スタート
            Select Case gMkbn
                Case 11
                    '基本
                    For i = 1 To 9
                        TopLabels(i).Text = i
                    Next
                    For i = 1 To 9
                        SideLabels(i).Text = i
                    Next
                Case 12
                    '応用
                    For i = 1 To 9
                        TopLabels(i).Text = i
                    Next
                    ' GetwSu fills Digits(1..9) with the operands for one axis. Mode 13 calls it a
                    ' second time so the side axis gets its own set.
                    GetwSu()
                    For i = 1 To 9
                        SideLabels(i).Text = Digits(i)
                    Next
                Case 13
                    '応用２
                    GetwSu()
                    For i = 1 To 9
                        TopLabels(i).Text = Digits(i)
                    Next
                    GetwSu()
                    For i = 1 To 9
                        SideLabels(i).Text = Digits(i)
                    Next
            End Select

        Else
            'プレイバック
            Dim str As String
            Dim Adata() As String
            Dim n As Integer

            ' The playback string must hold at least 20 comma-separated entries, or Adata(i)
            ' throws.
            str = GcButtonPlayback.Tag
            Adata = str.Split(",")
            For i = 0 To 19
                n = i + 1
                If n <= 10 Then
                    TopLabels(n).Text = Adata(i)
                Else
                    n = n - 10
                    SideLabels(n).Text = Adata(i)
                End If
            Next
        End If

        '上と左の数字から答えをタグセット
        For i = 1 To 9
            For j = 1 To 9
                ' Row i uses the side operand and column j the top operand. For example, if column
                ' 7's top label is 7 and row 8's side label is 8, LAnswer(8, 7).Tag becomes 56.
                ' CInt throws if an operand label is empty.
                LAnswer(i, j).Tag = CInt(TopLabels(j).Text) * CInt(SideLabels(i).Text)
            Next
        Next
        ' Hides the result marks, times and messages left from an earlier round.
        WinLabel.Visible = False
        MultiplierLabel1.Visible = False
        MultiplierLabel2.Visible = False
        MultiplierLabel3.Visible = False
        MessageLabel.Visible = False
        OutputPicture1.Visible = False
        OutputPicture2.Visible = False
        OutputPicture3.Visible = False
        AnswerLabel1.Visible = False
        AnswerLabel2.Visible = False
        AnswerLabel3.Visible = False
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

        Me.Refresh()

        ' Problem numbers run from 1 to 81, row by row. The first cell is highlighted and
        ' immediately shows the input value.
        ProblemIndex = 1
        InputColor(ProblemIndex, True)
        InputData(ProblemIndex)
        Timer1.Enabled = True
        ' Reset comes before Start so the stopwatch measures only this round.
        _stopwatch.Reset()
        _stopwatch.Start()

    End Sub

    ''' <summary>
    ''' Copies the input value into the current cell after every key release, so the grid shows what
    ''' is being typed.
    ''' </summary>
    Private Sub NumberInput_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyUp
        InputData(ProblemIndex)
    End Sub

    Private Sub NumberInput_KeyDown(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyDown

        ' Enter submits the current cell for checking.
        If e.KeyCode = Keys.Enter Then
            チェック処理(ProblemIndex)
        End If
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        ' Focus returns to the input first, so typing can continue after the click.
        NumberInput.Select()
        チェック処理(ProblemIndex)

    End Sub
    ''' <summary>
    ''' Converts problem number wCnt (1 to 81) to row i and column j, row by row, and shows the
    ''' input value in that cell. A wCnt of 0 means there is no active problem, and nothing is done.
    ''' </summary>
    Private Sub InputData(wCnt As Integer)
        Dim i As Integer
        Dim j As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        ' Adding 9 lets Fix give a 1-based row. For wCnt = 10: 19 gives i = 2, j = 1. For wCnt =
        ' 9: 18 gives i = 2, j = 0, corrected to i = 1, j = 9. wCnt = 81 gives i = 9, j = 9.
        wCnt = wCnt + 9
        i = Fix(wCnt / 9)
        j = wCnt - (i * 9)
        If j = 0 Then
            i = i - 1
            j = 9
        End If

        LAnswer(i, j).Text = NumberInput.Value

    End Sub
    ''' <summary>
    ''' Uses the same number-to-cell mapping as InputData. Kbn True highlights the current cell in
    ''' yellow, and False returns it to white.
    ''' </summary>
    Private Sub InputColor(wCnt As Integer, Kbn As Boolean)
        Dim i As Integer
        Dim j As Integer

        If wCnt = 0 Then
            Exit Sub
        End If

        wCnt = wCnt + 9
        i = Fix(wCnt / 9)
        j = wCnt - (i * 9)
        If j = 0 Then
            i = i - 1
            j = 9
        End If

        If Kbn Then
            LAnswer(i, j).BackColor = Color.Yellow
        Else
            LAnswer(i, j).BackColor = Color.White
        End If


    End Sub


End Class
