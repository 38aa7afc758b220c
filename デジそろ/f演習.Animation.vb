' Runs the practice screen's frame-driven animation: four message labels typed out one character
' at a time, a character picture that alternates, soroban frames built from move data and then
' played back with sound and per-frame waits, and a blinking answer picture. AnimationMove hands
' the loop to the UI thread through Invoke. Each pass of that loop is one tick that advances
' whichever of channels 1 to 5 are switched on in MoveFlg, and each channel has its own tick
' counter (Offsets), step threshold (Values) and progress counter (DadaCount). Event handlers that
' run under DoEvents steer the loop through wEndFlg, AniNextFlg and ctsAnimation. When the
' channels finish, the buttons or the calculator input are set up according to ButtonKbn.
Option Explicit On

Imports System
Imports System.Data.sqlClient
Imports VB = Microsoft.VisualBasic

Imports System.Threading



Partial Public Class f演習
    Inherits System.Windows.Forms.Form

#Region "クラス、構造体の定義"
    ''' <summary>
    ''' 主に画面ｵﾌﾞｼﾞｪｸﾄのプロパティにセットする値を格納する構造体
    ''' </summary>
    Private Structure ControlLayout
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean
        Dim inTag As String
    End Structure

    ''' <summary>
    ''' Excel表からメイン画面へ渡されたデータを格納する
    ''' </summary>
    ''' <remarks>将来の改修を考慮して必ず１つの問題データは改行される前提とする</remarks>
    Private Structure Problem
        Dim mondai As String '問題
    End Structure

    ''' <summary>
    ''' アニメーション用のそろばん
    ''' </summary>
    Private Structure Sorobankey
        ''' <summary>
        ''' Image shown as one playback frame in PicSorobanB.
        ''' </summary>
        Dim inimg As Image
        ''' <summary>
        ''' Time to hold the frame; playback divides it by 10 to get a count of 10 ms ticks, so 300
        ''' gives 30 ticks.
        ''' </summary>
        Dim inwaits As Integer
        ''' <summary>
        ''' When 1, the bead click sound plays as the frame is shown.
        ''' </summary>
        Dim inWav As Integer
    End Structure

    ''' <summary>
    ''' アニメーション用のそろばん関連の数値
    ''' </summary>
    Private Structure SorobanMovData
        ''' <summary>
        ''' Row and Column pick the problem picture through Get_演習問題Himg; when both are 0,
        ''' PictureMon is cleared instead.
        ''' </summary>
        Dim Row As Integer
        Dim Column As Integer
        ''' <summary>
        ''' BSu and Su are divided by 10000 before being passed to Set_gTama; the BSu result is kept
        ''' in gTamaB and the Su result in gTama.
        ''' </summary>
        Dim BSu As Decimal
        Dim Su As Decimal
        ''' <summary>
        ''' Copied unchanged into the generated frame's inwaits.
        ''' </summary>
        Dim inwaits As Integer
        Dim Gcd As Integer
        Dim Ykbn As Integer
    End Structure
#End Region

#Region "問題データの保持"
    ''' <summary>
    ''' Starts the animation loop and, once it ends, sets up the next-step controls. Callers must
    ''' set MoveFlg, DadaCount and the label Tags first, because with no channel on the loop exits
    ''' on its first tick.
    ''' </summary>
    Private Async Sub AnimationMove()
        Dim w As Sorobankey
        Dim x As SorobanMovData
        ' A fresh token source for each run; cancelling it from elsewhere ends the inner loop at
        ' its next tick.
        ctsAnimation = New CancellationTokenSource()
        AnimationMoveFlg = True
        ' The task body only blocks on Invoke while the whole loop runs on the UI thread. ret is
        ' True once the loop has run, and False only if cancellation was requested before it
        ' began.
        Dim ret As Boolean = Await Task.Run(
        Function()
            Dim FrameDelay As Integer
            ' Offsets(i) counts ticks for channel i, and Values(i) is the tick count at which that
            ' channel steps; index 0 is unused.
            Dim Offsets(5) As Integer
            Dim Values(5) As Integer
            ' Typing speed: one more character every 5 ticks.
            Values(1) = 5
            ' The character picture toggles every 15 ticks.
            Values(2) = Values(1) * 3
            Values(3) = 0
            ' The blinking answer picture alternates every 50 ticks.
            Values(4) = 50
            ' Frame generation starts at one entry per 15 ticks and is raised to one per tick once
            ' only generation and playback remain.
            Values(5) = 15
            ' ウェイト中にほかのスレッドがキャンセルする
            While Not ctsAnimation.Token.IsCancellationRequested
                ' Invoke waits until this lambda returns, so the loop below holds the UI thread;
                ' DoEvents is what keeps clicks and repainting working during it.
                Me.Invoke(New Action(
                Sub()
                    While True
                        System.Windows.Forms.Application.DoEvents()
                        ' End request: clearing all five channels makes the exit check below leave
                        ' the loop on this same tick.
                        If wEndFlg = True Then
                            MoveFlg(1) = False
                            MoveFlg(2) = False
                            MoveFlg(3) = False
                            MoveFlg(4) = False
                            MoveFlg(5) = False
                        End If
                        If AniNextFlg = True Then
                            ' A skip request during typing sets the counter one short of the
                            ' total, so the next step shows the full text and the step after ends
                            ' typing. For example, Tags of 10 and 5 characters give 14, then 15
                            ' fills both labels.
                            If MoveFlg(1) = True Then
                                '全体のテキスト数を設定する
                                DadaCount(1) = Len(LabelMsg1.Tag) + Len(LabelMsg2.Tag) + Len(LabelMsg3.Tag) + Len(LabelMsg4.Tag) - 1
                                AniNextFlg = False
                            ElseIf MoveFlg(3) = False And MoveFlg(5) = False Then
                                AniNextFlg = False
                            End If
                        End If

                        ' Default sleep per tick; the generation block sets it to 0 so that a tick
                        ' which builds a frame does not also sleep.
                        FrameDelay = 10
                        If ctsAnimation.Token.IsCancellationRequested Then
                            Exit While
                        End If
                        If MoveFlg(1) = False And MoveFlg(2) = False And MoveFlg(4) = False And MoveFlg(5) = True Then
                            Values(5) = 1
                        End If
                        ' Nothing is left to animate, including the blink, so the loop ends and
                        ' AnimationMove continues after the Await.
                        If MoveFlg(1) = False And MoveFlg(2) = False And MoveFlg(3) = False And MoveFlg(4) = False And MoveFlg(5) = False Then
                            Exit While
                        End If

                        If MoveFlg(1) = True Then
                            ' Playback is held off while text is still being typed. The generation
                            ' block turns it back on at the end of each tick, but this line clears
                            ' it again before the playback block is reached.
                            MoveFlg(3) = False

                            Offsets(1) += 1
                            If Offsets(1) >= Values(1) Then
                                Offsets(1) = 0

                                DadaCount(1) += 1

                                ' DadaCount(1) is a running character count across the four
                                ' labels, so each branch fills the earlier labels and cuts the
                                ' current one at the remainder.
                                If Len(LabelMsg1.Tag) >= DadaCount(1) Then
                                    LabelMsg1.Text = LabelMsg1.Tag.Substring(0, DadaCount(1))
                                    LabelMsg1.Refresh()
                                ElseIf (Len(LabelMsg1.Tag) + Len(LabelMsg2.Tag)) >= DadaCount(1) Then
                                    LabelMsg1.Text = LabelMsg1.Tag
                                    LabelMsg1.Refresh()
                                    LabelMsg2.Text = LabelMsg2.Tag.Substring(0, DadaCount(1) - Len(LabelMsg1.Tag))
                                    LabelMsg2.Refresh()
                                ElseIf (Len(LabelMsg1.Tag) + Len(LabelMsg2.Tag) + Len(LabelMsg3.Tag)) >= DadaCount(1) Then
                                    LabelMsg1.Text = LabelMsg1.Tag
                                    LabelMsg1.Refresh()
                                    LabelMsg2.Text = LabelMsg2.Tag
                                    LabelMsg2.Refresh()
                                    LabelMsg3.Text = LabelMsg3.Tag.Substring(0, DadaCount(1) - Len(LabelMsg1.Tag) - Len(LabelMsg2.Tag))
                                    LabelMsg3.Refresh()
                                ElseIf (Len(LabelMsg1.Tag) + Len(LabelMsg2.Tag) + Len(LabelMsg3.Tag) + Len(LabelMsg4.Tag)) >= DadaCount(1) Then
                                    LabelMsg1.Text = LabelMsg1.Tag
                                    LabelMsg1.Refresh()
                                    LabelMsg2.Text = LabelMsg2.Tag
                                    LabelMsg2.Refresh()
                                    LabelMsg3.Text = LabelMsg3.Tag
                                    LabelMsg3.Refresh()
                                    LabelMsg4.Text = LabelMsg4.Tag.Substring(0, DadaCount(1) - Len(LabelMsg1.Tag) - Len(LabelMsg2.Tag) - Len(LabelMsg3.Tag))
                                    LabelMsg4.Refresh()
                                Else
                                    ' The count has passed the total: typing is done, the
                                    ' character stops alternating, and soroban playback begins.
                                    LabelMsg1.Text = LabelMsg1.Tag
                                    LabelMsg1.Refresh()
                                    LabelMsg2.Text = LabelMsg2.Tag
                                    LabelMsg2.Refresh()
                                    LabelMsg3.Text = LabelMsg3.Tag
                                    LabelMsg3.Refresh()
                                    LabelMsg4.Text = LabelMsg4.Tag
                                    MoveFlg(1) = False
                                    MoveFlg(2) = False
                                    MoveFlg(3) = True
                                    PicCharacter.Image = My.Resources.Resources.キャラクター1
                                    PicCharacter.Refresh()
                                    Threading.Thread.Sleep(FrameDelay)
                                End If
                            End If
                        Else
                            ' With typing off, the labels are reset to their full Tag text every 5
                            ' ticks.
                            Offsets(1) += 1
                            If Offsets(1) >= Values(1) Then
                                Offsets(1) = 0
                                LabelMsg1.Text = LabelMsg1.Tag
                                LabelMsg1.Refresh()
                                LabelMsg2.Text = LabelMsg2.Tag
                                LabelMsg2.Refresh()
                                LabelMsg3.Text = LabelMsg3.Tag
                                LabelMsg3.Refresh()
                                LabelMsg4.Text = LabelMsg4.Tag
                            End If
                        End If

                        ' DadaCount(2) records which of the two pictures is shown, 0 or 1.
                        If MoveFlg(2) = True Then
                            Offsets(2) += 1
                            If Offsets(2) >= Values(2) Then
                                Offsets(2) = 0
                                If DadaCount(2) = 0 Then
                                    DadaCount(2) = 1
                                    PicCharacter.Image = My.Resources.Resources.キャラクター1
                                    PicCharacter.Refresh()
                                Else
                                    DadaCount(2) = 0
                                    PicCharacter.Image = My.Resources.Resources.キャラクター2
                                    PicCharacter.Refresh()
                                End If
                            End If
                        End If

                        '本処理
                        If MoveFlg(3) = True Then
                            Offsets(3) += 1
                            '問題のそろばん表示
                            If AniNextFlg = True Then
                                ' Skip to the end: with the index set one before the last frame
                                ' and the threshold at 0, the check below at once shows the last
                                ' frame and stops playback.
                                DadaCount(3) = alSorobanData.Count - 1
                                AniNextFlg = False
                                Offsets(3) = Values(3)
                                Values(3) = 0
                                MoveFlg(3) = False
                                '表示初期とする
                                If GcButtonAgainL.Visible = True Then
                                    OB_EV_Set(GcButtonAgainL, True, True)
                                End If
                            End If
                            If Offsets(3) >= Values(3) Then
                                Offsets(3) = 0
                                DadaCount(3) += 1
                                ' DadaCount(3) is a 1-based frame index, so frames play in the
                                ' order they were added to alSorobanData.
                                If DadaCount(3) <= alSorobanData.Count Then
                                    '玉の移動をアニメーションする
                                    w = alSorobanData.Item(DadaCount(3) - 1)
                                    If w.inWav = 1 Then
                                        PlaySound(My.Resources.Resources._1_珠を弾く)
                                    End If
                                    PicSorobanB.Image = w.inimg
                                    PicSorobanB.Refresh()
                                    ' The frame's wait becomes the number of ticks before the next
                                    ' frame; for example, 250 gives 25 ticks.
                                    Values(3) = w.inwaits / 10
                                    ' After the last frame, playback stops and OB_EV_Set is
                                    ' applied to GcButtonAgainL if it is visible.
                                    If DadaCount(3) = alSorobanData.Count Then
                                        Values(3) = 0
                                        MoveFlg(3) = False
                                        If GcButtonAgainL.Visible = True Then
                                            OB_EV_Set(GcButtonAgainL, True, True)
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        '答えが合っているとき目を開け閉めするイメージで表示
                        If MoveFlg(4) = True Then
                            Application.DoEvents()
                            Offsets(4) += 1
                            If Offsets(4) >= Values(4) Then
                                Offsets(4) = 0
                                If DadaCount(4) = 0 Then
                                    DadaCount(4) = 1
                                    PicSorobanB.Image = wImg(1)
                                    PicSorobanB.Refresh()
                                Else
                                    DadaCount(4) = 0
                                    PicSorobanB.Image = wImg(0)
                                    PicSorobanB.Refresh()
                                End If
                            End If
                        End If

                        'そろばんのアニメーション終了
                        If DadaCount(3) >= alSorobanData.Count Then
                            ' This also stops playback when there are no frames yet, since an
                            ' index of 0 equals an empty count; generation turns it back on while
                            ' it still has entries.
                            MoveFlg(3) = False
                        End If
                        ' This runs on every tick for as long as these four channels stay off, so
                        ' the blink channel alone can keep repeating this setup and focus.
                        If MoveFlg(1) = False And MoveFlg(2) = False And MoveFlg(3) = False And MoveFlg(5) = False Then
                            '次の問題へボタン
                            OB_EV_Set(GcButtonneAniNext, False, False)
                            ' Treated as the last problem when CurrentRow is at or past the final
                            ' 0-based index of arContentsData; for example, 10 rows with
                            ' CurrentRow 9.
                            If arContentsData.Count <= CurrentRow + 1 Then
                                OB_EV_Set(GcButtonEnd, False, True)
                                OB_EV_Set(GcButtonneNext, False, False)

                            Else
                                OB_EV_Set(GcButtonEnd, False, False)
                                OB_EV_Set(GcButtonneNext, True, True)

                            End If

                            OB_EV_Set(GcShapeHome, True, True)
                            ' ButtonKbn 1 focuses whichever of the end and next buttons is
                            ' visible, and 2 prepares the number input and calculator instead; any
                            ' other value leaves focus unchanged.
                            Select Case ButtonKbn
                                Case 1 'ボタン表示

                                    If GcButtonEnd.Visible = True Then
                                        OB_EV_Set(GcButtonEnd, True, True)
                                        GcButtonEnd.Focus()
                                    End If
                                    If GcButtonneNext.Visible = True Then
                                        OB_EV_Set(GcButtonneNext, True, True)
                                        GcButtonneNext.Focus()
                                    End If

                                Case 2 '電卓表示
                                    OB_EV_Set(NumberInput, True, True)
                                    OB_EV_Set(GcButtonDecide, True, True)

                                    OB_EV_Set(GcButtonCalculator, True, True)
                                    gCalculatorFlg = True
                                    電卓表示処理(True)
                                    NumberInput.Focus()
                            End Select
                        End If
                        'そろばんのアニメーション用データの生成
                        If MoveFlg(5) = True Then
                            ' Keeps playback on while frames are still being generated, so each
                            ' new frame is shown as soon as the previous frame's wait allows.
                            MoveFlg(3) = True
                            Offsets(5) += 1
                            If Offsets(5) >= Values(5) Then
                                Offsets(5) = 0
                                DadaCount(5) += 1
                                If DadaCount(5) <= alSorobanMovData.Count Then
                                    ' No sleep on a tick that builds a frame.
                                    FrameDelay = 0
                                    x = alSorobanMovData.Item(DadaCount(5) - 1)
                                    If x.Row = 0 And x.Column = 0 Then
                                        PictureMon.Image = Nothing
                                        PictureMon.Refresh()
                                    Else
                                        PictureMon.Image = Get_演習問題Himg(PictureMon, x.Column, x.Row)
                                        PictureMon.Refresh()
                                    End If

                                    ' Set_gTama runs for the earlier value first and its gTama is
                                    ' cloned into gTamaB, then it runs again for the current
                                    ' value, so both states exist before Get_Soroban演習 draws the
                                    ' frame.
                                    Set_gTama(x.BSu / 10000)
                                    gTamaB = gTama.Clone
                                    Set_gTama(x.Su / 10000)
                                    w.inimg = Get_Soroban演習(PicSorobanB, x.Su, x.Gcd, 0, 0, 0)
                                    w.inwaits = x.inwaits
                                    w.inWav = 1
                                    ' w is a structure, so the list receives a copy, and reusing w
                                    ' for the next entry leaves earlier frames unchanged.
                                    alSorobanData.Add(w)
                                Else
                                    ' All move data has been consumed; generation stops and
                                    ' playback finishes the remaining frames.
                                    Values(5) = 0
                                    MoveFlg(5) = False
                                End If
                            End If
                        End If

                        ' Sleeps the UI thread itself, since this loop runs inside Invoke.
                        Thread.Sleep(FrameDelay)
                    End While
                End Sub))
                ' Returning here means the outer loop body runs at most once.
                Return True
            End While
            Return False
        End Function, ctsAnimation.Token)
        ' The end-of-animation control setup runs once more here, whatever ended the loop,
        ' including cancellation or wEndFlg; in this pass GcButtonneNext receives False, True
        ' rather than True, True.
        AnimationMoveFlg = False
        OB_EV_Set(GcButtonneAniNext, False, False)

        If arContentsData.Count <= CurrentRow + 1 Then
            OB_EV_Set(GcButtonEnd, False, True)
            OB_EV_Set(GcButtonneNext, False, False)

        Else
            OB_EV_Set(GcButtonEnd, False, False)
            OB_EV_Set(GcButtonneNext, False, True)

        End If

        Select Case ButtonKbn
            Case 1 'ボタン表示

                If GcButtonEnd.Visible = True Then
                    OB_EV_Set(GcButtonEnd, True, True)
                    GcButtonEnd.Focus()
                End If
                If GcButtonneNext.Visible = True Then
                    OB_EV_Set(GcButtonneNext, True, True)
                    GcButtonneNext.Focus()
                End If

            Case 2 '電卓表示
                OB_EV_Set(NumberInput, True, True)
                OB_EV_Set(GcButtonDecide, True, True)


                OB_EV_Set(GcButtonCalculator, True, True)
                gCalculatorFlg = True
                電卓表示処理(True)
                NumberInput.Focus()
        End Select

        ' Cancels the token source in the case where the loop never ran.
        If Not ret Then ctsAnimation.Cancel()

    End Sub
#End Region

End Class
