' Builds the exercise screen for the content row at mSoroban.CurrentRow and queues the soroban
' animation for it. 画面表示処理 reads that row from arContentsData, fills the title and message labels,
' draws start images into alSorobanData and wImg, resets the DadaCount and MoveFlg arrays, sets
' which controls are active, and calls AnimationMove last. For worked problems it hands off to
' 見取り算処理 (a comma-separated addition list) or 掛け算処理 (an "a*b" multiplication). Both split the
' problem into single moves and pass each one to 演習そろばん処理 along with the running soroban total.
' Whole numbers are placed on the soroban multiplied by 10^7, as in the addition-problem and 見取り算
' paths.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Buttons

Partial Public Class f演習
    Inherits System.Windows.Forms.Form

#Region "画面表示処理"
    ''' <summary>
    ''' Sets up the screen according to the row's ENS_Kbn kind. Kinds 0 to 7 rebuild the queued
    ''' images and flags and end with AnimationMove, while 11/21 and 12/13 open another form and
    ''' close this one.
    ''' </summary>
    Private Sub 画面表示処理()
        Dim ContentsKey As mデジそろ.ContentsData

        Dim str1() As String
        Dim sKey As Sorobankey
        Dim i As Integer
        Dim wFont1 As Font
        Dim Wwidth As Decimal

        ' When CurrentRow is past the last content row, the method returns at once and the screen
        ' keeps its previous state.
        If mデジそろ.arContentsData.Count > mSoroban.CurrentRow Then
            ContentsKey = CType(mデジそろ.arContentsData.Item(mSoroban.CurrentRow), mデジそろ.ContentsData)
        Else
            Exit Sub
        End If

        ' A fresh list is started so that images queued for the previous row are not replayed.
        alSorobanData = New ArrayList()
        MendFlg = False
        ' ENS_R holds up to four message lines separated by LF. Lines beyond the fourth are
        ' ignored by the label loops below.
        str1 = ContentsKey.ENS_R.Split(vbLf)

        GcLabelTitle.Text = ContentsKey.ENS_Title
        ' A title longer than 22 characters gets a pixel font no larger than the label width
        ' divided by (length + 1). For example, a 440-wide label with a 23-character title gives
        ' Fix(440/24) = 18, so a size-24 font is replaced by an 18-pixel one. The font is only
        ' shrunk here, never enlarged.
        If Len(GcLabelTitle.Text) > 22 Then
            wFont1 = GcLabelTitle.Font
            Wwidth = Fix(GcLabelTitle.Size.Width / (Len(GcLabelTitle.Text) + 1))
            If wFont1.Size > Wwidth Then
                GcLabelTitle.Font = New Font(wFont1.Name, Wwidth, wFont1.Style, GraphicsUnit.Pixel)
            End If
        End If
        GcLabelTitle.Refresh()
        Select Case ContentsKey.ENS_Kbn
            Case 0, 2, 4    '' 0:説明、2:読みたし、4:計算機能付き
                ' Text is blanked on all four labels, and each message line is stored in Tag
                ' instead.
                LabelMsg1.Text = ""
                LabelMsg1.Tag = ""
                LabelMsg2.Text = ""
                LabelMsg2.Tag = ""
                LabelMsg3.Text = ""
                LabelMsg3.Tag = ""
                LabelMsg4.Text = ""
                LabelMsg4.Tag = ""
                For i = 0 To str1.Length - 1
                    Select Case i
                        Case 0 : LabelMsg1.Tag = str1(0)
                        Case 1 : LabelMsg2.Tag = str1(1)
                        Case 2 : LabelMsg3.Tag = str1(2)
                        Case 3 : LabelMsg4.Tag = str1(3)
                    End Select
                Next

                ' Set_gTama(0) resets the bead state and gTamaB keeps a copy before a start image
                ' is drawn. The same pair precedes each Get_Soroban演習 call below that needs a
                ' known starting state.
                Set_gTama(0)
                gTamaB = gTama.Clone
                ' Kind 2 draws the soroban with value 0, while kinds 0 and 4 draw ENS_Soroban with
                ' the ENS_SGcd setting. In every case the image becomes the first, zero-wait entry
                ' in alSorobanData.
                If ContentsKey.ENS_Kbn = 0 Then
                    PicSorobanB.Image = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_SGcd, 0, 0, 0)
                    PicSorobanB.Refresh()
                    sKey.inimg = PicSorobanB.Image
                    sKey.inwaits = 0
                    sKey.inWav = 0
                    alSorobanData.Add(sKey)
                ElseIf ContentsKey.ENS_Kbn = 2 Then
                    PicSorobanB.Image = Get_Soroban演習(PicSorobanB, 0, 0, 0, 0, 0)
                    PicSorobanB.Refresh()
                    sKey.inimg = PicSorobanB.Image
                    sKey.inwaits = 0
                    sKey.inWav = 0
                    alSorobanData.Add(sKey)
                ElseIf ContentsKey.ENS_Kbn = 4 Then
                    PicSorobanB.Image = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_SGcd, 0, 0, 0)
                    PicSorobanB.Refresh()
                    sKey.inimg = PicSorobanB.Image
                    sKey.inwaits = 0
                    sKey.inWav = 0
                    alSorobanData.Add(sKey)
                End If
                ' Counters and move flags are reset before the branches below add extra steps.
                ' Flags 1 and 2 start on, 3 to 5 start off, and AnimationMove runs only after all
                ' of them are set.
                DadaCount(1) = 0
                DadaCount(2) = 0
                DadaCount(3) = 0
                DadaCount(4) = 0
                DadaCount(5) = 0
                MoveFlg(1) = True
                MoveFlg(2) = True
                MoveFlg(3) = False
                MoveFlg(4) = False
                MoveFlg(5) = False

                OB_EV_Set(GcButtonAgainL, False, False)

                ' With ENS_Gcd = 0 and a nonzero ENS_Css, a bead move from ENS_Soroban by
                ' ENS_CSoroban is animated. A nonzero ENS_Gcd draws images with that setting
                ' instead.
                If ContentsKey.ENS_Gcd = 0 Then
                    If ContentsKey.ENS_Css <> 0 Then
                        If ContentsKey.ENS_Kbn = 0 Then
                            演習そろばん処理(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_CSoroban, ContentsKey.ENS_Css)
                            ' For kind 0, the bead state becomes ENS_Soroban plus ENS_CSoroban /
                            ' 10000. When ENS_Hkbn is 0, an image of ENS_Soroban + ENS_CSoroban is
                            ' also queued as a zero-wait entry.
                            Set_gTama(ContentsKey.ENS_Soroban + (ContentsKey.ENS_CSoroban / 10000))
                            gTamaB = gTama.Clone
                            If ContentsKey.ENS_Hkbn = 0 Then
                                sKey.inimg = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban + ContentsKey.ENS_CSoroban, 0, 0, 0, 0)
                                sKey.inwaits = 0
                                sKey.inWav = 0
                                alSorobanData.Add(sKey)
                            End If

                        ElseIf ContentsKey.ENS_Kbn = 2 Then
                            '' 読みたし時は処理なし
                        End If
                        MoveFlg(3) = True
                        If ContentsKey.ENS_Repeat = 1 Then
                            OB_EV_Set(GcButtonAgainL, False, True)
                        End If
                    End If
                Else
                    ' A setting above 100 produces one more queued image and turns on MoveFlg(3).
                    ' Otherwise, two images (without and with the setting) go into wImg(0) and
                    ' wImg(1), and MoveFlg(4) is turned on instead.
                    If ContentsKey.ENS_Gcd > 100 Then
                        sKey.inimg = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_Gcd, 0, 0, 0)
                        sKey.inwaits = 0
                        sKey.inWav = 0
                        alSorobanData.Add(sKey)
                        MoveFlg(3) = True
                    Else
                        Set_gTama(0)
                        gTamaB = gTama.Clone
                        wImg(0) = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, 0, 0, 0, 0)
                        Set_gTama(0)
                        gTamaB = gTama.Clone
                        wImg(1) = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_Gcd, 0, 0, 0)
                        MoveFlg(4) = True
                    End If
                End If
                ' Kinds 0, 2 and 4 take no answer, so number entry, the decide button and the
                ' calculator stay off. ButtonKbn is 1 here, compared with 2 in the
                ' addition-problem kind.
                OB_EV_Set(NumberInput, False, False)
                OB_EV_Set(GcButtonDecide, False, False)
                OB_EV_Set(PicCharacter, True, True)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)

                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                ButtonKbn = 1
                OB_EV_Set(GcButtonEnd, False, False)
                OB_EV_Set(GcButtonneNext, False, False)
                OB_EV_Set(GcButtonneAniNext, True, True)
                AnimationMove()

            Case 1  '' 総合
                LabelMsg1.Text = ""
                LabelMsg1.Tag = ""
                LabelMsg2.Text = ""
                LabelMsg2.Tag = ""
                LabelMsg3.Text = ""
                LabelMsg3.Tag = ""
                LabelMsg4.Text = ""
                LabelMsg4.Tag = ""
                ' Kind 1 puts the whole ENS_R text, line feeds included, into LabelMsg1.Tag
                ' instead of spreading it over four labels. Its start image waits 1000.
                LabelMsg1.Tag = ContentsKey.ENS_R

                Set_gTama(0)
                gTamaB = gTama.Clone
                sKey.inimg = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, 0, 0, 0, 0)
                sKey.inwaits = 1000
                sKey.inWav = 0
                alSorobanData.Add(sKey)
                DadaCount(1) = 0
                DadaCount(2) = 0
                DadaCount(3) = 0
                DadaCount(4) = 0
                DadaCount(5) = 0
                MoveFlg(1) = True
                MoveFlg(2) = True
                MoveFlg(3) = False
                MoveFlg(4) = False
                MoveFlg(5) = False

                If ContentsKey.ENS_Gcd = 0 Then
                    ' In this kind, MoveFlg(3) stays False even when a bead move is animated,
                    ' unlike kinds 0 and 5.
                    If ContentsKey.ENS_Css <> 0 Then
                        演習そろばん処理(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_CSoroban, ContentsKey.ENS_Css)
                        MoveFlg(3) = False
                    End If
                Else
                End If
                OB_EV_Set(NumberInput, False, False)
                OB_EV_Set(GcButtonDecide, False, False)
                OB_EV_Set(PicCharacter, True, True)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                ButtonKbn = 1
                OB_EV_Set(GcButtonEnd, False, False)
                OB_EV_Set(GcButtonneNext, False, False)
                OB_EV_Set(GcButtonneAniNext, True, True)
                AnimationMove()
            Case 3, 6, 7      '' 3:見取り算、6:掛け算、7:割り算
                ' For 見取り算, the problem is generated and a blank soroban is shown before the start
                ' image with ENS_Soroban is drawn.
                If ContentsKey.ENS_Kbn = 3 Then
                    問題作成()
                    PicSorobanB.Image = Get_Soroban演習(PicSorobanB, 0, 0, 0, 0, 0)
                    PicSorobanB.Refresh()
                End If
                LabelMsg1.Text = ""
                LabelMsg1.Tag = ""
                LabelMsg2.Text = ""
                LabelMsg2.Tag = ""
                LabelMsg3.Text = ""
                LabelMsg3.Tag = ""
                LabelMsg4.Text = ""
                LabelMsg4.Tag = ""
                For i = 0 To str1.Length - 1
                    Select Case i
                        Case 0 : LabelMsg1.Tag = str1(0)
                        Case 1 : LabelMsg2.Tag = str1(1)
                        Case 2 : LabelMsg3.Tag = str1(2)
                        Case 3 : LabelMsg4.Tag = str1(3)
                    End Select
                Next

                Set_gTama(0)
                gTamaB = gTama.Clone

                PicSorobanB.Image = Get_Soroban演習(PicSorobanB, ContentsKey.ENS_Soroban, ContentsKey.ENS_SGcd, 0, 0, 0)
                PicSorobanB.Refresh()
                sKey.inimg = PicSorobanB.Image
                sKey.inwaits = 1000
                sKey.inWav = 0
                alSorobanData.Add(sKey)
                DadaCount(1) = 0
                DadaCount(2) = 0
                DadaCount(3) = 0
                DadaCount(4) = 0
                DadaCount(5) = 0
                MoveFlg(1) = True
                MoveFlg(2) = True
                MoveFlg(3) = False
                MoveFlg(4) = False
                MoveFlg(5) = False

                OB_EV_Set(GcButtonAgainL, False, False)

                ' The worked steps are generated with a wait of 1000 for 見取り算 and 500 for
                ' multiplication and division. MoveFlg(5) then marks them for AnimationMove.
                If ContentsKey.ENS_Kbn = 3 Then
                    見取り算処理(1000)
                ElseIf ContentsKey.ENS_Kbn = 6 Then     '' 掛け算
                    掛け算処理(500)
                ElseIf ContentsKey.ENS_Kbn = 7 Then     '' 割り算
                    割り算処理(500)
                End If
                MoveFlg(5) = True
                If ContentsKey.ENS_Repeat = 1 Then
                    OB_EV_Set(GcButtonAgainL, False, True)
                End If

                OB_EV_Set(NumberInput, False, False)
                OB_EV_Set(GcButtonDecide, False, False)
                OB_EV_Set(PicCharacter, True, True)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                ButtonKbn = 1
                OB_EV_Set(GcButtonEnd, False, False)
                OB_EV_Set(GcButtonneNext, False, False)
                OB_EV_Set(GcButtonneAniNext, True, True)
                AnimationMove()

            Case 5  '' 足し算問題
                ' ENS_Mon codes 2/4, 7/9, 99 and 999 pick a number from a range through GetRandom,
                ' passing the previous MonValue. The picked number is multiplied by 10^7, so 37
                ' becomes 370,000,000. Any other code uses ENS_Mon and ENS_Soroban exactly as
                ' stored.
                Select Case ContentsKey.ENS_Mon
                    Case 2, 4         '' 1～3の一の位
                        MonValue = GetRandom(MonValue, 1, 4)
                        wkMonSoroban = MonValue * 10000000.0
                    Case 7, 9         '' 5～9の一の位
                        MonValue = GetRandom(MonValue, 5, 9)
                        wkMonSoroban = MonValue * 10000000.0
                    Case 99         '' 10～99
                        MonValue = GetRandom(MonValue, 10, 99)
                        wkMonSoroban = MonValue * 10000000.0
                    Case 999         '' 100～999
                        MonValue = GetRandom(MonValue, 100, 999)
                        wkMonSoroban = MonValue * 10000000.0
                    Case Else
                        MonValue = ContentsKey.ENS_Mon
                        wkMonSoroban = ContentsKey.ENS_Soroban
                End Select

                LabelMsg1.Text = ""
                LabelMsg1.Tag = ""
                LabelMsg2.Text = ""
                LabelMsg2.Tag = ""
                LabelMsg3.Text = ""
                LabelMsg3.Tag = ""
                LabelMsg4.Text = ""
                LabelMsg4.Tag = ""
                For i = 0 To str1.Length - 1
                    Select Case i
                        Case 0 : LabelMsg1.Tag = str1(0)
                        Case 1 : LabelMsg2.Tag = str1(1)
                        Case 2 : LabelMsg3.Tag = str1(2)
                        Case 3 : LabelMsg4.Tag = str1(3)
                    End Select
                Next
                Set_gTama(0)
                gTamaB = gTama.Clone
                PicSorobanB.Image = Get_Soroban演習(PicSorobanB, wkMonSoroban, 0, 0, 0, 0)
                PicSorobanB.Refresh()
                sKey.inimg = PicSorobanB.Image
                sKey.inwaits = 500
                sKey.inWav = 0
                alSorobanData.Add(sKey)
                DadaCount(1) = 0
                DadaCount(2) = 0
                DadaCount(3) = 0
                DadaCount(4) = 0
                DadaCount(5) = 0
                MoveFlg(1) = True
                MoveFlg(2) = True
                MoveFlg(3) = False
                MoveFlg(4) = False
                MoveFlg(5) = False

                ' This is the same Gcd/Css split as kinds 0 to 4, but it starts from wkMonSoroban,
                ' which may be the random value.
                If ContentsKey.ENS_Gcd = 0 Then
                    If ContentsKey.ENS_Css <> 0 Then
                        演習そろばん処理(PicSorobanB, wkMonSoroban, ContentsKey.ENS_CSoroban, ContentsKey.ENS_Css)
                        MoveFlg(3) = True
                    End If
                Else

                    Set_gTama(0)
                    gTamaB = gTama.Clone
                    wImg(0) = Get_Soroban演習(PicSorobanB, wkMonSoroban, 0, 0, 0, 0)
                    Set_gTama(0)
                    gTamaB = gTama.Clone
                    wImg(1) = Get_Soroban演習(PicSorobanB, wkMonSoroban, ContentsKey.ENS_Gcd, 0, 0, 0)
                    MoveFlg(4) = True
                End If
                If ContentsKey.ENS_Repeat = 1 Then
                    OB_EV_Set(GcButtonAgainL, True, False)
                End If

                ' This kind takes an answer: the input is zeroed and made editable, the decide and
                ' calculator buttons are set up, gCalculatorFlg becomes True, and ButtonKbn
                ' becomes 2.
                NumberInput.Value = 0
                OB_EV_Set(NumberInput, False, True)
                NumberInput.ReadOnly = False
                OB_EV_Set(GcButtonDecide, False, True)
                OB_EV_Set(PicCharacter, False, False)
                OB_EV_Set(GcButtonCalculator, False, True)
                gCalculatorFlg = True
                電卓表示処理(False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                ButtonKbn = 2
                OB_EV_Set(GcButtonEnd, False, False)
                OB_EV_Set(GcButtonneNext, False, False)
                OB_EV_Set(GcButtonneAniNext, True, True)
                AnimationMove()

            Case 11, 21    '' 11:文章１問入力後　随時表示問題１へ
                ' Kinds 11/21 and 12/13 hand over to another form and close this one without
                ' setting any controls.
                f演習問題1.Show()
                Me.Close()
            Case 12, 13    '' 12:文章１問入力後　随時表示問題２へ 13:文章１問入力後　最終成績へ
                f演習問題2.Show()
                Me.Close()
        End Select

    End Sub
#End Region

#Region "見取り算処理"
    ''' <summary>
    ''' Turns the comma-separated list in ENS_Mon into 3-digit column additions. For each 3-digit
    ''' group, starting from the highest, every number adds that group's digits, and each nonzero
    ''' part goes to 演習そろばん処理 together with the running total. The current row must be valid, and
    ''' waits is passed on to each move.
    ''' </summary>
    Private Sub 見取り算処理(waits As Integer)

        Dim ContentsKey As mデジそろ.ContentsData

        Dim Su As Decimal
        Dim i As Integer
        Dim wMon As String
        Dim wSu, wSubSu As String
        Dim wAwsu As Decimal
        Dim SuLen As Decimal


        ' A fresh move list is created on each run.
        alSorobanMovData = New ArrayList()      '' そろばん移動データデータの格納用配列

        If arContentsData.Count > mSoroban.CurrentRow Then
            ContentsKey = CType(arContentsData.Item(mSoroban.CurrentRow), ContentsData)
            wMon = ContentsKey.ENS_Mon
        End If
        wAwsu = 0
        SuLen = 0
        ' This first pass only finds SuLen, the longest entry as written, where a minus sign
        ' counts as a character. The sum built here is reset to 0 before the real pass.
        Dim wsu1() As String = wMon.Split(",")
        For Each intValue As String In wsu1
            Su = CDec(intValue)
            wSu = intValue

            If SuLen < Len(wSu) Then
                SuLen = Len(wSu)
            End If
            wAwsu = wAwsu + Su
        Next
        wSubSu = ""
        ' The zero mask is SuLen rounded up to a multiple of 3, with Fix(x + 0.99999) acting as a
        ' ceiling. For example, SuLen 5 gives 2 groups and the mask "000000".
        For i = 1 To Fix((SuLen / 3) + 0.99999) * 3
            wSubSu = wSubSu + "0"
        Next
        alMondai = New ArrayList()      '' 問題データの格納用配列
        wAwsu = 0
        For GroupIndex = 1 To Fix((SuLen / 3) + 0.99999)
            wsu1 = wMon.Split(",")
            ItemIndex = 0
            For Each intValue As String In wsu1
                Su = CDec(intValue)
                If Su > 0 Then
                    wSu = Format(Su, wSubSu)
                    ' Group g of n takes characters 3g-2 to 3g of the padded number and scales
                    ' them by 10^((n-g)*3+7). For example, 4567 with mask "000000" becomes
                    ' "004567", giving 4×10^10 for group 1 and 567×10^7 for group 2. Negative
                    ' entries are padded from their absolute value, and the sign is then restored.
                    Su = Mid(wSu, GroupIndex * 3 - 2, 3) * 10 ^ ((Fix((SuLen / 3) + 0.99999) - GroupIndex) * 3 + 7)
                Else
                    wSu = Format(CDec(Su * -1), wSubSu)
                    Su = Mid(wSu, GroupIndex * 3 - 2, 3) * 10 ^ ((Fix((SuLen / 3) + 0.99999) - GroupIndex) * 3 + 7) * -1
                End If
                ' When a part would take the running total below zero, "1" followed by SuLen+6
                ' zeros, i.e. 10^(SuLen+6), is added to it. This keeps the total non-negative; for
                ' example, SuLen 5 adds 10^11.
                If wAwsu + Su < 0 Then
                    wSu = "1"
                    For i = 1 To SuLen + 6 '7ケタ表示のため
                        wSu = wSu + "0"
                    Next
                    Su = Su + wSu
                End If
                ItemIndex += 1
                ' Zero parts, such as a "000" group, are skipped, so no empty move is sent and the
                ' total is unchanged.
                If Su <> 0 Then
                    演習そろばん処理(PicSorobanB, wAwsu, Su, waits)
                    wAwsu = wAwsu + Su
                End If
            Next
        Next

    End Sub
#End Region

#Region "掛け算処理"
    ''' <summary>
    ''' Breaks an "a*b" problem from ENS_Mon into single soroban moves. The multiplicand is placed
    ''' first; each of its digits, from the ones upward, is multiplied by every multiplier digit and
    ''' the product added further right, and then that digit is cleared. Each nonzero move goes to
    ''' 演習そろばん処理 with the running total TSu, and a final summary entry carries ResultScale.
    ''' </summary>
    Private Sub 掛け算処理(waits As Integer)

        Dim ContentsKey As mデジそろ.ContentsData

        Dim Soroban As String
        Dim Soroban2 As String
        Dim wMon As String
        Dim Kotae As Decimal
        Dim Kazu1 As Decimal
        Dim Kazu2 As Decimal
        Dim TSu As Decimal
        Dim i, j As Int32
        Dim wKazu As String
        Dim Msg As String
        Dim KetaOfs As Integer
        Dim KetaOfs2 As Integer
        Dim KetaOfs3 As Integer
        Dim wGcd As Integer

        Dim SorobanMovData As SorobanMovData


        alSorobanMovData = New ArrayList()      '' そろばん移動データデータの格納用配列

        If arContentsData.Count > mSoroban.CurrentRow Then
            ContentsKey = CType(arContentsData.Item(mSoroban.CurrentRow), ContentsData)
            wMon = ContentsKey.ENS_Mon
        End If
        alMondai = New ArrayList()      '' 問題データの格納用配列

        Dim wsu1() As String = wMon.Split("*")

        ResultScale = 0
        ' Expects the form a*b, with both sides parsed by CDec.
        Kazu1 = CDec(wsu1(0))
        Kazu2 = CDec(wsu1(1))

        Soroban = CStr(Kazu1)
        Soroban2 = CStr(Kazu2)
        ' KetaOfs is the multiplicand's decimal places plus the multiplier's digit count, rounded
        ' up to a multiple of 3, plus 1, and at least 7. For example, "1.25*346" gives 2 + 3 = 5,
        ' then 6 + 1 = 7, and "12.345*6789" gives 3 + 4 = 7, then 9 + 1 = 10.
        KetaOfs = 0
        Msg = Soroban
        If (Msg.IndexOf(".") = -1) Then
            KetaOfs3 = 0
        Else
            KetaOfs3 = (Len(Msg) - 1) - (Msg.IndexOf("."))
        End If
        KetaOfs = KetaOfs3
        Msg = Soroban2
        If (Msg.IndexOf(".") = -1) Then
            KetaOfs = KetaOfs + Len(Msg)
        Else
            KetaOfs = KetaOfs + (Len(Msg) - 1)
        End If

        KetaOfs = Fix(KetaOfs / 3 + 0.99999) * 3 + 1
        If KetaOfs < 7 Then
            KetaOfs = 7
        End If

        Msg = CStr(Kazu1)
        wKazu = CStr(Kazu2)
        ' Whole-number problems keep wGcd at 0. Otherwise wGcd starts at 200 + KetaOfs + 1 and is
        ' adjusted by the multiplier. With a nonzero integer part it drops by that part's length +
        ' 1, so 3.4 with KetaOfs 7 gives 208 - 2 = 206. With a zero integer part, the zeros left
        ' after removing the digits add their count minus 2, so "0.05" becomes "005", then "00", a
        ' change of 0.
        If Msg.IndexOf(".") = -1 And wKazu.IndexOf(".") = -1 Then
            wGcd = 0
        Else
            wGcd = 200 + KetaOfs + 1
            Msg = CStr(Fix(Kazu2))
            If Msg = "0" Then
                Msg = CStr(Kazu2)
                Msg = Msg.Replace(".", "")
                Kotae = CDec(Msg)
                wKazu = CStr(Kotae)
                Msg = Msg.Replace(wKazu, "")
                wGcd = wGcd + Len(Msg) - 2
            Else
                wGcd = wGcd - Len(Msg) - 1
            End If
        End If

        ' Both factors are shifted to integers. KetaOfs2 is lowered by the multiplicand's decimal
        ' places so that its digits still land at the same soroban position.
        Msg = Soroban
        If (Msg.IndexOf(".") = -1) Then
            KetaOfs2 = KetaOfs
        Else
            KetaOfs2 = KetaOfs - (Len(Msg) - 1 - Msg.IndexOf("."))
            Kazu1 = Kazu1 * 10 ^ (Len(Msg) - 1 - Msg.IndexOf("."))
            Soroban = CStr(Kazu1)
        End If

        Msg = Soroban2
        If (Msg.IndexOf(".") = -1) Then
        Else
            Kazu2 = Kazu2 * 10 ^ (Len(Msg) - 1 - Msg.IndexOf("."))
            Soroban2 = CStr(Kazu2)
        End If

        ' The multiplicand is placed only by adding it to TSu, which starts at 0; this placement
        ' is not sent as a move.
        Kotae = Kazu1 * 10 ^ KetaOfs2
        TSu = TSu + Kotae
        ResultScale = wGcd
        ' Example for 12*3 with KetaOfs2 = 7: the start is 120,000,000. Digit 2 adds 2×3×10^5,
        ' giving 120,600,000, then clears 2×10^7, giving 100,600,000. Digit 1 adds 10×3×10^5,
        ' giving 103,600,000, then clears 10^8, giving 3,600,000, which is 36 at 10^5.
        For i = 1 To Len(Soroban)
            Kazu1 = Mid(Soroban, Len(Soroban) - i + 1, 1) * 10 ^ (i - 1)
            For j = 1 To Len(Soroban2)
                Kazu2 = Mid(Soroban2, j, 1)
                ' For the multiplicand digit at 10^(i-1), multiplier digit j is added at
                ' 10^(KetaOfs2 - j - 1), so each later multiplier digit lands one place further
                ' right.
                Kotae = Kazu1 * Kazu2 * 10 ^ (KetaOfs2 - 2 - j + 1)
                ' A zero product is not sent as a move, but TSu is still updated in the same
                ' order.
                If Kotae <> 0 Then
                    演習そろばん処理(PicSorobanB, TSu, Kotae, waits)
                End If
                TSu = TSu + Kotae
            Next
            Kotae = (Mid(Soroban, Len(Soroban) - i + 1, 1) * 10 ^ (KetaOfs2 + i - 1)) * -1
            If Kotae <> 0 Then
                演習そろばん処理(PicSorobanB, TSu, Kotae, waits)
            End If
            TSu = TSu + Kotae
        Next

        ' The summary entry sets both totals to the final TSu and uses half of waits as its wait
        ' (250 for 500). It carries ResultScale as Gcd.
        SorobanMovData.Row = 0
        SorobanMovData.Column = 0
        SorobanMovData.BSu = TSu
        SorobanMovData.Su = TSu
        SorobanMovData.inwaits = waits / 2
        SorobanMovData.Gcd = ResultScale
        SorobanMovData.Ykbn = 0

        alSorobanMovData.Add(SorobanMovData)

    End Sub
#End Region

End Class
