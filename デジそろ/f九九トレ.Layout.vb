' A multiplication-table drill form. On load it records every control's designer geometry and
' rescales the layout to the window. It titles the drill from the mode code gMkbn, loads the
' target and personal-best times, and loads the table rows into wKuku. The Start and Again buttons
' run 開始処理, which picks the dan and calls 問題作成 to show each question as text, spoken text and a
' grid of dots. Enter in GcNum or the Decide button hands the answer to チェック処理. The arrays all and
' alData must stay index-aligned, because Set_Resize reads geometry by position.
Partial Public Class f九九トレ
    Inherits System.Windows.Forms.Form

    '初期設定(レイアウトをオーナードローにしてセット)
    Private Sub iniResize()
        ' all is captured once here and walked again by Set_Resize, so the control at all(k) has
        ' its geometry at alData(k+1); a control created later is neither recorded nor scaled.
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0
        Dim wkey As ControlState
        With wkey
            ' Slot 0 of alData holds only the form's own size at this moment, and Set_Resize uses
            ' it to center the scaled layout; slots 1 and up follow the order of all.
            .inSizet = New Size(Size.Width, Size.Height)
        End With

        alData.Add(wkey)
        For Each cc In all
            Console.WriteLine(cc.Name & cc.Location.X)
            inCnt = inCnt + 1
            With wkey
                .inPoint = New Point(cc.Location.X, cc.Location.Y)
                .inSizet = New Size(cc.Size.Width, cc.Size.Height)
                .inFont = New Font(cc.Font.Name, cc.Font.Size, cc.Font.Style, cc.Font.Unit)
                .inVisible = cc.Visible
                ' Every control is hidden while recording, and only Set_Resize restores the
                ' recorded visibility, so the form shows nothing until Set_Resize runs.
                cc.Visible = False

            End With
            alData.Add(wkey)
        Next
        wkey = alData(0)
    End Sub
    '全コントロール
    Function GetAllControls(ByVal top As Control) As Control()
        ' Collects controls depth-first, with each parent before its descendants; for example, a
        ' Panel holding a Label yields [Panel, Label]. An empty Controls collection yields an
        ' empty array.
        Dim buf As ArrayList = New ArrayList

        For Each control_Renamed As Control In top.Controls
            buf.Add(control_Renamed)
            buf.AddRange(GetAllControls(control_Renamed))
        Next

        Return CType(buf.ToArray(GetType(Control)), Control())
    End Function
    'オーナードローコントロールのサイズ位置変更
    Private Sub Set_Resize()

        inCnt = 0
        Dim wkey As ControlState
        wkey = alData(inCnt)
        ' The smaller of the two ratios against 960×540 becomes the common scale w3, so both axes
        ' keep the same aspect ratio; the other axis gets a centering offset. For example,
        ' 1920×1200 gives w1=2 and w2≈2.22, so w3=2, and if the form was 960×540 at load then
        ' w6=(1200−1080)/2=60.
        Dim w1 As Double = Me.Size.Width / 960
        Dim w2 As Double = Me.Size.Height / 540
        Dim w3 As Double
        Dim w5 As Double = 0
        Dim w6 As Double = 0
        'X,Y方向の倍率同じ設定
        If w1 > w2 Then
            w3 = w2
            w5 = (Me.Size.Width - wkey.inSizet.Width * w3) / 2
        Else
            w3 = w1
            w6 = (Me.Size.Height - wkey.inSizet.Height * w3) / 2
        End If

        'レイアウト変更ｺﾝﾄﾛｰﾙサイズ変更
        For Each sc In all
            inCnt = inCnt + 1
            wkey = alData(inCnt)

            ' The stored designer values are always the source, so repeated resizes never compound
            ' rounding; the offsets w5 and w6 are added to every control in all, nested ones
            ' included.
            sc.Location = New Point(wkey.inPoint.X * w3 + w5, wkey.inPoint.Y * w3 + w6)
            sc.Size = New Size(wkey.inSizet.Width * w3, wkey.inSizet.Height * w3)
            ' The stored size is scaled and applied in the unit the designer font used.
            sc.Font = New Font(wkey.inFont.Name, wkey.inFont.Size * w3, wkey.inFont.Style, wkey.inFont.Unit)
            sc.Visible = wkey.inVisible
        Next
    End Sub
    ''' <summary>
    ''' iniResize runs before the window is maximized, so the stored geometry is the designer
    ''' layout, and Set_Resize then scales it to the maximized size.
    ''' </summary>
    Private Sub f九九トレ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniResize() 'レイアウトサイズ変更準備
        WindowState = FormWindowState.Maximized
        ' Codes 21–29 title one dan each (gMkbn−20), 30 an unnamed dan, and 31 and 32 the mixed
        ' 10- and 50-question drills; any other code leaves Lname unchanged.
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
        End Select
        Set_Resize()

        Refresh()
        ' LAnswer(row, column) indexes the 9×9 label grid from 1; 問題作成 clears all of it and fills
        ' rows 1..wRetu and columns 1..wDan with dots.
        LAnswer(1, 1) = GcL11
        LAnswer(1, 2) = GcL12
        LAnswer(1, 3) = GcL13
        LAnswer(1, 4) = GcL14
        LAnswer(1, 5) = GcL15
        LAnswer(1, 6) = GcL16
        LAnswer(1, 7) = GcL17
        LAnswer(1, 8) = GcL18
        LAnswer(1, 9) = GcL19
        LAnswer(2, 1) = GcL21
        LAnswer(2, 2) = GcL22
        LAnswer(2, 3) = GcL23
        LAnswer(2, 4) = GcL24
        LAnswer(2, 5) = GcL25
        LAnswer(2, 6) = GcL26
        LAnswer(2, 7) = GcL27
        LAnswer(2, 8) = GcL28
        LAnswer(2, 9) = GcL29
        LAnswer(3, 1) = Label31
        LAnswer(3, 2) = Label32
        LAnswer(3, 3) = Label33
        LAnswer(3, 4) = Label34
        LAnswer(3, 5) = Label35
        LAnswer(3, 6) = Label36
        LAnswer(3, 7) = Label37
        LAnswer(3, 8) = Label38
        LAnswer(3, 9) = Label39
        LAnswer(4, 1) = Label41
        LAnswer(4, 2) = Label42
        LAnswer(4, 3) = Label43
        LAnswer(4, 4) = Label44
        LAnswer(4, 5) = Label45
        LAnswer(4, 6) = Label46
        LAnswer(4, 7) = Label47
        LAnswer(4, 8) = Label48
        LAnswer(4, 9) = Label49
        LAnswer(5, 1) = Label51
        LAnswer(5, 2) = Label52
        LAnswer(5, 3) = Label53
        LAnswer(5, 4) = Label54
        LAnswer(5, 5) = Label55
        LAnswer(5, 6) = Label56
        LAnswer(5, 7) = Label57
        LAnswer(5, 8) = Label58
        LAnswer(5, 9) = Label59
        LAnswer(6, 1) = Label61
        LAnswer(6, 2) = Label62
        LAnswer(6, 3) = Label63
        LAnswer(6, 4) = Label64
        LAnswer(6, 5) = Label65
        LAnswer(6, 6) = Label66
        LAnswer(6, 7) = Label67
        LAnswer(6, 8) = Label68
        LAnswer(6, 9) = Label69
        LAnswer(7, 1) = Label71
        LAnswer(7, 2) = Label72
        LAnswer(7, 3) = Label73
        LAnswer(7, 4) = Label74
        LAnswer(7, 5) = Label75
        LAnswer(7, 6) = Label76
        LAnswer(7, 7) = Label77
        LAnswer(7, 8) = Label78
        LAnswer(7, 9) = Label79
        LAnswer(8, 1) = Label81
        LAnswer(8, 2) = Label82
        LAnswer(8, 3) = Label83
        LAnswer(8, 4) = Label84
        LAnswer(8, 5) = Label85
        LAnswer(8, 6) = Label86
        LAnswer(8, 7) = Label87
        LAnswer(8, 8) = Label88
        LAnswer(8, 9) = Label89
        LAnswer(9, 1) = Label91
        LAnswer(9, 2) = Label92
        LAnswer(9, 3) = Label93
        LAnswer(9, 4) = Label94
        LAnswer(9, 5) = Label95
        LAnswer(9, 6) = Label96
        LAnswer(9, 7) = Label97
        LAnswer(9, 8) = Label98
        LAnswer(9, 9) = Label99
        タイム表示()

        GcLabelMaru.Image = mSoroban.Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = mSoroban.Get_Marubatu(GcLabelMaru, 2)

        GcButtonStartB.Select()

        ' wKuku is filled last in Load, but 問題作成 reads it, so this must finish before the first
        ' Start click.
        Set九九配列()
    End Sub
    Private Sub タイム表示()
        '動作広場（タイム表示）
        Dim SQL As String
        Dim Tw(4) As Integer
        Dim Dan As Integer
        ' In mode 30 the time key is wDan+20, which matches the single-dan code for the dan
        ' picked, e.g. wDan 7 → 27; before any dan is picked, wDan is 0 and the key is 0.
        If gMkbn = 30 Then
            Dan = wDan + 20
            If wDan = 0 Then Dan = 0
        Else
            Dan = gMkbn
        End If

        Call Database.Connect_Data()
        SQL = ""
        SQL += " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' The subquery fetches the user's own time for the same key, and ISNULL turns a missing
        ' row into 0.
        SQL += " 		        ISNULL((SELECT    	SUD_Time"
        SQL += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        SQL += "                       WHERE       SUD_Kbn = SUT_Kbn"
        SQL += " 					                AND SUD_Hid = ?"
        SQL += " 					                AND SUD_Sid = ?"
        SQL += " 			                        AND SUD_Uid = ?"
        SQL += "                       ), 0) AS E_BTime"
        SQL += " FROM          [すうﾄﾚﾏｽﾀｰ]"
        SQL += " WHERE         SUT_Kbn = " & Dan
        Dim Wcmd As New OleDb.OleDbCommand(SQL, Database.DbConnection)
        ' OleDb binds "?" markers by position, so these three values must stay in the order HId,
        ' SId, UId; appending "" turns Nothing into an empty string.
        Wcmd.Parameters.AddWithValue("?", gHId & "")
        Wcmd.Parameters.AddWithValue("?", gSId & "")
        Wcmd.Parameters.AddWithValue("?", gUId & "")
        Try
            Dim SDR As OleDb.OleDbDataReader = Wcmd.ExecuteReader()
            ' Only the first matching row is used; when there is none, every tag is set to 0, so
            ' ベストチェック skips its comparisons.
            If SDR.Read() Then
                GcLTime1.Tag = SDR.Item("SUT_Time1")
                GcLTime2.Tag = SDR.Item("SUT_Time2")
                GcLTime3.Tag = SDR.Item("SUT_Time3")
                GcLBTime.Tag = SDR.Item("E_BTime")
                GcLTime1.Text = SDR.Item("SUT_Time1") & "秒"
                GcLTime2.Text = SDR.Item("SUT_Time2") & "秒"
                GcLTime3.Text = SDR.Item("SUT_Time3") & "秒"
                GcLBTime.Text = SDR.Item("E_BTime") & "秒"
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
        Call Database.Close_Data()
        ベストチェック()
        Refresh()
    End Sub
    ''' <summary>
    ''' gOkbn(1) ends as the highest of the three thresholds the best time reaches, because the
    ''' checks run 1→3 and each overwrites it. For example, best 12.5 with thresholds 20, 15 and 10
    ''' gives 2 and shows CountLabel1 and CountLabel2; labels are only shown here, never hidden.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                CountLabel1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                CountLabel2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                CountLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Refresh()
    End Sub
    Private Sub Set九九配列()
        CurrentRow = 0
        Call Database.Connect_Data()
        Dim SQL As String
        SQL += " SELECT            KUK_Dan, KUK_Retu, KUK_L1, KUK_L2, KUK_L3, KUK_R"
        SQL += " FROM              [九九ﾏｽﾀｰ]"
        SQL += " ORDER BY          KUK_Dan, KUK_Retu"
        Dim Wcmd As New OleDb.OleDbCommand(SQL, Database.DbConnection)
        Dim wz As Integer

        Try
            Dim SDR As OleDb.OleDbDataReader = Wcmd.ExecuteReader()
            Do Until SDR.Read() = False
                ' The key is dan×10+column, e.g. dan 7 column 8 → 78. Slot 0 holds the product
                ' (56), slots 1–3 the three display texts, and slot 4 becomes GcL1.Tag, which is
                ' passed to Speaker.Speak.
                wz = SDR.Item("KUK_Dan") * 10 + SDR.Item("KUK_Retu")
                wKuku(wz, 0) = SDR.Item("KUK_Dan") * SDR.Item("KUK_Retu")
                wKuku(wz, 1) = SDR.Item("KUK_L1")
                wKuku(wz, 2) = SDR.Item("KUK_L2")
                wKuku(wz, 3) = SDR.Item("KUK_L3")
                wKuku(wz, 4) = SDR.Item("KUK_R")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Call Database.Close_Data()

    End Sub
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        ' Start and Again both hide their own button and then share 開始処理.
        GcButtonStartB.Visible = False
        開始処理()
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        開始処理()
    End Sub
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        ' The end log is written only when gLOG_Data is non-empty; 開始処理 clears it at every start.
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = Nothing
            Call Log_Update()
        End If
        PlaySound(My.Resources.sousa)
        ' The contents form is shown before this form closes.
        f九九トレコンテンツ.Show()
        Me.Close()
    End Sub
    Private Sub 開始処理()
        gLOG_Akbn = 0 '実施区分=実施
        gLOG_Atime = Nothing '実施時間
        gLOG_Data = ""
        ' The log globals are reset before Log_Insert, so each start begins with an empty
        ' gLOG_Data.
        Log_Insert()

        GcLabel.Text = ""
        Refresh()

        Select Case gMkbn
            Case 21
                wDan = 1
            Case 22
                wDan = 2
            Case 23
                wDan = 3
            Case 24
                wDan = 4
            Case 25
                wDan = 5
            Case 26
                wDan = 6
            Case 27
                wDan = 7
            Case 28
                wDan = 8
            Case 29
                wDan = 9
            Case 30
                ' Mode 30 picks a new dan at every start and reloads the times for it. The
                ' CountLabels that ベストチェック may show there are hidden again just below.
                wDan = GetRandom(wDan, 1, 9)
                タイム表示()
            Case 31
                wDan = 0
            Case 32
                wDan = 0
        End Select

        WrongMarkLabel.Visible = False
        MarkLabel1.Visible = False
        MarkLabel2.Visible = False
        MinusLabel3.Visible = False
        MinusLabel4.Visible = False
        PictureOutput1.Visible = False
        PictureOutput2.Visible = False
        PictureOutput3.Visible = False
        CountLabel1.Visible = False
        CountLabel2.Visible = False
        CountLabel3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False
        ' Mcnt counts questions from 1, and OKcnt counts correct answers from 0.
        Mcnt = 1
        OKcnt = 0
        Refresh()

        Timer1.Enabled = True
        ' The stopwatch is only reset here, not started.
        sw.Reset()  'ｽﾄｯﾌﾟｳｫｯﾁのリセット

        Call 問題作成()
    End Sub

    Private Sub 問題作成()


        Select Case gMkbn
            Case 21, 22, 23, 24, 25, 26, 27, 28, 29, 30
                GcLabel.Text = "9もんちゅう　"
            Case 31
                GcLabel.Text = "10もんちゅう　"
            Case 32
                GcLabel.Text = "50もんちゅう　"
        End Select
        If OKcnt = 0 Then
            GcLabel.Text += Mcnt & "もんめ"
        Else
            GcLabel.Text += Mcnt & "もんめ　" & OKcnt & "もんせいかい"
        End If

        'もんだいの　だん　と　れつ　を よみこむ
        Select Case gMkbn
            Case 21, 22, 23, 24, 25, 26, 27, 28, 29, 30
                ' In single-dan modes the column follows OKcnt, so the question changes only when
                ' OKcnt does; for example, dan 3 with 4 correct gives column 5 and key 35.
                wRetu = OKcnt + 1
                GcSu1.Text = wDan
                GcSu2.Text = wRetu
                Dim wx As Integer = wDan * 10 + OKcnt + 1
                GcL1.Text = wKuku(wx, 1)
                GcL2.Text = wKuku(wx, 2)
                GcL3.Text = wKuku(wx, 3)
                GcL1.Tag = wKuku(wx, 4)
            Case 31, 32
                ' The mixed modes pick both dan and column anew for each question and index wKuku
                ' with them directly.
                wDan = GetRandom(wDan, 1, 9)
                wRetu = GetRandom(wRetu, 1, 9)
                GcSu1.Text = wDan
                GcSu2.Text = wRetu
                Dim wx As Integer = wDan * 10 + wRetu
                GcL1.Text = wKuku(wx, 1)
                GcL2.Text = wKuku(wx, 2)
                GcL3.Text = wKuku(wx, 3)
                GcL1.Tag = wKuku(wx, 4)
        End Select
        Dim i As Integer
        Dim L As Integer

        '答入れ
        For i = 1 To 9
            For L = 1 To 9
                LAnswer(i, L).Text = ""
            Next
        Next
        For i = 1 To wRetu
            For L = 1 To wDan
                LAnswer(i, L).Text = "●"
            Next
        Next

        GcShape.Enabled = True
        GcShape.Refresh()

        Call Speaker.Speak(GcL1.Tag)

        ' With wIflg reset, the first key release in GcNum after a new question is not checked
        ' (see GcNum_KeyUp).
        wIflg = False
        ' wAnswer is computed from dan and column directly, not from slot 0 of wKuku.
        wAnswer = wDan * wRetu
        GcNum.Visible = False
        GcNum.Enabled = False
        GcButtonneNextQ.Visible = False
        GcNum.Select()
        Refresh()

    End Sub

    ''' <summary>
    ''' The first key release after each question only sets wIflg; from the second release on, Enter
    ''' runs チェック処理.
    ''' </summary>
    Private Sub GcNum_KeyUp(sender As Object, e As KeyEventArgs) Handles GcNum.KeyUp
        If wIflg = False Then
            wIflg = True
        Else
            If e.KeyCode = Keys.Enter Then
                Call チェック処理()
            End If
        End If
    End Sub
    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        ' Focus returns to GcNum before the check, so typing can continue after the button click.
        GcNum.Select()
        Call チェック処理()
    End Sub
End Class
