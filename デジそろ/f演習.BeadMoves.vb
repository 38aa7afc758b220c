' Builds the bead-by-bead animation of a division exercise on a 15-column soroban. 割り算処理 parses
' the current row's "a/b" formula and places the dividend. For each quotient digit it then adds
' that digit to the board and subtracts the digit's products with the divisor digits. 演習そろばん処理
' turns each addition or subtraction into per-column changes with carries and borrows, 演習そろばん表示処理
' splits each column change into heaven-bead and earth-bead moves, and 演習そろばん表示処理main records each
' move as a frame. The chain shares CurrentRow, arContentsData and ResultScale, so ResultScale
' must be set before the first move is recorded.
Partial Public Class f演習
    Inherits System.Windows.Forms.Form

#Region "そろばん関係処理"

#Region "割り算"
    ''' <summary>
    ''' Expects CurrentRow to index a row of arContentsData whose ENS_Mon holds "dividend/divisor".
    ''' alSorobanMovData is rebuilt from scratch, and a closing summary frame is appended at the
    ''' end.
    ''' </summary>
    Private Sub 割り算処理(waits As Integer)

        alSorobanMovData = New ArrayList

        Dim SSu As Decimal
        Dim Su As Decimal
        Dim i As Integer
        Dim j As Integer

        Dim wS1 As String
        Dim wS2 As String
        Dim wS11 As String
        Dim wS1su As Decimal
        Dim wS2su As Decimal
        Dim String1 As String
        Dim String2 As String
        Dim String3 As Decimal
        Dim String4 As Decimal

        Dim w割数 As Decimal
        Dim w割数point As String
        Dim w割計算 As Decimal
        Dim w割数式 As Integer

        Dim w上方式 As Integer

        Dim aryM() As String

        Dim SorobanMovData As SorobanMovData

        Dim CD As ContentsData
        Dim w数式 As String
        Dim w割 As Integer

        If arContentsData.Count > CurrentRow Then
            CD = arContentsData(CurrentRow)

            w数式 = CD.ENS_Mon
        End If

        alMondai = New ArrayList

        ' A backslash in the formula limits the quotient to 1 decimal place instead of 5; an exact
        ' division (next check) uses 0. For "7/2", w割 is 5, so wS11wk = Fix(700000/2) = 350000,
        ' and the quotient digits live in the integer string wS11.
        If w数式.IndexOf("\") = -1 Then
            w割 = 5
        Else
            w割 = 1
            w数式 = Replace(w数式, "\", "")
        End If


        aryM = w数式.Split("/")
        wS1su = aryM(0)
        wS2su = aryM(1)

        If wS1su / wS2su = Fix(wS1su / wS2su) Then
            w割 = 0
        End If

        SSu = 0

        Dim wS1wk As Decimal = wS1su
        Dim wS2wkwk As Decimal = wS2su
        Dim wS11wk As Decimal
        If w割 = 0 Then
            wS11wk = Fix(wS1su / wS2su)
        Else
            wS11wk = Fix(wS1su * (10 ^ w割) / wS2su)
        End If

        wS1 = wS1wk
        wS2 = wS2wkwk
        wS11 = wS11wk


        Dim wHS1 As Decimal

        Dim wHS2Keta As Integer
        wHS2Keta = 0

        ' wHS1 keeps the dividend's ones column at 10^7 whatever its decimal places. For 1.25,
        ' wHS1 is 5, and after the scaling below the board gets 125 × 10^5; wHS2Keta counts those
        ' decimals (2).
        If wS1.IndexOf(".") = -1 Then
            wHS1 = 7
        Else
            wHS1 = 7 - (Len(wS1) - 1 - wS1.IndexOf("."))

            wHS2Keta = Len(wS1) - 1 - wS1.IndexOf(".")
        End If


        String1 = wS1su
        String2 = wS2su

        ' ResultScale is 0 when both operands are integers. Otherwise it is 201 + wHS1 + wHS2Keta
        ' plus a divisor term. A divisor of 2.5 has integer part "2", which adds 2. For a divisor
        ' below 1, only leading zeros remain after removing the significant digits: 0.25 gives
        ' "025" minus "25" = "0" and adds 1, while 0.05 leaves "00" and adds 0.
        If String1.IndexOf(".") = -1 And String2.IndexOf(".") = -1 Then

            w上方式 = 0
        Else
            w上方式 = (200 + wHS1 + wHS2Keta) + 1


            String1 = Fix(wS2su)

            If String1 = "0" Then
                String1 = wS2su
                String1 = String1.Replace(".", "")
                String3 = String1

                String2 = String3

                String1 = String1.Replace(String2, "")

                w上方式 = w上方式 + 2 - Len(String1)

            Else


                w上方式 = w上方式 + Len(String1) + 1
            End If

        End If


        ' Both operands are scaled to integers, so wS1 and wS2 hold only digits. The quotient was
        ' already taken from the unscaled values.
        If wS1.IndexOf(".") <> -1 Then
            wS1su = wS1su * 10 ^ (Len(wS1) - 1 - wS1.IndexOf("."))
            wS1wk = wS1su
            wS1 = wS1wk
        End If

        If wS2.IndexOf(".") <> -1 Then

            wS2su = wS2su * 10 ^ (Len(wS2) - 1 - wS2.IndexOf("."))
            wS2wkwk = wS2su
            wS2 = wS2wkwk
        End If


        ' Leading digits decide whether the quotient starts two columns or one left of the
        ' dividend. For 7/2, 7 > 2 × 3, so 3 goes at 10^9 with 7 at 10^7; for 84/4, 8 = 4 × 2 also leaves
        ' room, so 2 goes at 10^10. For 4/8, 4 < 8 × 5, so 5 goes at 10^8.
        Su = Mid(wS2, 1, 1)
        String4 = Mid(wS11wk, 1, 1)
        String3 = Su * String4

        Su = Mid(wS1, 1, 1)
        If Su >= String3 Then
            ' w割数式 = 1 moves every divisor product one column further left in the loop below,
            ' matching the quotient placed two columns ahead.
            w割計算 = wHS1 + Len(wS1) + 1 - Len(wS11) + 2 - 1
            w割数式 = 1

        Else
            w割計算 = wHS1 + Len(wS1) + 1 - Len(wS11) + 1 - 1
            w割数式 = 0
        End If

        ' The dividend goes straight into SSu as the starting state; only the quotient and product
        ' moves are animated.
        w割数 = wS1wk * 10 ^ (wHS1)

        SSu = SSu + w割数



        ' Every frame recorded by 演習そろばん表示処理main copies ResultScale, so it must be set before the
        ' first move.
        ResultScale = w上方式
        '指の動き
        For i = 1 To Len(wS11)
            Su = Mid(wS11, i, 1) * 10 ^ (Len(wS11) - i)
            If Su <> 0 Then
                w割数 = Su * 10 ^ (w割計算)
                Call 演習そろばん処理(Me.PicSorobanB, SSu, w割数, waits)

                SSu = SSu + w割数

                ' ''''''''''''''''''''
                '    表示計算
                ' ''''''''''''''''''''
                For j = 1 To Len(wS2)
                    ' Su is reused here as the bare quotient digit, replacing the place-valued
                    ' amount used above.
                    Su = Mid(wS11, i, 1)
                    String4 = Mid(wS2, j, 1)

                    w割数point = Su * String4

                    w割数 = Su * String4 * 10 ^ ((wHS1 + Len(wS1)) - i - j + w割数式) * -1

                    ' A zero product changes nothing, so no animation is produced for it.
                    If w割数 <> 0 Then

                        Call 演習そろばん処理(Me.PicSorobanB, SSu, w割数, waits)

                    End If

                    SSu = SSu + w割数

                Next

            End If

        Next


        ' The summary frame carries the final board value as both before and after, with Row and
        ' Column 0.
        SorobanMovData.Row = 0
        SorobanMovData.Column = 0
        SorobanMovData.BSu = SSu
        SorobanMovData.Su = SSu

        SorobanMovData.inwaits = waits / 2 ''----[2016.6.25]追加

        SorobanMovData.Gcd = ResultScale ''----[2016.6.25]追加

        SorobanMovData.Ykbn = 0 ''''----[2016.6.25]追加

        Me.alSorobanMovData.Add(SorobanMovData)

    End Sub

    ''' <summary>
    ''' Adds Su to SSu, or subtracts it when Su is negative, column by column on a 15-digit board.
    ''' Index 0 is the highest column and 14 is the ones column. Every single-column change is
    ''' handed to 演習そろばん表示処理, and iBSu is then updated so that the next change starts from the new
    ''' state.
    ''' </summary>
    Private Sub 演習そろばん処理(ByVal OBpic As PictureBox, ByVal SSu As Decimal, ByVal Su As Decimal, ByVal waits As Integer)
        Dim wSSu As String
        Dim wSu As String
        Dim i As Integer
        Dim Ssa As Integer
        Dim Sag As Integer
        Dim iSsu(14) As Integer
        Dim iSu(14) As Integer
        Dim iBSu(14) As Integer
        Dim temiBSu(14) As Integer
        Dim nim As Boolean

        nim = False

        If Su < 0 Then
            '逆
            nim = True
            Su = Su * -1
        End If


        wSSu = Format(SSu, "000000000000000")
        wSu = Format(Su, "000000000000000")

        For i = 0 To 14
            iSsu(i) = Mid(wSSu, i + 1, 1)
            iSu(i) = Mid(wSu, i + 1, 1)
            iBSu(i) = Mid(wSSu, i + 1, 1)
            temiBSu(i) = Mid(wSSu, i + 1, 1)
        Next

        For i = 0 To 14
            If iSu(i) <> 0 Then

                If nim = False Then

                    If iSsu(i) + iSu(i) < 10 Then

                        iSsu(i) = iSsu(i) + iSu(i)

                        Call 演習そろばん表示処理(OBpic, iBSu, iSsu, i, waits)

                        iBSu(i) = iSsu(i)

                    Else

                        ' Carry case, e.g. 8 + 7 leaves 5 here and then adds 1 to the column on
                        ' the left.
                        iSsu(i) = iSsu(i) + iSu(i) - 10

                        Call 演習そろばん表示処理(OBpic, iBSu, iSsu, i, waits)

                        iBSu(i) = iSsu(i)

                        ' A 9 that receives the carry becomes 0 and the carry moves on. For 199 +
                        ' 1, the ones go 9→0, the tens 9→0 and the hundreds 1→2.
                        For Sag = i To 0 Step -1

                            If iSsu(Sag - 1) + 1 < 10 Then

                                iSsu(Sag - 1) = iSsu(Sag - 1) + 1

                                Call 演習そろばん表示処理(OBpic, iBSu, iSsu, Sag - 1, waits)

                                iBSu(Sag - 1) = iSsu(Sag - 1)

                                Exit For
                            Else

                                iSsu(Sag - 1) = iSsu(Sag - 1) - 9

                                Call 演習そろばん表示処理(OBpic, iBSu, iSsu, Sag - 1, waits)

                                iBSu(Sag - 1) = iSsu(Sag - 1)

                            End If
                        Next

                    End If

                Else

                    ' Borrow case: Sag walks left to the nearest column that is not zero. That
                    ' column drops by 1, the zeros between become 9, and this column gets +10. For
                    ' 203 − 5, the hundreds go 2→1, the tens 0→9 and the ones 3−5+10 = 8.
                    If iSsu(i) - iSu(i) < 0 Then

                        Sag = i
                        Do
                            If Sag = 0 Then
                                Exit Do
                            End If
                            Sag = Sag - 1
                            If iSsu(Sag) - 1 >= 0 Then
                                Exit Do
                            End If
                        Loop


                        For ssa = Sag To i - 1
                            If iBSu(ssa) - 1 >= 0 Then
                                iSsu(ssa) = iBSu(ssa) - 1
                            Else
                                iSsu(ssa) = 9
                            End If

                            Call 演習そろばん表示処理(OBpic, iBSu, iSsu, ssa, waits)

                            iBSu(ssa) = iSsu(ssa)

                        Next


                        iSsu(i) = iSsu(i) - iSu(i) + 10

                        Call 演習そろばん表示処理(OBpic, iBSu, iSsu, i, waits)

                        iBSu(i) = iSsu(i)

                    Else


                        iSsu(i) = iSsu(i) - iSu(i)

                        Call 演習そろばん表示処理(OBpic, iBSu, iSsu, i, waits)

                        iBSu(i) = iSsu(i)

                    End If

                End If

            End If

        Next

    End Sub


    ''' <summary>
    ''' Splits one column's change from wbefore(i) to wSsu(i) into a heaven-bead move koa (+5, −5 or
    ''' 0) and an earth-bead move koc. kod and kob hold the heaven value and the earth count before
    ''' the change. Arrays passed ByVal still share elements, so writing wbefore(i) also updates the
    ''' caller's iBSu.
    ''' </summary>
    Private Sub 演習そろばん表示処理(ByVal OBpic As PictureBox, ByVal wbefore() As Integer, ByVal wSsu() As Integer, ByVal i As Integer, ByVal waits As Integer)


        Dim koa As Integer
        Dim kob As Integer
        Dim koc As Integer
        Dim kod As Integer
        Dim ssa As Integer
        Dim wbeforeIto(14) As Integer

        If wbefore(i) < 5 Then
            '上段

            kod = 0
            kob = wbefore(i)

            If wSsu(i) >= 5 Then

                koa = 5

                koc = (wSsu(i) - 5) - wbefore(i)
            Else
                koa = 0

                koc = wSsu(i) - wbefore(i)
            End If

        Else
            '下段

            kod = 5
            kob = wbefore(i) - 5

            If wSsu(i) < 5 Then

                koa = -5

                koc = (wSsu(i) - wbefore(i)) + 5
            Else
                koa = 0

                koc = wSsu(i) - wbefore(i)
            End If

        End If

        ' wbeforeIto snapshots the whole board as the "before" image of each sub-move. It is
        ' refreshed after every step, so a second sub-move starts from the intermediate state.
        For ssa = 0 To wbefore.Count() - 1
            wbeforeIto(ssa) = wbefore(ssa)
        Next

        ' When only the heaven bead moves, code 3 is lowering it (+5) and code 4 is raising it.
        ' Either way, wYsu is the heaven value afterwards (koa + kod).
        If koc = 0 Then

            If koa > 0 Then
                wbefore(i) = wbefore(i) + koa

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, koa + kod, wbeforeIto, kod)

                wbeforeIto(i) = wbefore(i)

            Else

                wbefore(i) = wbefore(i) + koa

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, koa + kod, wbeforeIto, kod)

                wbeforeIto(i) = wbefore(i)

            End If

        ElseIf koc > 0 Then

            ' Earth beads only: code 1 is up and code 2 is down, and wYsu is the earth count
            ' afterwards (koc + kob).
            If koa = 0 Then

                wbefore(i) = wbefore(i) + koc

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)


            ElseIf koa > 0 Then

                wbefore(i) = wbefore(i) + koc + koa

                ' Heaven down and earth up happen in one step, e.g. 2→7. The new digit itself is
                ' passed as the move code.
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, wbefore(i), i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)

            Else

                ' Heaven raised with earth up, e.g. 7→3: koc = 1, so the earth beads go first
                ' (7→8), then the heaven bead (8→3).
                wbefore(i) = wbefore(i) + koc

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)


                wbefore(i) = wbefore(i) + koa

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, koa + kod, wbeforeIto, kod)

                wbeforeIto(i) = wbefore(i)

            End If
        ElseIf koc < 0 Then

            If koa = 0 Then

                wbefore(i) = wbefore(i) + koc

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)


            ElseIf koa > 0 Then

                ' Heaven lowered with earth down, e.g. 4→5: the heaven bead goes first (4→9), then
                ' the earth beads (9→5).
                wbefore(i) = wbefore(i) + koa

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, koa + kod, wbeforeIto, kod)

                wbeforeIto(i) = wbefore(i)


                wbefore(i) = wbefore(i) + koc

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)

            Else

                ' Heaven raised with earth down, e.g. 9→3: the earth beads go first (9→8), then
                ' the heaven bead (8→3).
                wbefore(i) = wbefore(i) + koc

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, koc + kob, wbeforeIto, kob)

                wbeforeIto(i) = wbefore(i)


                wbefore(i) = wbefore(i) + koa

                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, koa + kod, wbeforeIto, kod)

                wbeforeIto(i) = wbefore(i)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Packs the after board (wSu) and the before board (wBsu) into 15-digit numbers. For example,
    ''' digits 0…0,3,5 give 35.
    ''' </summary>
    Private Sub 演習そろばん表示処理main(ByVal OBpic As PictureBox, ByVal wSu() As Integer, ByVal waits As Integer, ByVal wYkbn As Integer, ByVal wYi As Integer, ByVal wYsu As Integer, ByVal wBsu() As Integer, ByVal wBYsu As Integer)

        Dim i As Integer

        Dim wmovlen As Decimal
        wmovlen = 0
        For i = 0 To 14
            wmovlen = (wmovlen * 10) + wSu(i)
        Next

        Dim wBlen As Decimal
        wBlen = 0
        For i = 0 To 14
            wBlen = (wBlen * 10) + wBsu(i)
        Next

        Dim SorobanData As Sorobankey
        Dim CD As ContentsData
        Dim SorobanMovData As SorobanMovData
        If arContentsData.Count > CurrentRow Then

            CD = arContentsData(CurrentRow)

            ' Row kinds 3, 6 and 7 record only data frames, with GroupIndex and ItemIndex, for
            ' later playback. All other kinds render images immediately.
            Select Case CD.ENS_Kbn
                Case 3, 6, 7

                    SorobanMovData.Row = GroupIndex
                    SorobanMovData.Column = ItemIndex
                    SorobanMovData.BSu = wBlen
                    SorobanMovData.Su = wmovlen

                    SorobanMovData.inwaits = waits / 2 ''----[2016.6.25]追加

                    SorobanMovData.Gcd = ResultScale ''----[2016.6.25]追加

                    SorobanMovData.Ykbn = 0 ''''----[2016.6.25]追加

                    alSorobanMovData.Add(SorobanMovData)

                Case Else


                    ' The before board is loaded and cloned into gTamaB before gTama is loaded
                    ' with the after board. Both are passed to Set_gTama divided by 10000.
                    Call Set_gTama(wBlen / 10000)
                    gTamaB = gTama.Clone

                    Call Set_gTama(wmovlen / 10000) ''''----[2016.5.13]変更

                    ' Two images are stored, each shown for half of waits. The before image uses
                    ' code wYkbn + 10 and inWav 0, and the after image uses wYkbn and inWav 1.
                    SorobanData.inimg = Get_Soroban演習(OBpic, wBlen, 0, wYkbn + 10, wYi, wYsu)

                    SorobanData.inwaits = waits / 2 ''----[2016.6.25]追加

                    SorobanData.inWav = 0 ''----[2016.6.25]追加
                    alSorobanData.Add(SorobanData)

                    SorobanData.inimg = Get_Soroban演習(OBpic, wmovlen, 0, wYkbn, wYi, wYsu)

                    SorobanData.inwaits = waits / 2 ''----[2016.6.25]追加

                    SorobanData.inWav = 1 ''----[2016.6.25]追加
                    alSorobanData.Add(SorobanData)
            End Select

        End If

    End Sub


#End Region


#End Region

End Class
