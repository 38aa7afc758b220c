' Runs a multiplication-table drill screen. On load it records every control's layout, maximizes
' the form and rescales the controls against a 960×540 base. It also sets the title from the mode
' code gMkbn, maps the 9×9 answer labels into LAnswer, and reads the target times, best time and
' multiplication table from the database. The start and again buttons both go through 開始処理, which
' logs the start, picks the dan for the mode, hides the result widgets and resets the counters
' before the first problem is built. iniResize must run before Set_Resize, because Set_Resize
' walks the same control array in the same order and reads alData entries by matching position.
Imports System.Data.OleDb

Partial Public Class f演習九九トレ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry 0 of alData holds the form's own size and entry i+1 holds the location, size, font and
    ''' visibility of control i of all. Set_Resize can therefore always rescale from these recorded
    ''' values, so repeated resizes never compound. Each control is hidden here, and Set_Resize
    ''' restores the visibility that was recorded.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0

        Dim data As New ResizeState
        data.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(data)

        For Each ctrl As System.Windows.Forms.Control In all
            Console.WriteLine(ctrl.Name & ctrl.Location.X)
            inCnt = inCnt + 1
            data.inPoint = New Point(ctrl.Location.X, ctrl.Location.Y)
            data.inSizet = New Size(ctrl.Size.Width, ctrl.Size.Height)
            data.inFont = New Font(ctrl.Font.Name, ctrl.Font.Size, ctrl.Font.Style, ctrl.Font.Unit)
            data.inVisible = ctrl.Visible

            ctrl.Visible = False

            alData.Add(data)
        Next
        data = alData.Item(0)
    End Sub

    '全てのコントロール(子コントロールの子コントロールも含む)を取得する
    Public Function GetAllControls(ByVal top As System.Windows.Forms.Control) As System.Windows.Forms.Control()
        ' The walk is depth-first and pre-order: a parent comes before its own descendants, which
        ' come before its next sibling. This order is what pairs each control with its alData
        ' entry.
        Dim getCtrls As New ArrayList
        For Each c As System.Windows.Forms.Control In top.Controls
            getCtrls.Add(c)
            getCtrls.AddRange(GetAllControls(c))
        Next

        Return DirectCast(getCtrls.ToArray(GetType(System.Windows.Forms.Control)),  _
            System.Windows.Forms.Control())
    End Function

    ''' <summary>
    ''' The scale factor is the smaller of width/960 and height/540, so the layout keeps its aspect
    ''' ratio; the spare space on the other axis is split evenly as an offset. Example: a 1920×900
    ''' form gives BDeX 2 and BDeY about 1.667, so ret is about 1.667. If entry 0 recorded a width
    ''' of 960, ofst1 = (1920 − 1600)/2 = 160 pixels of left margin. Fonts scale by the same factor.
    ''' </summary>
    Private Sub Set_Resize()
        '全てのコントロールをリサイズする 
        '座標とサイズを調整する
        inCnt = 0
        Dim data As ResizeState
        data = alData.Item(inCnt)

        '基本のサイズ
        Dim BDeX As Double
        Dim BDeY As Double
        BDeX = Me.Size.Width / 960
        BDeY = Me.Size.Height / 540

        Dim ret As Double
        Dim ofst1 As Double
        Dim ofst2 As Double
        ofst1 = 0
        ofst2 = 0
        ' When the two ratios are equal the Else branch runs, so ret is BDeX and any offset goes
        ' on the vertical axis.
        If BDeX > BDeY Then
            ret = BDeY
            'ずれ幅をだす
            ofst1 = (Me.Size.Width - data.inSizet.Width * ret) / 2
        Else
            ret = BDeX
            'ずれ幅をだす
            ofst2 = (Me.Size.Height - data.inSizet.Height * ret) / 2
        End If
        For Each ctrl As System.Windows.Forms.Control In all
            inCnt = inCnt + 1
            ' inCnt starts at 0 and is incremented before the read, so control i gets entry i+1
            ' and the form-size entry 0 is skipped.
            data = alData.Item(inCnt)
            '新しい座標値を計算
            ctrl.Location = New Point(data.inPoint.X * ret + ofst1, data.inPoint.Y * ret + ofst2)
            ctrl.Size = New Size(data.inSizet.Width * ret, data.inSizet.Height * ret)
            ctrl.Font = New Font(data.inFont.Name, data.inFont.Size * ret, data.inFont.Style, data.inFont.Unit)
            ctrl.Visible = data.inVisible
        Next
    End Sub

    Private Sub f演習九九トレ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Geometry is captured before the window is maximized, so the recorded values are the ones
        ' from before maximizing; Set_Resize below scales them to the maximized size.
        Call iniResize()
        Me.WindowState = FormWindowState.Maximized '最大画面で表示

        Dim ctl As ContentsData = arContentsData(CurrentRow)

        ' Codes 21 to 29 name a single dan, 31 to 35 name mixed sets, and 30 and 36 use a dan
        ' chosen at start. Any other code leaves Lname unchanged.
        Select Case gMkbn
            Case 21
                Lname.Text = "九九トレ（１のだん）"
            Case 22
                Lname.Text = "九九トレ（２のだん）"
            Case 23
                Lname.Text = "九九トレ（３のだん）"
            Case 24
                Lname.Text = "九九トレ（４のだん）"
            Case 25
                Lname.Text = "九九トレ（５のだん）"
            Case 26
                Lname.Text = "九九トレ（６のだん）"
            Case 27
                Lname.Text = "九九トレ（７のだん）"
            Case 28
                Lname.Text = "九九トレ（８のだん）"
            Case 29
                Lname.Text = "九九トレ（９のだん）"
            Case 30
                Lname.Text = "九九トレ（？のだん）"
            Case 31
                Lname.Text = "九九トレ（ごちゃまぜ　１０もん）"
            Case 32
                Lname.Text = "九九トレ（ごちゃまぜ　５０もん）"
            Case 33
                Lname.Text = "九九トレ（ごちゃまぜ　１・２・５のだん １０もん）"
            Case 34
                Lname.Text = "九九トレ（ごちゃまぜ　３・４・６のだん １０もん）"
            Case 35
                Lname.Text = "九九トレ（ごちゃまぜ　７・８・９のだん １０もん）"
            Case 36
                Lname.Text = "九九トレ（？のだん）"

        End Select

        Call Set_Resize()

        Me.Refresh()

        ' LAnswer(dan, column) holds each of the 81 labels, so other code can reach a cell by its
        ' two indices; for example, LAnswer(4, 7) is GcL47.
        LAnswer(1, 1) = PracticeLabel11
        LAnswer(1, 2) = PracticeLabel12
        LAnswer(1, 3) = PracticeLabel13
        LAnswer(1, 4) = PracticeLabel14
        LAnswer(1, 5) = PracticeLabel15
        LAnswer(1, 6) = PracticeLabel16
        LAnswer(1, 7) = PracticeLabel17
        LAnswer(1, 8) = PracticeLabel18
        LAnswer(1, 9) = PracticeLabel19
        LAnswer(2, 1) = PracticeLabel21
        LAnswer(2, 2) = PracticeLabel22
        LAnswer(2, 3) = PracticeLabel23
        LAnswer(2, 4) = PracticeLabel24
        LAnswer(2, 5) = PracticeLabel25
        LAnswer(2, 6) = PracticeLabel26
        LAnswer(2, 7) = PracticeLabel27
        LAnswer(2, 8) = PracticeLabel28
        LAnswer(2, 9) = PracticeLabel29
        LAnswer(3, 1) = PracticeLabel31
        LAnswer(3, 2) = PracticeLabel32
        LAnswer(3, 3) = PracticeLabel33
        LAnswer(3, 4) = PracticeLabel34
        LAnswer(3, 5) = PracticeLabel35
        LAnswer(3, 6) = PracticeLabel36
        LAnswer(3, 7) = PracticeLabel37
        LAnswer(3, 8) = PracticeLabel38
        LAnswer(3, 9) = GcL39
        LAnswer(4, 1) = GcL41
        LAnswer(4, 2) = GcL42
        LAnswer(4, 3) = GcL43
        LAnswer(4, 4) = GcL44
        LAnswer(4, 5) = GcL45
        LAnswer(4, 6) = GcL46
        LAnswer(4, 7) = GcL47
        LAnswer(4, 8) = GcL48
        LAnswer(4, 9) = GcL49
        LAnswer(5, 1) = GcL51
        LAnswer(5, 2) = GcL52
        LAnswer(5, 3) = GcL53
        LAnswer(5, 4) = GcL54
        LAnswer(5, 5) = GcL55
        LAnswer(5, 6) = GcL56
        LAnswer(5, 7) = GcL57
        LAnswer(5, 8) = GcL58
        LAnswer(5, 9) = GcL59
        LAnswer(6, 1) = GcL61
        LAnswer(6, 2) = GcL62
        LAnswer(6, 3) = GcL63
        LAnswer(6, 4) = GcL64
        LAnswer(6, 5) = GcL65
        LAnswer(6, 6) = GcL66
        LAnswer(6, 7) = GcL67
        LAnswer(6, 8) = GcL68
        LAnswer(6, 9) = GcL69
        LAnswer(7, 1) = GcL71
        LAnswer(7, 2) = GcL72
        LAnswer(7, 3) = GcL73
        LAnswer(7, 4) = GcL74
        LAnswer(7, 5) = GcL75
        LAnswer(7, 6) = GcL76
        LAnswer(7, 7) = GcL77
        LAnswer(7, 8) = GcL78
        LAnswer(7, 9) = GcL79
        LAnswer(8, 1) = GcL81
        LAnswer(8, 2) = GcL82
        LAnswer(8, 3) = GcL83
        LAnswer(8, 4) = GcL84
        LAnswer(8, 5) = GcL85
        LAnswer(8, 6) = GcL86
        LAnswer(8, 7) = GcL87
        LAnswer(8, 8) = GcL88
        LAnswer(8, 9) = GcL89
        LAnswer(9, 1) = GcL91
        LAnswer(9, 2) = GcL92
        LAnswer(9, 3) = GcL93
        LAnswer(9, 4) = GcL94
        LAnswer(9, 5) = GcL95
        LAnswer(9, 6) = GcL96
        LAnswer(9, 7) = GcL97
        LAnswer(9, 8) = GcL98
        LAnswer(9, 9) = GcL99

        ' Loads the three threshold times and the best time for the current mode; this also runs
        ' ベストチェック, which may light stars.
        Call タイム表示()

        GcLabelLv.Text = "＜" + gTitle + "　レベル" + StrConv(gMonLv, VbStrConv.Wide) + "＞"
        If ctl.ENS_Mcnt <> 0 Then
            GcLabel.Text = "もくひょうタイム" & ctl.ENS_Mcnt & "秒　　"
        End If

        ' Both calls pass GcLabelMaru; only the second argument differs.
        GcLabelMaru.Image = Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = Get_Marubatu(GcLabelMaru, 2)
        GcButtonStartB.Select()

        Call Set九九配列()

    End Sub

    ''' <summary>
    ''' For mode 30 the key is 20 plus the chosen dan, so dan 3 gives 23, the key of the fixed
    ''' third-dan mode. Before any dan is chosen it is 0. Other modes use gMkbn directly.
    ''' </summary>
    Private Sub タイム表示()

        Dim qtxt As String
        Dim wTime(4) As Integer

        Dim wKbn As Integer
        If gMkbn = 30 Then
            wKbn = _tableRow + 20
            If _tableRow = 0 Then
                wKbn = 0
            End If
        Else
            wKbn = gMkbn
        End If

        Call Connect_Data()

        '-------------------------------
        'ベストタイムの取得
        '-------------------------------
        qtxt = ""
        ' OleDb binds the ? markers by position, so the three parameters must be added in Hid,
        ' Sid, Uid order whatever their names. ISNULL turns a missing progress row into a best
        ' time of 0, which ベストチェック treats as no record.
        qtxt = qtxt + " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        qtxt = qtxt + " 		        ISNULL((SELECT    	SUD_Time"
        qtxt = qtxt + "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        qtxt = qtxt + "                       WHERE       SUD_Kbn = SUT_Kbn"
        qtxt = qtxt + " 					                AND SUD_Hid = ?"
        qtxt = qtxt + " 					                AND SUD_Sid = ?"
        qtxt = qtxt + " 			                        AND SUD_Uid = ?"
        qtxt = qtxt + "                       ), 0) AS E_BTime"
        qtxt = qtxt + " FROM          [すうﾄﾚﾏｽﾀｰ]"
        qtxt = qtxt + " WHERE         SUT_Kbn = " & wKbn

        Dim cmd As New OleDbCommand(qtxt, DbConnection)
        ' Appending "" turns a Nothing value into an empty string, so AddWithValue always receives
        ' a string.
        cmd.Parameters.AddWithValue("@Hid", gHId & "")
        cmd.Parameters.AddWithValue("@Sid", gSId & "")
        cmd.Parameters.AddWithValue("@Uid", gUId & "")
        Try

            Dim MyData As OleDbDataReader

            MyData = cmd.ExecuteReader

            ' The Tags keep the raw values for ベストチェック to compare, while the Text adds the seconds
            ' unit. If no master row exists for the key, all four fall back to 0.
            If MyData.Read Then
                GcLTime1.Tag = MyData("SUT_Time1")
                GcLTime2.Tag = MyData("SUT_Time2")
                GcLTime3.Tag = MyData("SUT_Time3")
                GcLBTime.Tag = MyData("E_BTime")
                GcLTime1.Text = MyData("SUT_Time1") & "秒"
                GcLTime2.Text = MyData("SUT_Time2") & "秒"
                GcLTime3.Text = MyData("SUT_Time3") & "秒"
                GcLBTime.Text = MyData("E_BTime") & "秒"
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

        ' This line is also reached after the Catch, so the connection is closed even when the
        ' query fails.
        Call Close_Data()

        Call ベストチェック()

        Me.Refresh()
    End Sub


    ''' <summary>
    ''' gOkbn(1) ends as the highest star index whose threshold the best time meets, where meeting
    ''' means best ≤ threshold. Example: thresholds 30, 20 and 15 with a best of 18 light stars 1
    ''' and 2 and leave gOkbn(1) at 2. Stars are only switched on here, and 開始処理 hides them again. A
    ''' best of 0 skips all the checks and leaves gOkbn(1) at 0.
    ''' </summary>
    Private Sub ベストチェック()

        gOkbn(1) = 0

        If GcLBTime.Tag <> 0 Then
            '星１個目チェック
            If Not CDec(GcLBTime.Tag) > CDec(GcLTime1.Tag) Then
                GcLC1.Visible = True  '星１個目点灯
                gOkbn(1) = 1
            End If

            '星２個目チェック
            If Not CDec(GcLBTime.Tag) > CDec(GcLTime2.Tag) Then
                GcLC2.Visible = True
                gOkbn(1) = 2
            End If

            '星３個目チェック
            If Not CDec(GcLBTime.Tag) > CDec(GcLTime3.Tag) Then
                GcLC3.Visible = True
                gOkbn(1) = 3
            End If


        End If

        Me.Refresh()
    End Sub

    Private Sub Set九九配列()

        Dim qtxt As String
        CurrentRow = 0

        Call Connect_Data()

        qtxt = qtxt + " SELECT            KUK_Dan, KUK_Retu, KUK_L1, KUK_L2, KUK_L3, KUK_R"
        qtxt = qtxt + " FROM              [九九ﾏｽﾀｰ]"
        qtxt = qtxt + " ORDER BY          KUK_Dan, KUK_Retu"

        Dim cmd As New OleDbCommand(qtxt, DbConnection)
        Try
            Dim MyData As OleDbDataReader
            Dim wKeta As Integer
            MyData = cmd.ExecuteReader
            While (MyData.Read())
                ' Each row is stored at index dan*10 + column; for example, dan 7 column 8 goes to
                ' 78. Slot 0 holds the product computed here (56), and slots 1 to 4 are copied
                ' from KUK_L1, KUK_L2, KUK_L3 and KUK_R.
                wKeta = (MyData("KUK_Dan") * 10) + MyData("KUK_Retu")
                _kukuProblems(wKeta, 0) = MyData("KUK_Dan") * MyData("KUK_Retu")
                _kukuProblems(wKeta, 1) = MyData("KUK_L1")
                _kukuProblems(wKeta, 2) = MyData("KUK_L2")
                _kukuProblems(wKeta, 3) = MyData("KUK_L3")
                _kukuProblems(wKeta, 4) = MyData("KUK_R")
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' This is also reached after the Catch, so the connection closes even if reading fails.
        Call Close_Data()

    End Sub

    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        ' Hiding the button keeps it from being clicked again while a round is running.
        GcButtonStartB.Visible = False
        Call 開始処理()

    End Sub

    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False

        Call 開始処理()

    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click

        ' An end record is written only when the log data is non-empty. gLOG_Akbn 2 marks this
        ' path, whereas 開始処理 uses 0.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Call Log_Update()
        End If

        Call PlaySound(My.Resources.sousa)

        f演習コンテンツ.Show()
        Me.Close()

    End Sub

    Private Sub 開始処理()

        Dim wS As Integer

        ' The log values are reset before Log_Insert, so the new record starts with kind 0, time 0
        ' and empty data.
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Call Log_Insert()

        ' The label is cleared and repainted first, then refilled with the target time only when
        ' ENS_Mcnt is nonzero.
        GcLabel.Text = ""
        Me.Refresh()

        Dim ctl As ContentsData = arContentsData(CurrentRow)

        If ctl.ENS_Mcnt <> 0 Then
            GcLabel.Text = "もくひょうタイム" & ctl.ENS_Mcnt & "秒　　"
        End If

        ' _tableRow becomes the dan for fixed modes 21 to 29 and 0 for mixed modes 31 to 35. Mode
        ' 30 gets a random value from 1 to 9, with the previous value passed to GetRandom, and
        ' mode 36 takes _numbers(1) after GetwSu. Mode 30 reloads the times because タイム表示 keys on
        ' _tableRow.
        Select Case gMkbn
            Case 21
                _tableRow = 1
            Case 22
                _tableRow = 2
            Case 23
                _tableRow = 3
            Case 24
                _tableRow = 4
            Case 25
                _tableRow = 5
            Case 26
                _tableRow = 6
            Case 27
                _tableRow = 7
            Case 28
                _tableRow = 8
            Case 29
                _tableRow = 9
            Case 30
                _tableRow = GetRandom(_tableRow, 1, 9)
                タイム表示()
            Case 31
                _tableRow = 0
            Case 32
                _tableRow = 0
            Case 33
                _tableRow = 0
            Case 34
                _tableRow = 0
            Case 35
                _tableRow = 0
            Case 36 'ランダムの1-9
                Call GetwSu()
                _tableRow = _numbers(1)
        End Select

        ' The result marks, stars, times and lines are hidden for the new round, including any
        ' stars ベストチェック has just lit.
        WinLabel.Visible = False
        Mark1Label.Visible = False
        Mark2Label.Visible = False
        GcLM3.Visible = False
        GcLM4.Visible = False

        ResultPicture1.Visible = False
        ResultPicture2.Visible = False
        ResultPicture3.Visible = False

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

        _missCount = 1
        _correctCount = 0

        Me.Refresh()

        ' The stopwatch is only reset here, not started; Timer1 is enabled before 問題作成 builds the
        ' first problem.
        Timer1.Enabled = True
        _stopwatch.Reset()

        Call 問題作成()
    End Sub

End Class
