' Runs a timed make-ten drill: two shuffles of 1 to 9 fill _tiles and _choices, and the player
' marks every grid cell whose column tile and row choice add up to 10. 開始処理 builds the puzzle,
' stores each cell's sum in its Tag and starts Timer1 and _stopwatch; while Timer1 is enabled,
' clicks toggle cells yellow, and 採点処理 stops both, marks each cell and logs the result. Times
' travel as label Tags: Timer1_Tick writes the elapsed time, タイム表示 loads three target times and
' the stored best, and ベストチェック compares them. A perfect run that beats the best, or when there is
' no best yet, replaces it and saves progress.
Partial Public Class MakeTenSearchForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 is never touched; the code uses 1 to 9 only, and LAnswer(row, column) takes its row
    ''' value from _choices and its column value from _tiles.
    ''' </summary>
    Private _tiles(9) As Object
    Private _choices(9) As Object
    Private LAnswer(9, 9) As Object

#Region "タイムの表示"
    Private Sub タイム表示()
        'データの接続
        Connect_Data()

        Dim Cmd As String = ""
        Cmd = ""
        Cmd &= " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"

        ' ベストTime
        Cmd &= " 		        ISNULL((SELECT    	SUD_Time"
        Cmd &= "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        Cmd &= "                       WHERE       SUD_Kbn = SUT_Kbn"
        Cmd &= " 					                AND SUD_Hid = ?"
        Cmd &= " 					                AND SUD_Sid = ?"
        Cmd &= " 			                        AND SUD_Uid = ?"
        Cmd &= "                       ), 0) AS E_BTime"

        Cmd &= " FROM          [すうﾄﾚﾏｽﾀｰ]"
        Cmd &= " WHERE         SUT_Kbn = ?"

        ' OleDb binds "?" markers by position, not by name, so the four parameters must be added
        ' in this order: the subquery's Hid, Sid and Uid first, then Kbn for the outer WHERE.
        Dim SCmd As New OleDb.OleDbCommand(Cmd, DbConnection)
        SCmd.Parameters.AddWithValue("@Hid", If(gHId, ""))
        SCmd.Parameters.AddWithValue("@Sid", If(gSId, ""))
        SCmd.Parameters.AddWithValue("@Uid", If(gUId, ""))
        SCmd.Parameters.AddWithValue("@Kbn", gMkbn)

        Try
            Dim idrRd As OleDb.OleDbDataReader

            idrRd = SCmd.ExecuteReader()
            If idrRd.Read() Then
                GcLTime1.Tag = idrRd("SUT_Time1")
                GcLTime2.Tag = idrRd("SUT_Time2")
                GcLTime3.Tag = idrRd("SUT_Time3")
                GcLBTime.Tag = idrRd("E_BTime")
                GcLTime1.Text = idrRd("SUT_Time1") & "秒"
                GcLTime2.Text = idrRd("SUT_Time2") & "秒"
                GcLTime3.Text = idrRd("SUT_Time3") & "秒"
                GcLBTime.Text = idrRd("E_BTime") & "秒"
            Else
                ' With no master row for gMkbn, every time is zero, so ベストチェック lights no label.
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

        'データの切断
        Close_Data()

        ベストチェック()

        Me.Refresh()

    End Sub
#End Region

#Region "ベストチェック"
    Private Sub ベストチェック()

        ' gOkbn(1) ends as the highest of 1, 2 and 3 whose target the best time meets or beats,
        ' with a tie counting as a pass. For example, with targets 30, 20 and 15 and a best of 18,
        ' levels 1 and 2 pass, level 3 fails, and gOkbn(1) is 2. The labels are only switched on
        ' here, never off.
        gOkbn(1) = 0

        ' A best of 0 means no record, so every check is skipped and gOkbn(1) stays 0.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) > CDec(GcLTime1.Tag) Then
            Else
                CorrectLabel1.Visible = True
                gOkbn(1) = 1
            End If

            If CDec(GcLBTime.Tag) > CDec(GcLTime2.Tag) Then
            Else
                CorrectLabel2.Visible = True
                gOkbn(1) = 2
            End If

            If CDec(GcLBTime.Tag) > CDec(GcLTime3.Tag) Then
            Else
                CorrectLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If


        Me.Refresh()
    End Sub
#End Region

#Region "スタート"
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        GcButtonStartB.Visible = False
        '開始処理
        開始処理()
    End Sub
#End Region

#Region "もういちど"
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        '開始処理
        開始処理()
    End Sub
#End Region

#Region "決定"
    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click

        '採点処理
        採点処理()

    End Sub
#End Region

#Region "終了"
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        '操作音
        PlaySound(My.Resources.sousa)

        '演習コンテンツへ
        f演習コンテンツ.Show()

        ' The content form is shown before this form closes, so the app keeps a visible window.
        Close()


    End Sub
#End Region

#Region "開始処理"
    Private Sub 開始処理()

        GcLTime.Text = "0.00秒"

        For cntY = 1 To 9
            _tiles(cntY).Text = ""
            _choices(cntY).Text = ""
        Next

        For cntY = 1 To 9
            For cntX = 1 To 9
                LAnswer(cntY, cntX).Text = ""
                LAnswer(cntY, cntX).BackColor = Color.White
                LAnswer(cntY, cntX).Image = Nothing
            Next
        Next

        Me.Refresh()

        'カウントダウン音
        PlaySound(My.Resources.countdown)

        ' Holds the UI thread while the countdown sound plays, so the numbers appear only after
        ' it.
        Threading.Thread.Sleep(3250)

        ' Two separate draws give the tiles and the choices independent orders of 1 to 9.
        GetwSu()

        '問題の表示
        For cntY = 1 To 9
            _tiles(cntY).Text = _numbers(cntY)
        Next

        GetwSu()

        For cntY = 1 To 9
            _choices(cntY).Text = _numbers(cntY)
        Next

        For cntY = 1 To 9
            For cntX = 1 To 9
                ' Each cell stores column tile plus row choice. A choice of 7 meets a tile of 3 in
                ' exactly one column, so each row has one cell tagged 10, and the grid has nine.
                LAnswer(cntY, cntX).Tag = CInt(_tiles(cntX).Text) + CInt(_choices(cntY).Text)
            Next
        Next

        GcButtonDecide.Visible = True
        GcButtonDecide.Select()

        Me.Refresh()

        ' Timer1.Enabled gates GcLAnswer_Click, so cells can be toggled only from here until 採点処理
        ' disables it. The reset makes each round start at zero.
        Timer1.Enabled = True
        _stopwatch.Reset()

        _stopwatch.Start()

    End Sub
#End Region

#Region "採点処理"
    Private Sub 採点処理()

        Dim cntY As Integer
        Dim cntX As Integer
        Dim FlgOK As Boolean

        _stopwatch.Stop()
        Timer1.Enabled = False

        GcButtonDecide.Visible = False
        FlgOK = True


        For cntY = 1 To 9
            For cntX = 1 To 9
                ' A yellow cell with sum 10 gets mark 1. A yellow cell with another sum, or a 10
                ' cell left unmarked, gets mark 2 and fails the run. Other cells stay blank, so
                ' FlgOK survives only when the yellow cells are exactly the nine 10 cells.
                If CType(LAnswer(cntY, cntX).BackColor, Color) = Color.Yellow And LAnswer(cntY, cntX).Tag = 10 Then
                    LAnswer(cntY, cntX).Image = Get_MarubatuSmall(LAnswer(cntY, cntX), 1, 60, CStr(LAnswer(cntY, cntX).Tag))
                Else
                    If CType(LAnswer(cntY, cntX).BackColor, Color) = Color.Yellow And LAnswer(cntY, cntX).Tag <> 10 Then
                        LAnswer(cntY, cntX).Image = Get_MarubatuSmall(LAnswer(cntY, cntX), 2, 60, CStr(LAnswer(cntY, cntX).Tag))
                        FlgOK = False

                    Else
                        If CType(LAnswer(cntY, cntX).BackColor, Color) <> Color.Yellow And LAnswer(cntY, cntX).Tag = 10 Then
                            LAnswer(cntY, cntX).Image = Get_MarubatuSmall(LAnswer(cntY, cntX), 2, 60, CStr(LAnswer(cntY, cntX).Tag))
                            FlgOK = False
                        End If
                    End If
                End If
            Next
        Next

        GcButtonAgainB.Visible = True
        GcButtonAgainB.Select()

        MessageLabel.Text = ""        'しんきろく

        Dim GDDISK As ContentsData = arContentsData(CurrentRow)

        If FlgOK Then
            '全問正解
            GcButtonAgainB.Visible = False

            '終了にフォーカス
            GcButtonEnd.Focus()

            '初見なら進捗を更新
            If gContents <> -1 Then
                ' Progress is recorded only when gContents is not -1.
                Set_進捗演習(gMaxContents - gContents)
            End If
        End If

        If FlgOK Then
            gLOG_Akbn = 1
            ' GcLTime.Tag holds the text written by the last Timer1_Tick, not the stopwatch's
            ' final reading, and a failed run logs time 0.
            gLOG_Atime = GcLTime.Tag
            gLOG_Data = "1"

            Log_Insert()
        Else
            gLOG_Akbn = 2
            gLOG_Atime = 0
            gLOG_Data = "2"

            Log_Insert()
        End If

        ' A perfect run is a record if it is strictly faster than the best, or if the best is 0.
        ' For example, a best of 0 makes any perfect run a record.
        If FlgOK And (CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then

            'しんきろく
            MessageLabel.Text = "しんきろく！"

            ' Copying the new time into GcLBTime before ベストチェック lets the target labels reflect the
            ' new best right away.
            GcLBTime.Text = GcLTime.Text
            GcLBTime.Tag = GcLTime.Tag
            gBTime = CDec(GcLTime.Tag)

            Me.Refresh()

            'ベストチェック
            ベストチェック()

            '進捗更新処理
            Set_進捗すうトレ()

        End If
    End Sub
#End Region

#Region "数字をとる"
    Private Sub GetwSu()

        Dim FlgSet As Boolean()        '作成済み

        ReDim FlgSet(9)

        For cnt = 1 To 9
            FlgSet(cnt) = False
        Next

        Dim ant As Integer = 0
        Dim cntS As Integer = 1

        ' Random values from 1 to 9 are drawn, and repeats are discarded, until eight distinct
        ' ones fill _numbers(1) to _numbers(8).
        Do While cntS < 9
            ant = GetRandom(ant, 1, 9)
            If FlgSet(ant) = False Then
                FlgSet(ant) = True
                _numbers(cntS) = ant
                cntS += 1
            End If
        Loop

        ' The one value never drawn becomes _numbers(9). If 1 to 8 were drawn in any order,
        ' _numbers(9) is 9, so _numbers always holds a permutation of 1 to 9.
        For cnt = 1 To 9
            If FlgSet(cnt) = False Then
                _numbers(9) = cnt
            End If
        Next

    End Sub
#End Region

#Region "解答クリック"
    Private Sub GcLAnswer_Click(sender As Object, e As EventArgs) Handles AnswerCell11.Click, AnswerCell12.Click, AnswerCell13.Click, AnswerCell14.Click, AnswerLabel15.Click, AnswerLabel16.Click, AnswerLabel17.Click, AnswerLabel18.Click, AnswerLabel19.Click, AnswerLabel21.Click, AnswerLabel22.Click, AnswerLabel23.Click, AnswerLabel24.Click, AnswerLabel25.Click, AnswerLabel26.Click, AnswerLabel27.Click, AnswerLabel28.Click, AnswerLabel29.Click, AnswerLabel31.Click, AnswerLabel32.Click, AnswerLabel33.Click, AnswerLabel34.Click, AnswerLabel35.Click, AnswerLabel36.Click, AnswerLabel37.Click, AnswerLabel38.Click, AnswerLabel39.Click, AnswerLabel41.Click, AnswerLabel42.Click, AnswerLabel43.Click, AnswerLabel44.Click, AnswerLabel45.Click, AnswerLabel46.Click, AnswerLabel47.Click, AnswerLabel48.Click, AnswerLabel49.Click, AnswerLabel51.Click, AnswerLabel52.Click, AnswerLabel53.Click, AnswerLabel54.Click, AnswerLabel55.Click, AnswerLabel56.Click, AnswerLabel57.Click, AnswerLabel58.Click, GcL59.Click, GcL61.Click, GcL62.Click, GcL63.Click, GcL64.Click, GcL65.Click, GcL66.Click, GcL67.Click, GcL68.Click, GcL69.Click, GcL71.Click, GcL72.Click, GcL73.Click, GcL74.Click, GcL75.Click, GcL76.Click, GcL77.Click, GcL78.Click, GcL79.Click, GcL81.Click, GcL82.Click, GcL83.Click, GcL84.Click, GcL85.Click, GcL86.Click, GcL87.Click, GcL88.Click, GcL89.Click, GcL91.Click, GcL92.Click, GcL93.Click, GcL94.Click, GcL95.Click, GcL96.Click, GcL97.Click, GcL98.Click, GcL99.Click

        '時間計測中なら
        If Timer1.Enabled Then
            ' Any colour other than white, including yellow, switches back to white, so each click
            ' flips the cell's selection.
            If CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White Then
                CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.Yellow
            Else
                CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White
            End If

        End If


    End Sub
#End Region

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The time is cut to hundredths, not rounded. For example, 12345 ms gives 1234.5, Fix
        ' gives 1234, and dividing by 100 gives 12.34, so Tag gets "12.34" and Text gets "12.34秒".
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")

    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click

        '操作音
        PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        ' The message text is passed to fMsgbox through these globals, so they must be set before
        ' ShowDialog.
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""

        'メッセージの表示
        fMsgbox.ShowDialog()

        ' The modal dialog leaves its answer in gMsgFlg. Only a value of 1 returns to the menu and
        ' closes this form; 0 keeps the current round.
        Select Case gMsgFlg
            Case 0  'はい
            Case 1  'いいえ
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub


    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

    Private Structure ControlState
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean

    End Structure
End Class
