' Drives the animations on this form's abacus practice screen. One routine works a fixed long
' division twice. First it does plain digit arithmetic and reports the quotient. Then it replays
' the division as bead moves passed to 演習そろばん処理, while wSoroPos tracks the value on the board. The
' asynchronous playback routine records a marker for each problem in alMondai, hands the problem's
' value to 演習そろばん処理, and replays the recorded steps on the UI thread, timed by tick counters and
' paused by wStop. Shared form state such as gTama, gTamaB, the message globals and ctsAnimation
' links these routines with the menu and dialog forms.
Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

#Region "割り算処理"
    ''' <summary>
    ''' The Su1 and Su2 arguments are replaced at once, so every call divides 121401 by 123; waits
    ''' is only passed through to 演習そろばん処理.
    ''' </summary>
    Private Sub 割り算処理(ByVal Su1 As Decimal, ByVal Su2 As Decimal, ByVal waits As Integer)
        '  割る数の設定
        Su1 = 121401
        Su2 = 123
        ' 変数定義
        Dim i, j, k, hantei, Katachi, Katachilen, wSu1Len, wSq0 As Integer
        ' The operands are also kept as digit strings so Len and Mid can read digit counts and
        ' single digits; VB converts between these strings and Decimal implicitly.
        Dim wSu1, wSu2, wSu1wk, wSu2wk, wShotisu As String
        Dim wSoroPos, wCalcSu, wCalcSu1, wCalcSu2, warukazu1, wSu2mae As Decimal
        ' 初期設定
        Dim Sq0 As Integer = 0

        wSu1 = Su1
        wSu2 = Su2
        ' 初期位置の設定
        Sq0 = 2 '初期表示位置
        ' With Sq0 = 2, Katachi is 2*3+1 = 7, the power of ten by which numbers are shifted before
        ' they are placed on the abacus.
        Katachi = Sq0 * 3 + 1    '桁ちんが3の時　13
        Dim oki As Integer
        Dim Tisu, waru As Integer
        Dim wSu1dv As String
        Tisu = 0
        wSq0 = 0
        ' Each pass fixes one quotient digit: a trial value is built from the leading part of the
        ' remainder and lowered until the divisor times it fits. For 121401/123 the passes give
        ' 900, then 80, then 7, so Tisu ends at 987 with remainder 0, and the loop stops when
        ' Fix(remainder/123) is 0.
        Do Until Fix(wSu1 / Su2) = 0

            Dim SuLen = Len(wSu2)
            For i = 1 To SuLen
                If i = 1 Then
                    ' For the first divisor digit, the remainder's leading digit at its place
                    ' value (121401 gives 100000) divided by that digit at its place value (1*100)
                    ' gives the first trial, here 1000.
                    warukazu1 = Fix(wSu1 / (10 ^ (Len(wSu1) - 1))) * (10 ^ (Len(wSu1) - 1))
                    wCalcSu2 = Mid(wSu2, i, 1) * (10 ^ (Len(wSu2) - i))
                    oki = warukazu1 / wCalcSu2
                    wSu1 = wSu1 - warukazu1
                Else
                    warukazu1 = Fix(wSu1 / (10 ^ (Len(wSu1) - 1))) * (10 ^ (Len(wSu1) - 1))
                    wCalcSu2 = Mid(wSu2, i, 1) * (10 ^ (Len(wSu2) - i))
                    wCalcSu1 = oki * wCalcSu2
                    ' If the remainder cannot absorb oki times this divisor digit, the trial is
                    ' too large. It is lowered by one unit of the current quotient place,
                    ' 10^(2-wSq0) for a three-digit divisor. That unit times each earlier divisor
                    ' digit is added back, and i steps back so the digit is retried. Example: 1401
                    ' < 1000*3, so oki drops to 900 and 100*100 + 100*20 restores the remainder to
                    ' 13401 before 2700 is taken.
                    If wSu1 >= wCalcSu1 Then
                        wSu1 = wSu1 - wCalcSu1
                    Else
                        For k = 1 To i - 1
                            If k = 1 Then
                                warukazu1 = 1 * (10 ^ (Len(wSu2) - 1 - wSq0))
                                oki = oki - warukazu1
                            End If
                            wCalcSu2 = Mid(wSu2, k, 1) * 10 ^ (Len(wSu2) - k)
                            wSu1 = wSu1 + (warukazu1 * wCalcSu2)
                        Next
                        i = i - 1
                    End If
                End If
            Next
            ' wSq0 counts finished quotient digits, which moves the correction unit one place
            ' lower on the next pass.
            wSq0 = wSq0 + 1
            '   商の設定
            Tisu = Tisu + oki
        Loop
        MsgBox(Tisu)
        ' Sq0 now becomes the board column for quotient digits; with the remainder "0" left here
        ' it is 7+1+2-3 = 7.
        Sq0 = Katachi + Len(wSu1) + 2 - Len(wSu2)
        ' 問題表示
        Dim wSu1i, wSu2i As Decimal
        Dim iw, shoiti, wShoiti As Integer
        wSoroPos = 0
        ' The dividend is set on the board shifted by Katachi places, and wSoroPos starts from it
        ' so later calls can pass the current board as their base.
        wCalcSu1 = Su1 * (10 ^ Katachi)
        演習そろばん処理(PicSoroban, (0 * (10 ^ Katachi)), wCalcSu1, waits)
        wSoroPos = wSoroPos + wCalcSu1

        ' 初期化
        i = 0
        wShoiti = 0

        ' 計算処理

        Do
            i = i + 1
            ' 仮の商を求める
            j = 0
            ' Su1 is reduced as divisor products are removed, so reaching zero ends the bead
            ' passes.
            If Su1 = 0 Then Exit Do
            ' Reads ever longer prefixes of wSu1 until one divided by the divisor's first digit is
            ' nonzero; that quotient is the trial digit oki, and j is the prefix length used to
            ' align the later moves.
            Do
                j = j + 1
                wSu1i = Mid(wSu1, 1, j)
                wSu2i = Mid(wSu2, 1, 1)
                hantei = Fix(wSu1i / wSu2i)
                oki = hantei
                If hantei <> 0 Then
                    wShoiti = wShoiti + hantei * 10 ^ (Len(wSu1) - Len(wSu2) + j)
                    Exit Do
                End If
            Loop
            ' The trial digit is added to the board at the 10^Sq0 column before the divisor
            ' products are subtracted.
            wCalcSu1 = oki * (10 ^ (Sq0))
            演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)

            wSoroPos = wSoroPos + wCalcSu1

            ' Each divisor digit is checked against the trial. When the remainder prefix divided
            ' by that digit differs from oki, the trial is reduced and one unit is taken back off
            ' the quotient column. The previous divisor digit is restored to the board and to Su1,
            ' and w is decremented so the digit is retried.
            For w = 1 To Len(wSu2)
                If Len(wSu1) >= j Then
                    wSu1i = Mid(wSu1, 1, j)
                Else
                    wSu1i = Mid(wSu1, 1, Len(wSu1))
                End If
                wSu2i = Mid(wSu2, w, 1)
                hantei = Fix(wSu1i / wSu2i)
                If oki <> hantei Then
                    oki = oki - 1
                    wCalcSu1 = (10 ^ (Sq0 - j + 1)) * 1 * -1
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1

                    wSu2mae = Mid(wSu2, w - 1, 1)
                    wCalcSu1 = wSu2mae * (10 ^ (Katachi + j - 1))
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1

                    Su1 = Su1 + (wSu2mae * (10 ^ (j - 1)))
                    wSu1 = Su1
                    w = w - 1

                Else
                    ' Otherwise oki times this divisor digit is subtracted, shifted by Katachi on
                    ' the board and aligned by j, w and the remainder's length in Su1; wSu1 is
                    ' refreshed so the next prefix reads the new remainder.
                    wCalcSu1 = oki * wSu2i * -1 * (10 ^ (Katachi + j - w + Len(wSu1) - 1))
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1

                    Su1 = Su1 + (oki * wSu2i * -1 * (10 ^ (j - w + Len(wSu1) - 1)))
                    wSu1 = Su1
                End If
            Next

        Loop
        k = 0

        ' 計算処理

        Do
            k = k + 1
            ' 仮の商を求める
            j = 0
            If Su1 = 0 Then Exit Do
            Do
                j = j + 1
                wSu1i = Mid(wSu1, 1, j)
                wSu2i = Mid(wSu2, 1, 1)
                hantei = Fix(wSu1i / wSu2i)
                oki = hantei
                If hantei <> 0 Then Exit Do
            Loop
            wCalcSu1 = oki * (10 ^ (Sq0))
            演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)

            wSoroPos = wSoroPos + wCalcSu1

            For w = 1 To Len(wSu2)
                If Len(wSu1) >= j Then
                    wSu1i = Mid(wSu1, 1, j)
                Else
                    wSu1i = Mid(wSu1, 1, Len(wSu1))
                End If
                wSu2i = Mid(wSu2, w, 1)
                hantei = Fix(wSu1i / wSu2i)
                If oki <> hantei Then
                    oki = oki - 1
                    wCalcSu1 = (10 ^ (Sq0 - j + 1)) * 1 * -1
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1


                    wSu2mae = Mid(wSu2, w - 1, 1)
                    wCalcSu1 = wSu2mae * (10 ^ (Katachi + j - 1))
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1

                    Su1 = Su1 + (wSu2mae * (10 ^ (j - 1)))
                    wSu1 = Su1
                    w = w - 1

                Else
                    wCalcSu1 = oki * wSu2i * -1 * (10 ^ (Katachi + j - w + Len(wSu1) - 1))
                    演習そろばん処理(PicSoroban, wSoroPos, wCalcSu1, waits)
                    wSoroPos = wSoroPos + wCalcSu1
                    Su1 = Su1 + (oki * wSu2i * -1 * (10 ^ (j - w + Len(wSu1) - 1)))
                    wSu1 = Su1
                End If
            Next

        Loop

        ' Draws the final board, then rebuilds the bead state from wSoroPos/10000 and copies it
        ' into gTamaB before redrawing, so both bead arrays match the finished division.
        PicSoroban.Image = Get_Soroban演習(PicSoroban, wSoroPos, 0, 0, 0, 0)
        PicSoroban.Refresh()

        Call mSoroban.Set_gTama(wSoroPos / 10000)
        gTamaB = gTama.Clone

        PicSoroban.Image = Get_Soroban演習(PicSoroban, wSoroPos, 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub
#End Region

    ''' <summary>
    ''' Asks for confirmation through the shared fMsgbox dialog, which reads the gMsg globals and
    ''' returns the choice in gMsgFlg: 1 opens the menu and closes this form, 0 leaves the screen as
    ''' it is.
    ''' </summary>
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        Call fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
            Case 1
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub GcShapeButton1_Click(sender As Object, e As EventArgs) Handles GcShapeButton1.Click

    End Sub


    Private Sub NumberInput_ValueChanged(sender As Object, e As EventArgs) Handles NumberInput.ValueChanged

    End Sub

    ''' <summary>
    ''' Resets the step list, the cancellation source and the pause flag, then runs one loop
    ''' marshalled onto the UI thread with Invoke; Task.Run only hosts that call, so the await
    ''' resumes after the loop returns.
    ''' </summary>
    Private Async Sub AnimationMove()
        Dim accumulated As Decimal = 0
        Dim moveCursor As Integer = 0
        Dim mondaiIndex As Integer = 0
        Dim currentProblem As Problem
        Dim movData As SorobanMovData
        alSorobanMovData = New ArrayList
        ctsAnimation = New Threading.CancellationTokenSource
        wStop = False
        _queueMoves = True

        Dim completed As Boolean = Await Task.Run(
            Function()
                ' Slot 0 paces problem queueing in loop iterations. Slot 3 paces playback in
                ' roughly milliseconds, since each iteration adds 10 and sleeps 10 ms.
                ' thresholds(3) starts at 0, so the first step plays at once.
                Dim tickers(5) As Integer
                Dim thresholds(5) As Integer
                Dim sleepMs As Integer
                thresholds(0) = 0
                If ctsAnimation.Token.IsCancellationRequested Then
                    Return False
                Else
                    Invoke(New Action(
                        Sub()
                            Do
                                ' DoEvents keeps the form painting and handling clicks, such as
                                ' those that set wStop, while this loop holds the UI thread.
                                Application.DoEvents()
                                tickers(0) += 1
                                ' Once reached, the threshold is raised to 10000 iterations, so
                                ' the next problem is queued after that many iterations or as soon
                                ' as a kind 1 step resets it to 0. Each problem adds a marker
                                ' record, then its value and the running total, scaled by 10^7, go
                                ' to 演習そろばん処理; when alMondai is exhausted, queueing stops.
                                If _queueMoves And tickers(0) >= thresholds(0) Then
                                    thresholds(0) = 10000
                                    tickers(0) = 0
                                    If gMonLv < 11 Then
                                        mondaiIndex += 1
                                        If mondaiIndex <= alMondai.Count Then
                                            currentProblem = CType(alMondai(mondaiIndex - 1), Problem)
                                            movData.ActionKind = 1
                                            movData.Index = mondaiIndex
                                            alSorobanMovData.Add(movData)
                                            演習そろばん処理(PicSoroban, accumulated * 10 ^ 7, currentProblem.mondai * 10 ^ 7, 1000)
                                            accumulated = accumulated + currentProblem.mondai
                                        Else
                                            _queueMoves = False
                                        End If
                                    End If
                                End If
                                sleepMs = 10
                                ' While paused, tickers(3) stops advancing, so playback holds on
                                ' the current step.
                                If Not wStop Then
                                    tickers(3) += 10
                                End If
                                ' While problems are still being queued and the cursor has caught
                                ' up with the list, the playback clock is held at zero, so a newly
                                ' added step waits out the current threshold.
                                If _queueMoves And alSorobanMovData.Count <= moveCursor Then
                                    tickers(3) = 0
                                Else
                                    If tickers(3) >= thresholds(3) Then
                                        tickers(3) = 0
                                        ' Returning from the lambda is the only way out of the Do
                                        ' loop; it happens once every recorded step has played and
                                        ' queueing has ended.
                                        If alSorobanMovData.Count <= moveCursor Then Return
                                        movData = CType(alSorobanMovData(moveCursor), SorobanMovData)
                                        moveCursor += 1
                                        ' Kind 1 highlights problem Index and lets the next
                                        ' problem queue at once. Kind 2 loads the bead state for
                                        ' BaseSum into gTamaB, sets gTama to Sum and draws from
                                        ' BaseSum. Kind 3 plays the bead sound and draws Sum. Each
                                        ' kind sets wwait as the delay before the next step.
                                        Select Case movData.ActionKind
                                            Case 1
                                                wkMimg = Get_演習問題img(PictureMon)
                                                PictureMon.Image = Get_演習問題Himg(PictureMon, movData.Index)
                                                PictureMon.Refresh()
                                                thresholds(3) = movData.wwait
                                                thresholds(0) = 0
                                            Case 2
                                                mSoroban.Set_gTama(movData.BaseSum / 10000)
                                                gTamaB = gTama.Clone
                                                mSoroban.Set_gTama(movData.Sum / 10000)
                                                PicSoroban.Image = Get_Soroban演習(PicSoroban, movData.BaseSum, 0, movData.UpperKind, movData.UpperIndex, movData.UpperSum)
                                                PicSoroban.Refresh()
                                                thresholds(3) = movData.wwait
                                            Case 3
                                                PlaySound(My.Resources._1_珠を弾く)
                                                PicSoroban.Image = Get_Soroban演習(PicSoroban, movData.Sum, 0, movData.UpperKind, movData.UpperIndex, movData.UpperSum)
                                                PicSoroban.Refresh()
                                                thresholds(3) = movData.wwait
                                        End Select
                                    End If
                                End If
                                Threading.Thread.Sleep(sleepMs)
                            Loop
                        End Sub))
                    Return True
                End If
            End Function, ctsAnimation.Token)

        ' After playback the problem highlight is cleared and the display switches to mode 6; the
        ' token is cancelled only when the worker returned False.
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
        PictureMon.Refresh()
        _displayMode = 6
        表示処理()
        If Not completed Then ctsAnimation.Cancel()
    End Sub

    ''' <summary>
    ''' One recorded playback step read by AnimationMove. Sum and BaseSum are numeric strings
    ''' divided by 10000 before they go to Set_gTama, and wwait is the delay in playback ticks.
    ''' </summary>
    Private Structure SorobanMovData
        Public ActionKind As Integer
        Public Index As Integer
        Public Sum As String
        Public BaseSum As String
        Public Gcd As Integer
        Public UpperKind As Integer
        Public UpperIndex As Integer
        Public UpperSum As Integer
        Public wwait As Integer
        Public AudioCue As Integer
    End Structure

    Private Structure ControlLayout
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

    ''' <summary>
    ''' A queued problem; mondai holds its value as text, converted to a number when it is scaled
    ''' and added to the running total.
    ''' </summary>
    Private Structure Problem
        Public mondai As String
    End Structure

    Private Structure moniti
        Public mondai As String
    End Structure
End Class
