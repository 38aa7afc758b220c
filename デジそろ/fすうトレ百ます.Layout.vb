' Lays out and prepares the 百ます計算 screen. On load it records each control's design position, size,
' font and visibility, then rescales every control to the maximized window with one factor for
' both axes and centers the result. It then binds ten TopLabels, ten LeftLabels and a 10x10
' LAnswer grid to the form's labels. It reads the three target times and this user's best time
' from the database and marks which targets the best time meets. iniResize must run before
' Set_Resize, because Set_Resize reads alData by index in the same order as the all array.
Imports GrapeCity.Win
Imports GrapeCity.Win.Editors
Partial Public Class fすうトレ百ます
    Inherits System.Windows.Forms.Form

    Public WithEvents GcNum As GrapeCity.Win.Editors.GcNumber

    ''' <summary>
    ''' Records the layout that Set_Resize later scales. alData(0) holds the form size, and
    ''' alData(n) holds the location, size, a new Font copy and the Visible flag of all(n-1). Each
    ''' control is hidden after its state is read, and Set_Resize later restores Visible from the
    ''' stored flag.
    ''' </summary>
    Private Sub iniResize()
        '全コントロール取得
        all = GetAllControls(Me)
        alData = New ArrayList     '－－－コントロールの情報格納リストボックスの作成
        Me.inCnt = 0               '－－－コントロール数の初期化
        Dim c As ResizeState       '－－－フォームサイズ取得
        c.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(c)              '－－－ArrayListデータにセット
        '全コントロールのサイズ・位置・フォント・表示状態取得
        For Each ctl As System.Windows.Forms.Control In all
            ' Writes each control's name, followed directly by its X coordinate, to the console;
            ' this does not affect the layout.
            Console.WriteLine(ctl.Name & ctl.Location.X)
            Me.inCnt = Me.inCnt + 1
            c.inPoint = New Point(ctl.Location.X, ctl.Location.Y)
            c.inSizet = New Size(ctl.Size.Width, ctl.Size.Height)
            c.inFont = New Drawing.Font(ctl.Font.Name, ctl.Font.Size, ctl.Font.Style, ctl.Font.Unit)
            c.inVisible = ctl.Visible
            ctl.Visible = False
            alData.Add(c)
        Next
        c = alData(0)
    End Sub
    '全コントロール・GC取得
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim allControls As New ArrayList
        For Each c As System.Windows.Forms.Control In top.Controls
            allControls.Add(c)
            '子コントロールがある時は再帰的に呼び出す
            allControls.AddRange(GetAllControls(c))
        Next
        ' ToArray with a type argument yields a Control() array rather than Object(), which
        ' DirectCast can then return.
        Return DirectCast(allControls.ToArray(GetType(System.Windows.Forms.Control)), _
            System.Windows.Forms.Control())
    End Function

    ''' <summary>
    ''' Scales every recorded control to the current form size with a single factor par, so
    ''' proportions are kept, and shifts the controls to center the scaled layout. The factor is the
    ''' smaller of width/960 and height/540, measured against a fixed 960x540 base rather than the
    ''' recorded form size.
    ''' </summary>
    Private Sub Set_Resize()
        '変更後－元サイズ取得
        Me.inCnt = 0
        Dim c As ResizeState = alData(Me.inCnt) 'フォームサイズ取り出し
        '倍率
        Dim wPar As Double = Size.Width / 960
        Dim hPar As Double = Size.Height / 540
        ' HV is added to X and WV to Y; at most one of them is set, depending on which side limits
        ' the scale.
        Dim HV As Double = 0
        Dim WV As Double = 0
        Dim par As Double
        ' Example: a 2400x1080 form gives wPar=2.5 and hPar=2, so par=2, and with a recorded width
        ' of 960, HV=(2400-1920)/2=240. A 1920x1200 form takes the else branch with par=2 and, for
        ' a recorded height of 540, WV=(1200-1080)/2=60. Equal ratios also take the else branch.
        If wPar > hPar Then      'HがMIN
            par = hPar
            'フォームセンタリング用のずれ幅(mm)=(フォームWｰイメージW×par)/2
            HV = (Size.Width - (c.inSizet.Width * par)) / 2
        Else                     'WがMIN
            par = wPar
            'フォームセンタリング用のずれ幅(mm)=(フォームHｰイメージH×par)/2
            WV = (Size.Height - (c.inSizet.Height * par)) / 2
        End If
        For Each ctl As System.Windows.Forms.Control In all
            '変更後－元サイズ取得
            Me.inCnt = Me.inCnt + 1  'コントロール順に取り出し
            ' inCnt walks alData in step with all, starting at 1 because entry 0 is the form size.
            ' Controls added to or removed from the form after iniResize would shift this pairing.
            c = alData(Me.inCnt)
            'コントロール位置取得
            ctl.Location = New Point((c.inPoint.X * par) + HV, (c.inPoint.Y * par) + WV)
            ctl.Size = New Size(c.inSizet.Width * par, c.inSizet.Height * par)         'コントロールサイズ取得
            ' The Font is rebuilt from the stored copy, so repeated calls scale from the design
            ' size and not from the previous result.
            ctl.Font = New Drawing.Font(c.inFont.Name, (c.inFont.Size * par), c.inFont.Style, c.inFont.Unit)
            ctl.Visible = c.inVisible
        Next
    End Sub

    ''' <summary>
    ''' iniResize records the design layout before the window is maximized. Set_Resize runs after
    ''' that, because it needs the maximized Size to compute par.
    ''' </summary>
    Private Sub fすうトレ百ます_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        iniResize()                     '－－－レイアウトの初期化

        Me.WindowState = FormWindowState.Maximized                '－－－フォームを最大にする
        Lname.Text = "百ます計算"
        Set_Resize()                '－－－レイアウトの再設定
        Me.Refresh()

        ' TopLabels and LeftLabels are filled at indexes 1 to 10; index 0 is not set here.
        TopLabels(1) = TimeLabel1
        TopLabels(2) = TimeLabel2
        TopLabels(3) = TimeLabel3
        TopLabels(4) = TimeLabel4
        TopLabels(5) = TimeLabel5
        TopLabels(6) = TimeLabel6
        TopLabels(7) = TimeLabel7
        TopLabels(8) = TimeLabel8
        TopLabels(9) = TimeLabel9
        TopLabels(10) = TimeLabel10

        LeftLabels(1) = LetterLabel1
        LeftLabels(2) = LabelGroup2
        LeftLabels(3) = LabelGroup3
        LeftLabels(4) = LabelGroup4
        LeftLabels(5) = LabelGroup5
        LeftLabels(6) = LabelGroup6
        LeftLabels(7) = LabelGroup7
        LeftLabels(8) = LabelGroup8
        LeftLabels(9) = LabelGroup9
        LeftLabels(10) = LetterLabel10

        ' LAnswer(row, column) uses indexes 1 to 10, so LAnswer(3, 7) is Label37. Row 1, row 10
        ' and column 10 use ValueLabel names, so the mapping follows this table and not a single
        ' naming pattern.
        LAnswer(1, 1) = ValueLabel11
        LAnswer(1, 2) = ValueLabel12
        LAnswer(1, 3) = ValueLabel13
        LAnswer(1, 4) = ValueLabel14
        LAnswer(1, 5) = ValueLabel15
        LAnswer(1, 6) = ValueLabel16
        LAnswer(1, 7) = ValueLabel17
        LAnswer(1, 8) = ValueLabel18
        LAnswer(1, 9) = ValueLabel19
        LAnswer(1, 10) = ValueLabel20

        LAnswer(2, 1) = Label21
        LAnswer(2, 2) = Label22
        LAnswer(2, 3) = Label23
        LAnswer(2, 4) = Label24
        LAnswer(2, 5) = Label25
        LAnswer(2, 6) = Label26
        LAnswer(2, 7) = Label27
        LAnswer(2, 8) = Label28
        LAnswer(2, 9) = Label29
        LAnswer(2, 10) = ValueLabel30

        LAnswer(3, 1) = Label31
        LAnswer(3, 2) = Label32
        LAnswer(3, 3) = Label33
        LAnswer(3, 4) = Label34
        LAnswer(3, 5) = Label35
        LAnswer(3, 6) = Label36
        LAnswer(3, 7) = Label37
        LAnswer(3, 8) = Label38
        LAnswer(3, 9) = Label39
        LAnswer(3, 10) = ValueLabel40

        LAnswer(4, 1) = Label41
        LAnswer(4, 2) = Label42
        LAnswer(4, 3) = Label43
        LAnswer(4, 4) = Label44
        LAnswer(4, 5) = Label45
        LAnswer(4, 6) = Label46
        LAnswer(4, 7) = Label47
        LAnswer(4, 8) = Label48
        LAnswer(4, 9) = Label49
        LAnswer(4, 10) = ValueLabel50

        LAnswer(5, 1) = Label51
        LAnswer(5, 2) = Label52
        LAnswer(5, 3) = Label53
        LAnswer(5, 4) = Label54
        LAnswer(5, 5) = Label55
        LAnswer(5, 6) = Label56
        LAnswer(5, 7) = Label57
        LAnswer(5, 8) = Label58
        LAnswer(5, 9) = Label59
        LAnswer(5, 10) = ValueLabel60

        LAnswer(6, 1) = Label61
        LAnswer(6, 2) = Label62
        LAnswer(6, 3) = Label63
        LAnswer(6, 4) = Label64
        LAnswer(6, 5) = Label65
        LAnswer(6, 6) = Label66
        LAnswer(6, 7) = Label67
        LAnswer(6, 8) = Label68
        LAnswer(6, 9) = Label69
        LAnswer(6, 10) = ValueLabel70

        LAnswer(7, 1) = Label71
        LAnswer(7, 2) = Label72
        LAnswer(7, 3) = Label73
        LAnswer(7, 4) = Label74
        LAnswer(7, 5) = Label75
        LAnswer(7, 6) = Label76
        LAnswer(7, 7) = Label77
        LAnswer(7, 8) = Label78
        LAnswer(7, 9) = Label79
        LAnswer(7, 10) = ValueLabel80

        LAnswer(8, 1) = Label81
        LAnswer(8, 2) = Label82
        LAnswer(8, 3) = Label83
        LAnswer(8, 4) = Label84
        LAnswer(8, 5) = Label85
        LAnswer(8, 6) = Label86
        LAnswer(8, 7) = Label87
        LAnswer(8, 8) = Label88
        LAnswer(8, 9) = Label89
        LAnswer(8, 10) = ValueLabel90

        LAnswer(9, 1) = Label91
        LAnswer(9, 2) = Label92
        LAnswer(9, 3) = Label93
        LAnswer(9, 4) = Label94
        LAnswer(9, 5) = Label95
        LAnswer(9, 6) = Label96
        LAnswer(9, 7) = Label97
        LAnswer(9, 8) = Label98
        LAnswer(9, 9) = Label99
        LAnswer(9, 10) = ValueLabel100

        LAnswer(10, 1) = ValueLabel101
        LAnswer(10, 2) = ValueLabel102
        LAnswer(10, 3) = ValueLabel103
        LAnswer(10, 4) = ValueLabel104
        LAnswer(10, 5) = ValueLabel105
        LAnswer(10, 6) = ValueLabel106
        LAnswer(10, 7) = ValueLabel107
        LAnswer(10, 8) = ValueLabel108
        LAnswer(10, 9) = ValueLabel109
        LAnswer(10, 10) = ValueLabel110

        タイム表示()
        Call GcButtonStartB.Select()

    End Sub
    '===============================================
    'クリア表示・ベスト表示
    '===============================================
    Private Sub タイム表示()
        Dim sql As String
        Dim ReadDR As OleDb.OleDbDataReader
        Dim E_Time(4) As Integer
        Dim myCmd As OleDb.OleDbCommand
        Call Connect_Data()
        ' Playback is reset first, so it stays disabled when no row is found, the stored data is
        ' empty, or the query fails.
        GcButtonPlayback.Tag = ""                                                                           ' 再生処理追加
        GcButtonPlayback.Enabled = False
        '■■■[SQL]タイムテーブル読み込み ================================================
        sql = ""
        ' ISNULL makes the correlated subqueries return 0 and an empty string when the user has no
        ' progress row for this category, so E_BTime=0 means no best time is stored.
        sql = sql & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        sql = sql & " 		        ISNULL((SELECT    	SUD_Time"
        sql = sql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        sql = sql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        sql = sql & " 					                AND SUD_Hid = ?"
        sql = sql & " 					                AND SUD_Sid = ?"
        sql = sql & " 			                        AND SUD_Uid = ?"
        sql = sql & "                       ), 0) AS E_BTime,"
        sql = sql & " 		        ISNULL((SELECT    	SUD_Data"
        sql = sql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        sql = sql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        sql = sql & " 					                AND SUD_Hid = ?"
        sql = sql & " 					                AND SUD_Sid = ?"
        sql = sql & " 			                        AND SUD_Uid = ?"
        sql = sql & "                       ), '') AS E_Data"
        sql = sql & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        sql = sql & " WHERE         SUT_Kbn = " & gMkbn
        myCmd = New OleDb.OleDbCommand(sql, DbConnection)
        ' OleDb binds ? placeholders by position, so these six values must follow the placeholder
        ' order: Hid, Sid and Uid for the time subquery, then again for the data subquery.
        ' Appending "" turns a Nothing value into an empty string.
        myCmd.Parameters.AddWithValue("?", gHId & "")
        myCmd.Parameters.AddWithValue("?", gSId & "")
        myCmd.Parameters.AddWithValue("?", gUId & "")
        myCmd.Parameters.AddWithValue("?", gHId & "")
        myCmd.Parameters.AddWithValue("?", gSId & "")
        myCmd.Parameters.AddWithValue("?", gUId & "")
        Try
            ReadDR = myCmd.ExecuteReader()
            ' Only the first row is read.
            If ReadDR.Read() Then
                GcLTime1.Tag = ReadDR("SUT_Time1")
                GcLTime2.Tag = ReadDR("SUT_Time2")
                GcLTime3.Tag = ReadDR("SUT_Time3")
                GcLBTime.Tag = ReadDR("E_BTime")                                                            ' 目標時間追加

                GcLTime1.Text = ReadDR("SUT_Time1") & "秒"
                GcLTime2.Text = ReadDR("SUT_Time2") & "秒"
                GcLTime3.Text = ReadDR("SUT_Time3") & "秒"
                GcLBTime.Text = ReadDR("E_BTime") & "秒"                                                    ' 目標時間追加
                ' 再生処理追加
                GcButtonPlayback.Tag = ReadDR("E_Data")
                If Len(GcButtonPlayback.Tag) <> 0 Then
                    GcButtonPlayback.Enabled = True
                End If
                gBTime = ReadDR("E_BTime")                                                                  ' 目標時間追加
            Else
                ' With no master row, every Tag is 0, so ベストチェック leaves gOkbn(1) at 0.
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
            ' The error is only shown, so Close_Data and ベストチェック still run with whatever Tags were
            ' set before the failure.
            MessageBox.Show(ex.Message)
        End Try
        Call Close_Data()
        Call ベストチェック()
        Me.Refresh()
    End Sub

    '===============================================
    '問題が解けた時、集計処理後のチェック　★★★★★
    '(1)目標Time
    '===============================================
    Private Sub ベストチェック()
        gOkbn(1) = 0
        If GcLBTime.Tag <> 0 Then                               '目標クリアーしているなら
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                CounterLabel1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                CounterLabel2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                CounterLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The start and retry buttons both call 開始処理 with True.
    ''' </summary>
    Private Sub GcButtonStartB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonStartB.Click
        開始処理(True)
    End Sub

    Private Sub GcButtonAgainB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonAgainB.Click
        開始処理(True)
    End Sub

    Private Sub GcButtonEnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonEnd.Click
        ' A log entry is written only when gLOG_Data is non-empty, with gLOG_Akbn=2 and
        ' gLOG_Atime=0 set before Log_Update is called.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Log_Update()
        End If
        PlaySound(My.Resources.sousa)
        ' The contents form is shown before this form closes.
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub

End Class
