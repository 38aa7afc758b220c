' Runs the exercise screen as a state machine: 表示処理 reads _displayMode and sets up every control
' for that step. Mode 2 switches itself to 3 and redraws, mode 6 is set when model playback ends,
' and the other modes are set by whichever code changes _displayMode before calling 表示処理.
' gMeterStr records each judged answer as "1" or "0", and the goal text is built from ENS_Mcnt
' minus the "1" marks. For model playback, お手本処理 loads the step rows into SOROrs, resets SORRen,
' SORWait and SORMRen, and enables SOROTimer. お手本Move then uses one row per call, and on the last
' one it sets mode 6 and calls 表示処理 again.
Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    '******************************************************************
    '**　処理名　：表示処理
    '**　処理説明：画面の各コントロール表示処理
    '**　　
    '******************************************************************
    Private Sub 表示処理()
        Dim wCSV As ContentsData
        Dim wLen As Decimal
        Dim wF As System.Drawing.Font
        Dim wCnt As Integer

        ' Clears the playback flag on every redraw; お手本処理 sets it to 1 and お手本Move sets it back to
        ' 0 when the demonstration ends.
        _playbackState = 0
        'Contents情報取得
        If arContentsData.Count > CurrentRow Then
            ' CurrentRow is a zero-based index into arContentsData; once it runs past the last
            ' entry the method returns without changing anything on screen.
            wCSV = DirectCast(arContentsData.Item(CurrentRow), ContentsData)
        Else
            'もう問題がない
            Exit Sub
        End If
        'コンテンツタイトル
        GcLabelTitle.Text = wCSV.ENS_Title
        ' A title longer than 22 characters gets a smaller pixel font so the string fits the label
        ' width. Example: a 460-wide label with a 23-character title gives Fix(460 / 24) = 19, and
        ' the font is replaced only if its size is above 19, so it never grows.
        If Len(GcLabelTitle.Text) > 22 Then
            wF = GcLabelTitle.Font
            wLen = [Fix](GcLabelTitle.Size.Width / (Len(GcLabelTitle.Text) + 1))
            If wF.Size > Convert.ToSingle(wLen) Then
                GcLabelTitle.Font = New System.Drawing.Font(wF.Name, Convert.ToSingle(wLen), wF.Style, System.Drawing.GraphicsUnit.Pixel)
            End If
        End If
        GcLabelTitle.Refresh()
        ' Remaining correct answers needed for this content: ENS_Mcnt minus the "1" marks in
        ' gMeterStr. Example: ENS_Mcnt 5 and gMeterStr "10110" give 5 - 3 = 2, so the label reads
        ' "あと2もん…". With no correct answer yet, wCnt equals ENS_Mcnt and the label shows the plain
        ' count without "あと".
        wCnt = wCSV.ENS_Mcnt - CountChar(gMeterStr, "1"c)
        Select Case _displayMode
            Case 1
                'ソロバン消し
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                ' Count = CurrentRow + 1 means this is the last content row, so the goal text
                ' promises a medal instead of moving on to the next item.
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, False, False)
                OB_EV_Set(GcLabel2, False, False)
                OB_EV_Set(NumberInput, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False) '2012/11/13
                ' gCalculatorFlg is cleared here and in mode 7, set in mode 2, and left unchanged
                ' by modes 3 to 6.
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                OB_EV_Set(_circlePicture, False, False)
                SetLocation(0)
            ' Mode 2 starts a new problem. It adds one to wkMcnt, clears the previous entry to 0
            ' and builds the problem with 問題作成. It then switches to mode 3 and redraws
            ' recursively, so the answer-entry layout is applied in the same call.
            Case 2
                'ソロバン消し
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                SetLocation(0)
                '空ソロバン表示
                wkMcnt = wkMcnt + 1
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                ' Clears the previous answer so the new problem starts from 0.
                NumberInput.Value = 0
                OB_EV_Set(NumberInput, False, True)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, True)
                gCalculatorFlg = True
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, True)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                OB_EV_Set(_circlePicture, False, False)
                問題作成()
                ' Must be set before the recursive call; otherwise 表示処理 would enter mode 2 again
                ' without end, adding to wkMcnt each time.
                _displayMode = 3
                表示処理()
            ' Mode 3 is answer entry: the input box becomes editable and takes focus, and the
            ' calculator panel and decide button appear.
            Case 3
                'ソロバン消し
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                OB_EV_Set(NumberInput, True, True)
                ' ReadOnly has to be reset here because modes 4, 5 and 6 set it to True.
                NumberInput.ReadOnly = False
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, True, True)
                電卓表示処理(True)
                OB_EV_Set(GcButtonDecideB, True, True)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                OB_EV_Set(_circlePicture, False, False)
                NumberInput.Focus()
            ' Mode 4 judges the entered value against wkAnswer and shows the circle or cross
            ' label.
            Case 4
                'ソロバン消し
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)

                OB_EV_Set(NumberInput, True, True)
                NumberInput.ReadOnly = True
                ' The value must match wkAnswer exactly. A correct answer appends "1" to gMeterStr
                ' and sets gLOG_Akbn to 1; a wrong one appends "0" and sets 2. gMeterStr therefore
                ' holds one character per judged problem, in order.
                If NumberInput.Value = wkAnswer Then
                    OB_EV_Set(GcLabelMaru, True, True)
                    OB_EV_Set(GcLabelBatu, False, False)
                    gMeterStr &= "1"
                    PlaySound(My.Resources.correct)
                    gLOG_Akbn = 1
                    gLOG_Atime = 0
                Else
                    OB_EV_Set(GcLabelMaru, False, False)
                    OB_EV_Set(GcLabelBatu, True, True)
                    gMeterStr &= "0"
                    PlaySound(My.Resources.incorrect)
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                End If
                ' Recomputed after the append because the value from the top of the method does
                ' not include this answer. With ENS_Mcnt 5, a third correct answer moves the label
                ' from あと3 to あと2.
                wCnt = wCSV.ENS_Mcnt - CountChar(gMeterStr, "1"c)
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcButtonCalculator, False, True)
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, True, True)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                OB_EV_Set(_circlePicture, False, False)
                ' When the correct count reaches ENS_Mcnt the content is cleared. On the last row
                ' only the end button remains; otherwise GcButtonneNext appears. Short of the
                ' goal, GcButtonneNextQ offers another problem.
                If CountChar(gMeterStr, "1"c) = wCSV.ENS_Mcnt Then
                    If arContentsData.Count = CurrentRow + 1 Then
                        OB_EV_Set(GcButtonneNext, False, False)
                        OB_EV_Set(GcButtonEnd, True, True)
                        GcButtonEnd.Select()
                    Else
                        OB_EV_Set(GcButtonneNext, True, True)
                        OB_EV_Set(GcButtonEnd, False, False)
                        GcButtonneNext.Select()
                    End If
                Else
                    OB_EV_Set(GcButtonneNextQ, True, True)
                    GcButtonneNextQ.Select()
                End If
                ' The form is repainted before Log_Insert so the result is already on screen while
                ' the log is written.
                Me.Refresh()
                Log_Insert()
            ' Mode 5 plays the model solution. The input stays read-only, wkAnswer is shown in
            ' GcNumAnswer, and the navigation buttons stay disabled until playback finishes.
            Case 5
                SetLocation(1)
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                OB_EV_Set(NumberInput, True, True)
                NumberInput.ReadOnly = True
                GcButtonModel.Enabled = False
                GcButtonneNextQ.Enabled = False
                GcButtonAgainL.Enabled = False
                GcButtonGrade.Enabled = False
                OB_EV_Set(GcButtonEnd, False, True)
                OB_EV_Set(GcLabelAnswer, True, True)
                GcNumAnswer.Value = wkAnswer
                OB_EV_Set(GcNumAnswer, True, True)
                お手本処理()
                gLOG_Akbn = 0
                gLOG_Atime = 0
                ' gLOG_Ote = 1 marks this log row as a model view, with gLOG_Akbn 0 instead of the
                ' 1 or 2 of a judged answer.
                gLOG_Ote = 1
                Log_Insert()
            ' Mode 6 follows the end of playback. It hides pause and restart and re-enables
            ' navigation. Focus goes to the end button if the goal count is met, otherwise to the
            ' next-problem button.
            Case 6
                '珠表示
                OB_EV_Set(GcButtonRestart, False, False)
                OB_EV_Set(GcButtonPause, False, False)
                OB_EV_Set(NumberInput, True, True)
                NumberInput.ReadOnly = True
                OB_EV_Set(GcButtonModel, False, False)
                GcButtonneNextQ.Enabled = True
                OB_EV_Set(GcButtonAgainL, True, True)
                GcButtonGrade.Enabled = True
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(PicSoroban, True, True)

                If CountChar(gMeterStr, "1"c) = wCSV.ENS_Mcnt Then
                    GcButtonEnd.Select()
                Else
                    GcButtonneNextQ.Select()
                End If
            ' Mode 7 is the level-complete screen: it plays the clear sound, shows the result
            ' messages and hides the problem controls.
            Case 7
                'レベルコンプリート処理
                PlaySound(My.Resources.level_clear)
                'もんめ数表示
                GcLabel1.Text = wkMcnt & "もんめ"
                '2013/05/15 プロ用追加　次の問題へ表示、ボタン位置など
                If arContentsData.Count = CurrentRow + 1 Then
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wCnt = wCSV.ENS_Mcnt Then
                        GcLabel2.Text = wCSV.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wCnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, False, False)
                OB_EV_Set(GcLabel2, False, False)
                GcLabelMsg1.Text = StrConv(Len(gMeterStr), vbWide) & "もんちゅう　" & CountChar(gMeterStr, "1"c) & "もんせいかい！"
                GcLabelMsg2.Text = "きん"
                GcLabelMsg2.Text = GcLabelMsg2.Text & "のおうかんを　かくとくしました"
                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)

                OB_EV_Set(PictureMon, False, False)
                OB_EV_Set(NumberInput, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False) '2012/11/13
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                PicSoroban.Image = Nothing
                OB_EV_Set(PicSoroban, True, True)
                OB_EV_Set(_circlePicture, True, True)
                '2013/05/15 プロ用追加終り
        End Select
    End Sub
    '******************************************************************
    '**　処理名　：お手本処理
    '**　処理説明：問題が出てる時のお手本処理
    '**　　
    '******************************************************************
    Private Sub お手本処理()
        Dim TextStr As String

        ' Keeps the plain problem image in wkMimg and shows the image Get_演習問題Himg returns for
        ' index 0; お手本Move restores the plain image when playback ends.
        wkMimg = Get_演習問題img(PictureMon)
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
        OB_EV_Set(GcButtonPause, True, True)
        OB_EV_Set(GcButtonRestart, False, False)
        GcButtonPause.Focus()
        Me.Refresh()
        ' A value of 1 marks playback as running until お手本Move sets it back to 0.
        _playbackState = 1
        TextStr = ""
        ' Selects the demonstration steps for level gMonLv, content gContents, content row
        ' CurrentRow + 1 and problem _currentProblemIndex + 1. The zero-based counters become
        ' one-based keys here, and ORDER BY ENM_Ren replays the steps in sequence.
        TextStr = TextStr & " SELECT                ENM_Ren, ESM_Kbn, ESM_I, ESM_Su, ESM_Bsu, ESM_Gcd, ESM_Ykbn, ESM_Yi, ESM_Ysu, ESM_Wait, ESM_Wav"
        TextStr = TextStr & " FROM                  [演習そろばんﾏｽﾀｰ]"
        TextStr = TextStr & " WHERE                 ESM_Cd = " & gMonLv
        TextStr = TextStr & "                       AND ENM_Contentscd = " & gContents
        TextStr = TextStr & "                       AND ENM_Gyo = " & CurrentRow + 1
        TextStr = TextStr & "                       AND ENM_No = " & _currentProblemIndex + 1
        TextStr = TextStr & " ORDER BY           ENM_Ren"
        ' SOROrs holds the step rows that お手本Move reads one by one.
        SOROrs = mSQL.SQLExecDt(TextStr)

        Close_Data()

        ' SORRen counts steps taken and SORMRen holds the row count. SOROTimer is enabled last, so
        ' both are set before the first step runs.
        SORRen = 0
        SORWait = 0
        SORMRen = SOROrs.Rows.Count
        SOROTimer.Enabled = True
    End Sub
    '******************************************************************
    '**　処理名　：お手本Move
    '**　処理説明：お手本モードの場合の、珠表示処理
    '**　　
    '******************************************************************
    Private Sub お手本Move()
        Dim wDR As System.Data.DataRow

        ' Step 0 clears the abacus with 演習ご破算処理 and sets a wait of 500 before the first row; no
        ' row is drawn on this call.
        If SORRen = 0 Then
            '演習ご破算表示
            Call 演習ご破算処理(PicSoroban)
            If SOROrs.Rows.Count > 0 Then wDR = SOROrs.Rows.Item(0)
            SORWait = 500
        Else
            'レコード情報取得
            wDR = SOROrs.Rows.Item(SORRen - 1)
            ' ESM_Kbn picks the action. Each drawing kind plays the bead sound when ESM_Wav is 1
            ' and copies ESM_Wait into SORWait. Any other kind leaves SORWait as it was from the
            ' previous step.
            Select Case wDR.Item("ESM_Kbn")
                ' Kind 1 changes only the problem image, using the index in ESM_I.
                Case 1
                    '一珠ON
                    If wDR.Item("ESM_Wav") = 1 Then
                        PlaySound(My.Resources._1_珠を弾く)
                    End If
                    wkMimg = Get_演習問題img(PictureMon) '2012/04/06
                    PictureMon.Image = Get_演習問題Himg(PictureMon, wDR.Item("ESM_I")) '2012/04/06
                    PictureMon.Refresh() '2011/04/02
                    SORWait = wDR.Item("ESM_Wait")
                Case 2
                    '一珠移動
                    If wDR.Item("ESM_Wav") = 1 Then
                        PlaySound(My.Resources._1_珠を弾く)
                    End If
                    ' gTama is filled from ESM_Bsu and cloned into gTamaB, then refilled from
                    ' ESM_Su. gTamaB keeps the before state and gTama the after state, and the
                    ' clone stops the second fill from overwriting gTamaB. Values are divided by
                    ' 10000, so 1230000 becomes 123.
                    Set_gTama(wDR.Item("ESM_Bsu") / 10000)
                    gTamaB = CType(gTama.Clone(), Decimal(,))
                    Set_gTama(wDR.Item("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wDR.Item("ESM_Bsu"), wDR.Item("ESM_Gcd"), wDR.Item("ESM_Ykbn"), wDR.Item("ESM_Yi"), wDR.Item("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wDR.Item("ESM_Wait")
                Case 3
                    '桁ごと移動
                    If wDR.Item("ESM_Wav") = 1 Then
                        PlaySound(My.Resources._1_珠を弾く)
                    End If
                    ' Kind 3 redraws from ESM_Su without touching gTama or gTamaB.
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wDR.Item("ESM_Su"), wDR.Item("ESM_Gcd"), wDR.Item("ESM_Ykbn"), wDR.Item("ESM_Yi"), wDR.Item("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wDR.Item("ESM_Wait")
                Case 4
                    '一桁ごと移動（移動前がONとなる）
                    If wDR.Item("ESM_Wav") = 1 Then
                        PlaySound(My.Resources._1_珠を弾く)
                    End If
                    ' Kinds 4 and 5 load ESM_Su into both gTama and gTamaB, so the before and
                    ' after states match.
                    Set_gTama(wDR.Item("ESM_Su") / 10000)
                    gTamaB = CType(gTama.Clone(), Decimal(,))
                    Set_gTama(wDR.Item("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wDR.Item("ESM_Su"), wDR.Item("ESM_Gcd"), wDR.Item("ESM_Ykbn"), wDR.Item("ESM_Yi"), wDR.Item("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wDR.Item("ESM_Wait")
                Case 5
                    '一桁ごと移動（移動前が空となる）
                    If wDR.Item("ESM_Wav") = 1 Then
                        PlaySound(My.Resources._1_珠を弾く)
                    End If
                    Set_gTama(wDR.Item("ESM_Su") / 10000)
                    gTamaB = CType(gTama.Clone(), Decimal(,))
                    Set_gTama(wDR.Item("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wDR.Item("ESM_Su"), wDR.Item("ESM_Gcd"), wDR.Item("ESM_Ykbn"), wDR.Item("ESM_Yi"), wDR.Item("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wDR.Item("ESM_Wait")
                ' Kinds 98 and 99 only set the pause length from ESM_Wait.
                Case 98, 99
                    SORWait = wDR.Item("ESM_Wait")
            End Select
        End If
        SORRen += 1
        ' Playback ends after the last row. With 3 rows, calls with SORRen 0 to 3 do the reset and
        ' then rows 0 to 2. On the last row's call SORRen becomes 4 > 3, so it finishes in that
        ' same call. With no rows, the first call resets and finishes at once.
        If SORMRen < SORRen Then
            PictureMon.Image = Get_演習問題img(PictureMon)
            PictureMon.Refresh()
            ' Disabling SOROTimer stops further steps; mode 6 and the redraw then restore the
            ' navigation buttons.
            SOROTimer.Enabled = False
            OB_EV_Set(GcButtonPause, False, False)
            OB_EV_Set(GcButtonRestart, False, False)
            _playbackState = 0
            _displayMode = 6
            表示処理()
        End If
    End Sub
End Class
