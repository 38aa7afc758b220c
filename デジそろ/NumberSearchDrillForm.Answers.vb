' Runs a timed number-search drill. The start buttons fill a top row and a left column with
' shuffled digits 1 to 9, each of the 81 cells stores its column digit plus its row digit in Tag,
' and a stopwatch starts. While Timer1 is enabled, clicking a cell toggles it between white and
' yellow, and each tick writes the elapsed time into GcLTime's Text and Tag. The decide button
' grades the yellow cells against the sums equal to 10 and logs the outcome; an all-correct,
' faster run becomes the new best time and the medals are checked again.
Partial Public Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

    Private Structure ControlLayout 'OBject配置用
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
    ''' <summary>
    ''' Medals depend on the best time in GcLBTime.Tag, so a best of 0 (no record yet) shows none.
    ''' Each threshold that is met turns its medal on, and the last one met sets gOkbn(1). For
    ''' example, a best of 11.00 against thresholds 20.00, 15.00 and 10.00 shows medals 1 and 2 and
    ''' leaves gOkbn(1) = 2.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = Nothing

        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                Medal1Label.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                Medal2Label.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                Medal3Label.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()
    End Sub
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        ' The button is hidden so the same round cannot be restarted from it; 採点処理 shows the again
        ' button once grading ends.
        GcButtonStartB.Visible = False
        開始処理()
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        開始処理()
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        採点処理()
    End Sub
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        PlaySound(My.Resources.sousa)

        fすうトレコンテンツ.Show()
        Close()

    End Sub
    ''' <summary>
    ''' Clears the previous round, waits out the countdown sound, then builds the puzzle. The
    ''' stopwatch starts only after the digits and answers are in place, so the countdown is not
    ''' timed.
    ''' </summary>
    Private Sub 開始処理()
        GcLTime.Text = "0.00秒"
        ''前回の表示を初期にする
        For i As Integer = 1 To 9
            _cellLabels(i).Text = ""
            _labelLeft(i).Text = ""
        Next
        For jj As Integer = 1 To 9
            For ii As Integer = 1 To 9
                LAnswer(jj, ii).Text = ""
                LAnswer(jj, ii).BackColor = Color.White
                LAnswer(jj, ii).Image = Nothing
            Next
        Next

        ''数字を作成
        Me.Refresh()
        PlaySound(My.Resources.countdown)

        ' The sleep blocks the UI thread for 3.25 seconds, which is why Refresh runs first: the
        ' cleared board is painted before the wait.
        System.Threading.Thread.Sleep(3250)
        GetwSu()
        For i As Integer = 1 To 9               'ません上の数字
            _cellLabels(i).Text = _numbers(i)
        Next
        ' GetwSu overwrites _numbers, so the top row has to be copied into the labels before this
        ' second call.
        GetwSu()
        For i As Integer = 1 To 9               'ません左の数字
            _labelLeft(i).Text = _numbers(i)
        Next
        For j As Integer = 1 To 9               'Answer LABELにも回答をセットしておきます
            For i As Integer = 1 To 9
                ' Tag holds the column digit plus the row digit. For example, top 3 and left 7
                ' give 10, which 採点処理 treats as a cell that must be selected.
                LAnswer(j, i).Tag = CInt(_cellLabels(i).Text) + CInt(_labelLeft(j).Text)
            Next
        Next
        GcButtonDecide.Visible = True
        GcButtonDecide.Select()
        Me.Refresh()
        ' Enabling Timer1 also unlocks cell clicks, because GcLAnswer_Click exits while it is
        ' disabled.
        Timer1.Enabled = True                         'タイマー　LABEL更新
        _stopwatch.Reset()
        _stopwatch.Start()                                  'ストップウォッチ開始

    End Sub
    Private Sub 採点処理()
        _stopwatch.Stop()
        ' Disabling Timer1 freezes the shown time and makes any later cell clicks be ignored.
        Timer1.Enabled = False
        GcButtonDecide.Visible = False

        Dim ii As Integer, jj As Integer
        Dim mOk As Boolean = True
        For jj = 1 To 9
            For ii = 1 To 9
                ' A cell is right when its selection matches whether its sum is 10. Selected and
                ' 10 gets mark 1. Selected but not 10, or 10 but unselected, gets mark 2 and fails
                ' the round. Unselected cells whose sum is not 10 get no image.
                If CType(LAnswer(jj, ii).BackColor, Color) = Color.Yellow And LAnswer(jj, ii).Tag = 10 Then
                    LAnswer(jj, ii).Image = Get_MarubatuSmall(LAnswer(jj, ii), 1, 60, LAnswer(jj, ii).Tag)
                ElseIf CType(LAnswer(jj, ii).BackColor, Color) = Color.Yellow And LAnswer(jj, ii).Tag <> 10 Then
                    LAnswer(jj, ii).Image = Get_MarubatuSmall(LAnswer(jj, ii), 2, 60, LAnswer(jj, ii).Tag)
                    mOk = False
                ElseIf CType(LAnswer(jj, ii).BackColor, Color) <> Color.Yellow And LAnswer(jj, ii).Tag = 10 Then
                    LAnswer(jj, ii).Image = Get_MarubatuSmall(LAnswer(jj, ii), 2, 60, LAnswer(jj, ii).Tag)
                    mOk = False
                End If
            Next
        Next

        GcButtonAgainB.Visible = True
        GcButtonAgainB.Select()

        MessageLabel.Text = ""
        If mOk = True Then  '正解のとき
            gLOG_Akbn = 1
            ' Only a correct run logs its time; a wrong run logs 0.
            gLOG_Atime = GcLTime.Tag
            gLOG_Data = "1"
            Call Log_Insert()
        Else
            gLOG_Akbn = 2
            gLOG_Atime = 0
            gLOG_Data = "2"
            Call Log_Insert()
        End If

        ' A best time of 0 means no record, so any correct run replaces it; otherwise the new time
        ' must be strictly faster.
        If mOk = True And (CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then
            MessageLabel.Text = "しんきろく！"
            GcLBTime.Text = GcLTime.Text
            GcLBTime.Tag = GcLTime.Tag
            gBTime = GcLTime.Tag
            Me.Refresh()
            Call ベストチェック()
            Call Set_進捗すうトレ()

        End If


    End Sub
    ''' <summary>
    ''' Fills _numbers(1..9) with an order of the digits 1 to 9. Draws repeat until eight distinct
    ''' values are stored, and the one value never drawn goes into slot 9.
    ''' </summary>
    Private Sub GetwSu()
        ''重複しない数字を１から９まで９コ作成
        Dim ii As Integer, janime As Integer
        Dim bNumber(9) As Boolean
        For ii = 1 To 9
            bNumber(ii) = False
        Next

        janime = 0
        ii = 1
        Do
            janime = GetRandom(janime, 1, 9)
            If bNumber(janime) = False Then
                bNumber(janime) = True
                _numbers(ii) = janime
                ii = ii + 1
            End If
        Loop While ii < 9
        ' For example, draws of 3,1,4,9,5,2,6,8 leave 7 unmarked, so _numbers(9) = 7.
        For ii = 1 To 9                             'もし、欠けていたら最後に入れる
            If bNumber(ii) = False Then
                _numbers(9) = ii
            End If
        Next

    End Sub
    Private Sub GcLAnswer_Click(sender As Object, e As EventArgs) Handles _
        GcL11.Click, GcL12.Click, GcL13.Click, GcL14.Click, GcL15.Click, GcL16.Click, GcL17.Click, GcL18.Click, GcL19.Click,
        GcL21.Click, GcL22.Click, GcL23.Click, GcL24.Click, GcL25.Click, GcL26.Click, GcL27.Click, GcL28.Click, GcL29.Click,
        AnswerLabel31.Click, AnswerLabel32.Click, AnswerLabel33.Click, AnswerLabel34.Click, AnswerLabel35.Click, AnswerLabel36.Click, AnswerLabel37.Click, GcL38.Click, GcL39.Click,
        AnswerLabel41.Click, AnswerLabel42.Click, AnswerLabel43.Click, AnswerLabel44.Click, AnswerLabel45.Click, AnswerLabel46.Click, AnswerLabel47.Click, AnswerLabel48.Click, AnswerLabel49.Click,
        AnswerLabel51.Click, AnswerLabel52.Click, AnswerLabel53.Click, AnswerLabel54.Click, AnswerLabel55.Click, AnswerLabel56.Click, AnswerLabel57.Click, AnswerLabel58.Click, AnswerLabel59.Click,
        AnswerLabel61.Click, AnswerLabel62.Click, AnswerLabel63.Click, AnswerLabel64.Click, AnswerLabel65.Click, AnswerLabel66.Click, AnswerLabel67.Click, AnswerLabel68.Click, AnswerLabel69.Click,
        AnswerLabel71.Click, AnswerLabel72.Click, AnswerLabel73.Click, AnswerLabel74.Click, AnswerLabel75.Click, AnswerLabel76.Click, AnswerLabel77.Click, AnswerLabel78.Click, AnswerLabel79.Click,
        AnswerLabel81.Click, AnswerLabel82.Click, AnswerLabel83.Click, AnswerLabel84.Click, AnswerLabel85.Click, AnswerLabel86.Click, AnswerLabel87.Click, AnswerLabel88.Click, AnswerLabel89.Click,
        AnswerLabel91.Click, AnswerLabel92.Click, AnswerLabel93.Click, AnswerLabel94.Click, AnswerLabel95.Click, AnswerLabel96.Click, AnswerLabel97.Click, AnswerLabel98.Click, AnswerLabel99.Click

        ' Clicks before the start or after grading are ignored, since Timer1 is enabled only
        ' during a round.
        If Timer1.Enabled = False Then Exit Sub
        ' Any color other than white goes back to white, so repeated clicks toggle the selection.
        If CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White Then
            CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.Yellow
        Else
            CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White
        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Elapsed milliseconds are cut to hundredths of a second. For example, 12345 ms gives
        ' Fix(1234.5) = 1234, then 12.34, stored as "12.34" in Tag and shown as "12.34秒". This Tag
        ' string is what 採点処理 compares with CDec.
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"                     'タイトル
        gMsg1 = "もんだいの　とちゅうのばあい"               'メッセージ１
        gMsg2 = "さいしょから　やりなおしに"                 'メッセージ２
        gMsg3 = "なりますが、よろしいですか？"               'メッセージ３
        gMsg4 = ""                                            'メッセージ４

        ' fMsgbox reads the gMsg fields and reports the choice in gMsgFlg. A value of 1 leaves for
        ' the menu; 0 keeps this form open unchanged.
        fMsgbox.ShowDialog()                                   'はい、いいえを聞く

        Select Case gMsgFlg
            Case 0 'いいえ時
            Case 1 'はい時

                fそろばんメニュー.Show()                  'メニュー画面へ
                Close()   'おしまい
        End Select

    End Sub

End Class
