' Drives a question screen as a state machine keyed by _displayMode, which 表示処理 reads to show,
' hide and enable controls and update the progress labels. Mode 2 builds a question and falls
' straight into mode 3 for input. Mode 4 grades the answer, appends a result character to
' gMeterStr and logs it. Mode 5 starts a timed demonstration: お手本処理 loads the steps into SOROrs,
' SOROTimer counts down SORWait, and お手本Move plays one step per expiry until it sets mode 6 and
' calls 表示処理 again. Mode 7 shows the final result.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class f演習問題2
    Inherits Form

    ''' <summary>
    ''' Renders the screen for the current _displayMode using the row at CurrentRow in
    ''' arContentsData; the flag pairs passed to OB_EV_Set differ per mode, so changing one mode's
    ''' controls does not affect the others.
    ''' </summary>
    Private Sub 表示処理()
        ' Cleared on every render; お手本処理 sets it to 1 and お手本Move clears it again when the
        ' demonstration ends, so it stays 1 only while a demonstration runs.
        wOtkbn = 0
        Dim wMondata As ContentsData
        ' If CurrentRow is past the end of the list, nothing on the screen is changed.
        If arContentsData.Count > CurrentRow Then
            wMondata = CType(arContentsData(CurrentRow), ContentsData)
        Else
            Exit Sub
        End If
        GcLabelTitle.Text = wMondata.ENS_Title
        ' Long titles get a smaller font: the label width is divided by one more than the
        ' character count and truncated, e.g. width 440 and 24 characters gives Fix(440 / 25) =
        ' 17, so a larger font is replaced by a 17-pixel one. The font is only ever reduced, and
        ' the reduced font stays on the label for later calls.
        If Len(GcLabelTitle.Text) > 22 Then
            Dim wFont As Font = GcLabelTitle.Font
            Dim wSize2 As Decimal
            wSize2 = Fix(GcLabelTitle.Size.Width / (Len(GcLabelTitle.Text) + 1))
            If wFont.Size > Convert.ToSingle(wSize2) Then
                GcLabelTitle.Font = New Font(wFont.Name, Convert.ToSingle(wSize2), wFont.Style, GraphicsUnit.Pixel)
            End If
        End If
        GcLabelTitle.Refresh()
        Dim wMcnt As Integer
        ' Correct answers still needed: the required count minus the number of "1" characters in
        ' gMeterStr, e.g. ENS_Mcnt 5 and gMeterStr "1011" gives 5 - 3 = 2.
        wMcnt = wMondata.ENS_Mcnt - CountChar(gMeterStr, "1"c)
        Select Case _displayMode
            Case 1
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                ' wkMcnt is the question counter shown to the user and is separate from wMcnt;
                ' only mode 2 increments it.
                GcLabel1.Text = wkMcnt & "もんめ"
                ' Count = CurrentRow + 1 means this is the last content row, so the text refers to
                ' the medal instead of moving on; when wMcnt still equals ENS_Mcnt no answer is
                ' correct yet and the full count is shown without the "あと" prefix. The same label
                ' logic is repeated in the other modes.
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, False, False)
                OB_EV_Set(GcLabel2, False, False)
                OB_EV_Set(InputNumber, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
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
                OB_EV_Set(ClearPicture, False, False)
                SetLocation(0)
            ' Mode 2 is never a resting state: it counts the question, resets input, builds the
            ' question, then switches to mode 3 and re-renders.
            Case 2
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                SetLocation(0)
                wkMcnt = wkMcnt + 1
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                ' The previous answer is cleared so it cannot be graded against the new question.
                InputNumber.Value = 0
                OB_EV_Set(InputNumber, False, True)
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
                OB_EV_Set(ClearPicture, False, False)
                問題作成()
                ' The mode must change before the recursive call, otherwise 表示処理 would re-enter
                ' case 2 and keep counting and building questions.
                _displayMode = 3
                表示処理()
            Case 3
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                OB_EV_Set(InputNumber, True, True)
                ' Mode 3 is the only mode that makes the input editable; modes 4, 5 and 6 set
                ' ReadOnly back to True so the graded value stays fixed.
                InputNumber.ReadOnly = False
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
                OB_EV_Set(ClearPicture, False, False)
                InputNumber.Focus()
            Case 4
                PicSoroban.Image = Nothing
                PicSoroban.Refresh()
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                OB_EV_Set(InputNumber, True, True)
                InputNumber.ReadOnly = True
                ' The typed value is compared with wkAnswer, the same value mode 5 shows as the
                ' correct answer.
                If InputNumber.Value = wkAnswer Then
                    OB_EV_Set(GcLabelMaru, True, True)
                    OB_EV_Set(GcLabelBatu, False, False)
                    ' gMeterStr keeps one character per graded question, "1" for correct and "0"
                    ' for wrong; its count of "1"s drives progress and its length is the total
                    ' shown in mode 7.
                    gMeterStr = gMeterStr & "1"
                    PlaySound(My.Resources.Resources.correct)
                    gLOG_Akbn = 1
                    gLOG_Atime = 0
                Else
                    OB_EV_Set(GcLabelMaru, False, False)
                    OB_EV_Set(GcLabelBatu, True, True)
                    gMeterStr = gMeterStr & "0"
                    PlaySound(My.Resources.Resources.incorrect)
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                End If
                ' Recomputed after the append so the labels include this answer, e.g. ENS_Mcnt 5
                ' with the third correct answer gives 5 - 3 = 2.
                wMcnt = wMondata.ENS_Mcnt - CountChar(gMeterStr, "1"c)
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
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
                OB_EV_Set(ClearPicture, False, False)
                ' When the correct count reaches ENS_Mcnt, the last row offers only the end button
                ' and other rows offer GcButtonneNext; otherwise the next-question button is
                ' offered and focused.
                If CountChar(gMeterStr, "1"c) = wMondata.ENS_Mcnt Then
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
                Me.Refresh()
                ' Logged with gLOG_Akbn 1 for correct or 2 for wrong and gLOG_Atime 0, as set in
                ' the branch above.
                Log_Insert()
            ' Shows the correct answer, blocks the navigation buttons and starts the
            ' demonstration; mode 6 is reached only when お手本Move finishes.
            Case 5
                SetLocation(1)
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, True, True)
                OB_EV_Set(GcLabel2, True, True)
                OB_EV_Set(InputNumber, True, True)
                InputNumber.ReadOnly = True
                ' These buttons are changed through Enabled directly, so their visibility stays as
                ' mode 4 left it and only clicks are blocked while the demonstration runs; mode 6
                ' re-enables them.
                GcButtonModel.Enabled = False
                GcButtonneNextQ.Enabled = False
                GcButtonAgainL.Enabled = False
                GcButtonGrade.Enabled = False
                OB_EV_Set(GcButtonEnd, False, True)
                OB_EV_Set(GcLabelAnswer, True, True)
                GcNumAnswer.Value = wkAnswer
                OB_EV_Set(GcNumAnswer, True, True)
                お手本処理()
                ' This log entry has gLOG_Akbn 0 and gLOG_Ote 1, unlike the grading entries of
                ' mode 4.
                gLOG_Akbn = 0
                gLOG_Atime = 0
                gLOG_Ote = 1
                Log_Insert()
            Case 6
                OB_EV_Set(InputNumber, True, True)
                InputNumber.ReadOnly = True
                OB_EV_Set(GcButtonModel, False, False)
                GcButtonneNextQ.Enabled = True
                OB_EV_Set(GcButtonAgainL, True, True)
                GcButtonGrade.Enabled = True
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(PicSoroban, True, True)
                ' Focus goes to the end button once enough answers are correct, otherwise to the
                ' next-question button.
                If CountChar(gMeterStr, "1"c) = wMondata.ENS_Mcnt Then
                    GcButtonEnd.Select()
                Else
                    GcButtonneNextQ.Select()
                End If
            Case 7
                PlaySound(My.Resources.Resources.level_clear)
                GcLabel1.Text = wkMcnt & "もんめ"
                If arContentsData.Count = CurrentRow + 1 Then
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいするとメダルかくとく"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいするとメダルかくとく"
                    End If
                Else
                    If wMcnt = wMondata.ENS_Mcnt Then
                        GcLabel2.Text = wMondata.ENS_Mcnt & "もんせいかいでつぎへ"
                    Else
                        GcLabel2.Text = "あと" & wMcnt & "もんせいかいでつぎへ"
                    End If
                End If
                OB_EV_Set(GcLabel1, False, False)
                OB_EV_Set(GcLabel2, False, False)
                ' The total is the length of gMeterStr converted to full-width digits by StrConv;
                ' the correct count is not converted.
                GcLabelMsg1.Text = StrConv(CStr(Len(gMeterStr)), vbWide) & "もんちゅう　" & CountChar(gMeterStr, "1"c) & "もんせいかい！"
                GcLabelMsg2.Text = "きん"
                GcLabelMsg2.Text = GcLabelMsg2.Text & "のおうかんを　かくとくしました"
                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)
                OB_EV_Set(GcLabelTMon, False, False)
                OB_EV_Set(GcLabelMon, False, False)
                OB_EV_Set(LabelMon2, False, False)
                OB_EV_Set(GcLabelEqual, False, False)
                OB_EV_Set(InputNumber, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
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
                OB_EV_Set(ClearPicture, True, True)
        End Select
    End Sub

    ''' <summary>
    ''' Loads the demonstration steps for the current level, content, row and question, then starts
    ''' the timer that plays them. CurrentRow and _questionNo are zero-based here, hence the + 1 on
    ''' each key.
    ''' </summary>
    Private Sub お手本処理()
        OB_EV_Set(GcButtonPause, True, True)
        OB_EV_Set(GcButtonRestart, True, False)
        Me.Refresh()
        wOtkbn = 1
        Dim wsql As String = ""
        wsql = wsql & " SELECT                ENM_Ren, ESM_Kbn, ESM_I, ESM_Su, ESM_Bsu, ESM_Gcd, ESM_Ykbn, ESM_Yi, ESM_Ysu, ESM_Wait, ESM_Wav"
        wsql = wsql & " FROM                  [演習そろばんﾏｽﾀｰ]"
        wsql = wsql & " WHERE                 ESM_Cd = " & gMonLv
        wsql = wsql & "                       AND ENM_Contentscd = " & gContents
        wsql = wsql & "                       AND ENM_Gyo = " & CurrentRow + 1
        wsql = wsql & "                       AND ENM_No = " & _questionNo + 1
        ' Rows are ordered by ENM_Ren, and お手本Move plays them in that order.
        wsql = wsql & " ORDER BY           ENM_Ren"
        SOROrs = mSQL.SQLExecDt(wsql)
        Close_Data()

        ' SORRen 0 makes the first step a board reset; SORWait 0 lets the first timer tick run it
        ' at once; SORMRen is the number of rows to play.
        SORRen = 0
        SORWait = 0
        SORMRen = SOROrs.Rows.Count
        SOROTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Runs one demonstration step per call. Step 0 clears the board with 演習ご破算処理 and waits 500 ms;
    ''' step n applies row n - 1, so with 3 rows the calls run with SORRen 0, 1, 2 and 3.
    ''' </summary>
    Private Sub お手本Move()
        Dim wRow As DataRow
        If SORRen = 0 Then
            演習ご破算処理(PicSoroban)
            If SOROrs.Rows.Count > 0 Then wRow = SOROrs.Rows(0)
            SORWait = 500
        Else
            wRow = SOROrs.Rows(SORRen - 1)
            Dim wKbn As Object = wRow("ESM_Kbn")

            ' Kinds 1, 98 and 99 only play a sound or wait; kinds 2 to 5 redraw the board. An
            ' unlisted kind leaves SORWait at or below zero, so the next tick moves on at once.
            Select Case wKbn
                Case 1
                    If wRow("ESM_Wav") = 1 Then
                        PlaySound(My.Resources.Resources._1_珠を弾く)
                    End If
                    SORWait = wRow("ESM_Wait")
                Case 2
                    If wRow("ESM_Wav") = 1 Then
                        PlaySound(My.Resources.Resources._1_珠を弾く)
                    End If
                    ' Kind 2 stores the ESM_Bsu state in gTamaB and the ESM_Su state in gTama, but
                    ' draws the board from ESM_Bsu; both values are divided by 10000 before
                    ' Set_gTama.
                    Set_gTama(wRow("ESM_Bsu") / 10000)
                    ' Clone gives gTamaB its own array, so the next Set_gTama call does not
                    ' overwrite the saved state.
                    gTamaB = CType(gTama.Clone, Decimal(,))
                    Set_gTama(wRow("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wRow("ESM_Bsu"), wRow("ESM_Gcd"), wRow("ESM_Ykbn"), wRow("ESM_Yi"), wRow("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wRow("ESM_Wait")
                Case 3
                    If wRow("ESM_Wav") = 1 Then
                        PlaySound(My.Resources.Resources._1_珠を弾く)
                    End If
                    ' Kind 3 only redraws from ESM_Su and leaves gTama and gTamaB unchanged.
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wRow("ESM_Su"), wRow("ESM_Gcd"), wRow("ESM_Ykbn"), wRow("ESM_Yi"), wRow("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wRow("ESM_Wait")
                Case 4
                    'お手本後数値入力
                    If wRow("ESM_Wav") = 1 Then
                        PlaySound(My.Resources.Resources._1_珠を弾く)
                    End If
                    ' Kinds 4 and 5 set gTamaB and gTama from the same ESM_Su value, so both hold
                    ' the same state after this step.
                    Set_gTama(wRow("ESM_Su") / 10000)
                    gTamaB = CType(gTama.Clone, Decimal(,))
                    Set_gTama(wRow("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wRow("ESM_Su"), wRow("ESM_Gcd"), wRow("ESM_Ykbn"), wRow("ESM_Yi"), wRow("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wRow("ESM_Wait")
                Case 5
                    'お手本後数値入力
                    If wRow("ESM_Wav") = 1 Then
                        PlaySound(My.Resources.Resources._1_珠を弾く)
                    End If
                    Set_gTama(wRow("ESM_Su") / 10000)
                    gTamaB = CType(gTama.Clone, Decimal(,))
                    Set_gTama(wRow("ESM_Su") / 10000)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, wRow("ESM_Su"), wRow("ESM_Gcd"), wRow("ESM_Ykbn"), wRow("ESM_Yi"), wRow("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = wRow("ESM_Wait")
                Case 98, 99
                    SORWait = wRow("ESM_Wait")
            End Select
        End If

        SORRen += 1
        ' Ends once every row has been played: with 3 rows, SORRen becomes 4 after the fourth call
        ' and 3 < 4 stops the timer. The wait of the last row is therefore not observed, and with
        ' no rows the demonstration ends right after the reset step.
        If SORMRen < SORRen Then
            SOROTimer.Enabled = False
            OB_EV_Set(GcButtonPause, False, False)
            OB_EV_Set(GcButtonRestart, False, False)
            wOtkbn = 0
            ' Mode 6 lets the user act again after the demonstration; 表示処理 applies it immediately.
            _displayMode = 6
            表示処理()
        End If
    End Sub

    ''' <summary>
    ''' Each tick subtracts the timer interval from the pending wait, e.g. interval 100 and SORWait
    ''' 500 runs the next step on the fifth tick, so waits are rounded up to whole intervals.
    ''' </summary>
    Private Sub SOROTimer_Tick(sender As Object, e As EventArgs) Handles SOROTimer.Tick
        SORWait -= SOROTimer.Interval
        If SORWait <= 0 Then
            お手本Move()
        End If

    End Sub

    ''' <summary>
    ''' Pause and restart both call the same handler, so any difference between them has to come
    ''' from お手本停止処理.
    ''' </summary>
    Private Sub GcButtonPause_Click(sender As Object, e As EventArgs) Handles GcButtonPause.Click
        お手本停止処理()
    End Sub

    Private Sub GcButtonRestart_Click(sender As Object, e As EventArgs) Handles GcButtonRestart.Click
        お手本停止処理()
    End Sub
End Class
