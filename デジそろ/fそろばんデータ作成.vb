' Generates and replays step-by-step abacus animations for exercise problems. Button handlers read
' exercise keys from 演習ﾏｽﾀｰ, load each problem's text through 問題情報取得, and run an addition,
' multiplication or division routine. Each routine reduces the arithmetic to a series of signed
' additions on a 15-column abacus. 演習そろばん処理 splits each addition into column changes with carries
' and borrows, 演習そろばん表示処理 splits each column change into five-bead and one-bead moves, and
' 演習そろばん表示処理main draws the before and after frames and inserts the rows through 更新処理. gMonLv,
' gContents, CurrentRow and wkMno + 1 key every row, wRen numbers them and is reset for each
' problem, and alMondai must be rebuilt before a routine reads it. Playback reads the stored rows
' back in order, either with blocking sleeps or one row per SOROTimer countdown with pause and
' restart.
Imports System.Data.OleDb

Public Class fそろばんデータ作成

    ''' <summary>
    ''' Query helper created in the Load handler; every handler that calls SQLExecDt depends on the
    ''' form having loaded first.
    ''' </summary>
    Dim mSQL As clSQL
    '-----そろばん値
    Private Structure SorobanMovData
        Dim Kind As Integer
        Dim Index As Integer        '珠が動(表示)をする場合の珠位置

        'Set項目
        Dim Total As String
        Dim TotalB As String

        'Mov
        Dim Carry As Integer
        Dim BeadKind As Integer    '移動終了区分
        Dim BeadColumn As Integer  '移動終了珠index
        Dim BeadCount As Integer '移動終了数(1-,2-,+1,+2,+3,+4,+5)

        'Wait
        Dim wwait As Integer    'wait
        'wav
        Dim PlaySound As Integer    '1:wavあり
    End Structure

    ''' <summary>
    ''' Rows of one stored animation. お手本処理 reads them once, and お手本Move uses one row per timer
    ''' countdown.
    ''' </summary>
    Dim SOROrs As DataTable
    ''' <summary>
    ''' Playback position. 0 means the clearing animation has not run yet; a value n means row n − 1
    ''' is applied next. Playback stops once it exceeds SORMRen.
    ''' </summary>
    Dim SORRen As Integer
    Dim SORMRen As Integer
    ''' <summary>
    ''' Milliseconds left before the next playback step. SOROTimer_Tick subtracts the timer interval
    ''' from it on every tick.
    ''' </summary>
    Dim SORWait As Integer
    ''' <summary>
    ''' Column code that 演習そろばん表示処理main passes to both 更新処理 and Get_Soroban演習. The 2xx values set by
    ''' 掛け算処理2 and 割り算処理2 make every move of that problem carry the same marker code. The generators
    ''' reset it to 0.
    ''' </summary>
    Dim wGcd As Integer         '現在桁数
    ''' <summary>
    ''' Index into alMondaiiti of the problem being drawn. The card-drawing functions wrap it back
    ''' to 0 when it runs past the list.
    ''' </summary>
    Dim Mno As Integer
    ''' <summary>
    ''' Index of the problem actually drawn. 更新処理 stores wkMno + 1 as the problem number of every
    ''' inserted row.
    ''' </summary>
    Dim wkMno As Integer
    Dim alSorobanMovData As ArrayList

    ''' <summary>
    ''' Animates an addition problem term by term. For each term in alMondai it highlights that row
    ''' on the card, records a highlight row, then adds the term to the running total on the abacus.
    ''' Values are multiplied by 10^7, so the units digit lands in column index 7 of the 15-digit
    ''' work string. For example, term 23 becomes 230000000, formatted as 000000230000000. A final
    ''' kind 4 row records the scaled total.
    ''' </summary>
    Private Sub 問題処理(Kflg As Boolean)
        Dim ii As Integer
        Dim MM As Problem
        Dim Answer As Decimal
        Dim SoroMov As SorobanMovData
        alSorobanMovData = New ArrayList    '変数ALの初期化

        Me.Refresh()

        Answer = 0

        For ii = 1 To alMondai.Count
            ' This loop runs on the UI thread for the whole problem, so pending window messages
            ' are processed once per term to keep the form painting.
            System.Windows.Forms.Application.DoEvents()

            MM = alMondai.Item(ii - 1)

            If Kflg = True Then
                System.Windows.Forms.Application.DoEvents()
                '問題表示
                wkMimg = Get_演習問題img(PictureMon)
                ' Row numbers on the card are 1-based, the same as the term index ii, so row ii
                ' gets the yellow band.
                PictureMon.Image = Get_演習問題Himg(PictureMon, ii)
                PictureMon.Refresh()    '再表示

                SoroMov.Kind = 1
                SoroMov.Index = ii
                alSorobanMovData.Add(SoroMov)
                更新処理(1, ii, "", "", 0, 0, 0, 0, 1000, 0)              '1番目

                'そろばん演算処理
                演習そろばん処理(PicSoroban, Answer * 10 ^ 7, MM.mondai * 10 ^ 7, 1000)
                ' The total is advanced only after the animation, because 演習そろばん処理 takes the
                ' pre-addition total as the starting state of its columns.
                Answer = Answer + MM.mondai
            Else
                ' When Kflg is False, this sleep and the one below both run, so each term waits 2
                ' × gMonSpeed and nothing is drawn or recorded.
                System.Threading.Thread.Sleep(gMonSpeed)
            End If

            If Kflg = False Then
                System.Threading.Thread.Sleep(gMonSpeed)
            End If

        Next

        更新処理(4, 0, Answer * 10 ^ 7, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）
    End Sub
    ''' <summary>
    ''' Problem card from the last Get_演習問題img call. Get_演習問題Himg draws it on top of the highlight
    ''' band, so every caller sets it right before a highlight render.
    ''' </summary>
    Dim wkMimg As System.Drawing.Image

    ''' <summary>
    ''' Draws the card for alMondaiiti(Mno) into a bitmap the size of OBpic: header, row numbers, a
    ''' yen mark on row 1, each term right-aligned, and finally the frame image. As a side effect it
    ''' replaces alMondai with the parsed terms, rebuilds gLOG_Mon as a comma list, and sums the
    ''' terms into wkAnswer; the addition routines read these afterwards. All coordinates are
    ''' frame-image units multiplied by m_ratio.
    ''' </summary>
    Private Function Get_演習問題img(OBpic As PictureBox) As System.Drawing.Image
        Dim imgg As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim pic As Image = My.Resources.演習問題枠
        Dim m_ratio As Double            '比率
        Dim ii As Integer
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim h As Integer
        Dim imgAttrs As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()
        ' The scale follows the height only. A box wider than the frame's proportions therefore
        ' leaves unused width to the right of the card.
        m_ratio = OBpic.Height / pic.Size.Height      'OKな比率を計算
        Dim moi As moniti
        Dim wmon As String
        Dim art As Decimal
        Dim wOut As String
        Dim gg As Integer   '梁の個数
        Dim MM As Problem

        ' Font sizes scale with the card. For example, a box half the frame's height gives a 16.5
        ' × 0.5 = 8.25 point label font.
        Dim fnt As New Font("ＭＳ 明朝", CType(16.5 * m_ratio, Decimal), FontStyle.Regular)
        Dim fntMon As New Font("メイリオ", CType(21 * m_ratio, Decimal), FontStyle.Regular)     'メイリオ
        Dim fnts As New Font("soloburn", CType(31.5 * m_ratio, Decimal), FontStyle.Regular)
        Dim fnts1 As New Font("soloburn", CType(25.5 * m_ratio, Decimal), FontStyle.Regular)
        Dim fnts2 As New Font("soloburn", CType(19.5 * m_ratio, Decimal), FontStyle.Regular)
        Dim bkblack As New SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim bkYellow As New SolidBrush(Color.FromArgb(255, 255, 250, 105))
        Dim sf As New StringFormat
        ' With right-to-left layout, the x given to DrawString is the right edge of the text.
        ' Terms of different widths therefore line up on their last digit.
        sf.FormatFlags = StringFormatFlags.DirectionRightToLeft
        g = Graphics.FromImage(imgg)


        ' 幅の算出
        w = pic.Size.Width * m_ratio  '貼り付ける先の幅
        h = pic.Size.Height * m_ratio
        x = 5 * m_ratio
        y = 14.5 * m_ratio
        g.DrawString("No.", fnt, bkblack, x, y)

        x = 164 * m_ratio
        y = 6.5 * m_ratio
        g.DrawString("もんだい", fntMon, bkblack, x, y)

        ' An out-of-range Mno falls back to the first problem instead of failing in Item.
        If alMondaiiti.Count <= Mno Then Mno = 0
        ' wkMno follows the problem actually drawn, and 更新処理 keys rows by it.
        wkMno = Mno

        moi = alMondaiiti.Item(Mno)

        wmon = moi.mondai

        ' Terms are comma-separated. Split always returns at least one element, so at least one
        ' row is drawn.
        Dim strArray() As String = wmon.Split(",")

        ' Layout tier by term count. Up to 5 terms use 75-unit rows and the largest font, up to 10
        ' use 60-unit rows, and more use 49-unit rows. For example, 7 terms give gg = 2.
        If strArray.Count() <= 5 Then
            gg = 1
        ElseIf strArray.Count() <= 10 Then
            gg = 2
        Else
            gg = 3
        End If


        ii = 0
        ' Draws row numbers from 1 up to the term count. Each case leaves the loop when ii reaches
        ' the count, so the tiers share one exit rule.
        Do
            ii = ii + 1
            wOut = ii
            Select Case gg
                Case 1
                    '梁1段＝５行
                    'No
                    x = (3 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                    y = (46 + 75 * (ii - 1) + 26.5) * m_ratio
                    g.DrawString(ii, fnt, bkblack, x, y)
                    ' ￥表示
                    If ii = 1 Then
                        x = (45 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                        y = (43 + 75 * (ii - 1) + 26.5) * m_ratio
                        g.DrawString("\", fnts, bkblack, x, y)
                    End If

                    'テストデータの最後で抜ける
                    If ii = strArray.Count() Then Exit Do

                Case 2
                    'No
                    x = (3 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                    y = (56 + 60 * (ii - 1) + 19) * m_ratio
                    g.DrawString(ii, fnt, bkblack, x, y)
                    ' ￥表示
                    If ii = 1 Then
                        x = (46 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                        y = (52 + 60 * (ii - 1) + 19) * m_ratio
                        g.DrawString("\", fnts1, bkblack, x, y)
                    End If

                    'テストデータの最後で抜ける
                    If ii = strArray.Count() Then Exit Do

                Case 3
                    'No
                    x = (3 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                    y = (52 + 49 * (ii - 1) + 13.5) * m_ratio
                    g.DrawString(ii, fnt, bkblack, x, y)
                    ' ￥表示
                    If ii = 1 Then
                        x = (46 + (47 - 22 * Len(wOut) / 2) / 2 - 5) * m_ratio
                        y = (52 + 49 * (ii - 1) + 13.5) * m_ratio
                        g.DrawString("\", fnts2, bkblack, x, y)
                    End If

                    'テストデータの最後で抜ける
                    If ii = strArray.Count() Then Exit Do
            End Select
        Loop

        ii = 0

        ' gLOG_Mon and wkAnswer are rebuilt from empty on every call, so they always describe the
        ' problem just drawn.
        gLOG_Mon = ""
        wkAnswer = 0

        ' alMondai is replaced here. 問題処理 and 見取り算処理 read their terms from this list, so they rely
        ' on this function having run for the same Mno.
        alMondai = New ArrayList    '変数ALの初期化

        For Each val As String In strArray
            ' A non-numeric term makes this conversion throw. Terms are normalized through
            ' Decimal, so for example "007" is stored in alMondai as "7".
            art = CType(val, Decimal)

            If gLOG_Mon.Length = 0 Then
                gLOG_Mon = art
            Else
                gLOG_Mon = gLOG_Mon + "," + CType(art, String)
            End If


            MM.mondai = CType(art, String)
            alMondai.Add(MM)

            wkAnswer = wkAnswer + art

            ii = ii + 1
            ' Negative terms print as their magnitude with a trailing minus. For example, −1234
            ' becomes "1,234-".
            If art >= 0 Then
                wOut = Format(art, "#,###,###,##0")
            Else
                wOut = Format(art * -1, "#,###,###,##0-")
            End If

            Select Case gg
                Case 1
                    x = 390 * m_ratio
                    y = (43 + 75 * (ii - 1) + 26.5) * m_ratio
                    g.DrawString(wOut, fnts, bkblack, x, y, sf)
                Case 2
                    x = 388 * m_ratio
                    y = (52 + 60 * (ii - 1) + 19) * m_ratio
                    g.DrawString(wOut, fnts1, bkblack, x, y, sf)
                Case 3
                    x = 388 * m_ratio
                    y = (52 + 49 * (ii - 1) + 13.5) * m_ratio
                    g.DrawString(wOut, fnts2, bkblack, x, y, sf)
            End Select
        Next

        ' The frame image is drawn last, over the numbers, at the same scaled size the layout
        ' assumed.
        w = pic.Size.Width * m_ratio        '貼り付ける先の幅
        h = pic.Size.Height * m_ratio

        g.DrawImage(pic, 0, 0, w, h)

        ' Only the bitmap leaves this function; every drawing object created here is disposed
        ' first.
        g.Dispose()
        fnt.Dispose()
        fntMon.Dispose()
        fnts.Dispose()
        fnts1.Dispose()
        fnts2.Dispose()
        bkblack.Dispose()
        bkYellow.Dispose()
        sf.Dispose()
        imgAttrs.Dispose()
        pic.Dispose()

        Return imgg

    End Function

    ''' <summary>
    ''' Returns a bitmap with a yellow band behind row Hgyo and the cached card wkMimg drawn over
    ''' it. The band uses the card's row pitch (75, 60 or 49 units by term count), starting at 51
    ''' units. Hgyo 0, or a row beyond the tier's limit of 5, 10 or 15, draws no band; the handlers
    ''' use this to show the card unhighlighted.
    ''' </summary>
    Private Function Get_演習問題Himg(OBpic As PictureBox, Hgyo As Integer) As System.Drawing.Image
        Dim imgg As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim pic As Image = My.Resources.演習問題枠
        Dim m_ratio As Double            '比率
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim h As Integer
        Dim imgAttrs As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()
        Dim ii As Integer
        Dim moi As moniti
        Dim wmon As String
        Dim wOut As String

        Dim bkblack As New SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim bkYellow As New SolidBrush(Color.FromArgb(255, 255, 250, 105))

        m_ratio = OBpic.Width / pic.Size.Width      'OKな比率を計算
        g = Graphics.FromImage(imgg)

        w = pic.Size.Width * m_ratio
        h = pic.Size.Height * m_ratio

        ' Same wrap of Mno as in the card function, so the tier chosen here matches the one wkMimg
        ' was drawn with, provided Mno has not changed in between.
        If alMondaiiti.Count <= Mno Then Mno = 0
        wkMno = Mno


        moi = alMondaiiti.Item(Mno)

        wmon = moi.mondai

        Dim strArray() As String = wmon.Split(",")

        Dim gg As Integer   '梁の個数
        If strArray.Count() <= 5 Then
            gg = 1
        ElseIf strArray.Count() <= 10 Then
            gg = 2
        Else
            gg = 3
        End If

        ii = 0
        Do
            ii = ii + 1
            wOut = ii
            Select Case gg
                Case 1
                    If ii = Hgyo Then
                        '背景色
                        w = pic.Size.Width * m_ratio
                        h = 75 * m_ratio
                        ' Example: in the 5-row tier, Hgyo = 2 puts the band at y = (51 + 75) ×
                        ' m_ratio, with height 75 × m_ratio.
                        y = (51 + 75 * (ii - 1)) * m_ratio     'y位置
                        g.FillRectangle(bkYellow, 0, y, w, h)
                    End If

                    If ii = 5 Then Exit Do

                Case 2
                    If ii = Hgyo Then
                        '背景色
                        w = pic.Size.Width * m_ratio
                        h = 60 * m_ratio
                        y = (51 + 60 * (ii - 1)) * m_ratio     'y位置
                        g.FillRectangle(bkYellow, 0, y, w, h)
                    End If

                    If ii = 10 Then Exit Do

                Case 3
                    If ii = Hgyo Then
                        '背景色
                        w = pic.Size.Width * m_ratio
                        h = 49 * m_ratio
                        y = (51 + 49 * (ii - 1)) * m_ratio     'y位置
                        g.FillRectangle(bkYellow, 0, y, w, h)
                    End If

                    If ii = 15 Then Exit Do
            End Select
        Loop


        ' wkMimg is drawn unscaled. It was created at the box size, so it covers the same area as
        ' this bitmap.
        w = wkMimg.Size.Width * 1        '貼り付ける先の幅
        h = wkMimg.Size.Height * 1
        g.DrawImage(wkMimg, 0, 0, w, h)

        g.Dispose()
        bkblack.Dispose()
        bkYellow.Dispose()
        imgAttrs.Dispose()
        pic.Dispose()

        Return imgg

    End Function
    ''' <summary>
    ''' Adds Su to an abacus showing SSu, one column at a time from index 0 (leftmost) to index 14
    ''' (units), and animates each changed column. Both values are read as 15-digit zero-padded
    ''' integers. The running total must stay between 0 and 10^15 − 1: the carry loop relies on a
    ''' free column to its left, and the borrow path on a higher column that can lend. A negative Su
    ''' turns the pass into subtraction of its magnitude.
    ''' </summary>
    Private Sub 演習そろばん処理(OBpic As PictureBox, SSu As Decimal, Su As Decimal, waits As Integer)
        Dim Ssuuchi As String   '処理数値
        Dim suuchi As String    '移動数値
        ' wbefore holds the digit currently shown in each column. The display routine compares
        ' against it to decide the bead moves, so it is set to the new digit right after every
        ' shown change. wS holds the digits being computed and wB the digits being added.
        Dim wbefore(14) As Integer  '前の数値
        Dim wS(14) As Integer   '計算前処理用
        Dim wB(14) As Integer   'そろばん処理用
        Dim wSbefore(14) As Integer
        Dim wYfg As Boolean        '演算処理区分（plus-)
        Dim i As Integer

        wYfg = False
        If Su < 0 Then
            wYfg = True
            Su = Su * -1
        End If

        ' An all-zero format pattern rounds to an integer, so only the integer part of each value
        ' reaches the columns.
        Ssuuchi = Format(SSu, "000000000000000")
        suuchi = Format(Su, "000000000000000")

        For i = 0 To 14
            ' Mid's one-character results convert to Integer. Column 0 is the leftmost digit; for
            ' example, 123 gives wS(12) = 1, wS(13) = 2 and wS(14) = 3.
            wS(i) = Mid(Ssuuchi, i + 1, 1)
            wB(i) = Mid(suuchi, i + 1, 1)
            wbefore(i) = Mid(Ssuuchi, i + 1, 1)
            wSbefore(i) = Mid(Ssuuchi, i + 1, 1)
        Next

        For i = 0 To 14
            ' Columns where the added digit is 0 are skipped, so they produce no frames and no
            ' rows.
            If wB(i) <> 0 Then
                If wYfg = False Then
                    ' Carry case: the column keeps sum − 10 and is shown first, then 1 is pushed
                    ' left. For example, a column showing 7 plus 5 becomes 2, and then the carry
                    ' loop adds 1 to the column on its left.
                    If wS(i) + wB(i) >= 10 Then    '桁上げ処理
                        wS(i) = wS(i) + wB(i) - 10
                        Call 演習そろばん表示処理(OBpic, wbefore, wS, i, waits)     '表示
                        wbefore(i) = wS(i)

                        Dim ii As Integer
                        ii = i
                        Do
                            ii = ii - 1
                            ' A 9 that receives the carry becomes 0 and the carry moves on; the
                            ' first non-9 column takes +1 and ends the loop. Example: 0995 + 5 at
                            ' the units makes the units 0, both 9s become 0, and the 0 to their
                            ' left becomes 1, giving 1000.
                            If wS(ii) + 1 >= 10 Then
                                wS(ii) = wS(ii) - 9
                                Call 演習そろばん表示処理(OBpic, wbefore, wS, ii, waits) '表示
                                wbefore(ii) = wS(ii)
                            Else
                                wS(ii) = wS(ii) + 1
                                Call 演習そろばん表示処理(OBpic, wbefore, wS, ii, waits) '表示
                                wbefore(ii) = wS(ii)
                                Exit Do
                            End If

                        Loop
                    Else
                        '加算処理
                        wS(i) = wS(i) + wB(i)
                        Call 演習そろばん表示処理(OBpic, wbefore, wS, i, waits)    '表示
                        wbefore(i) = wS(i)
                    End If
                Else
                    ' Borrow case: the digit would drop below 0. The nearest column to the left
                    ' with a digit of at least 1 lends, every zero between it and this column
                    ' becomes 9, and this column gets digit − subtrahend + 10.
                    If wS(i) - wB(i) < 0 Then  '引き降ろし処理
                        Dim ii As Integer
                        ii = i
                        Do
                            ' The search stops at column 0. A running total smaller than the
                            ' subtrahend has no lender and lies outside what this routine handles.
                            If ii = 0 Then Exit Do
                            ii = ii - 1
                            If wS(ii) - 1 >= 0 Then
                                Exit Do
                            End If
                        Loop

                        Dim iii As Integer
                        ' Changes are shown from the lending column rightward. Example: 1000 − 1
                        ' at the units. The search stops at the 1, which becomes 0; the two zeros
                        ' become 9; then the units become 0 − 1 + 10 = 9, giving 0999.
                        For iii = ii To i - 1
                            If wbefore(iii) - 1 >= 0 Then
                                wS(iii) = wbefore(iii) - 1
                            Else
                                wS(iii) = 9
                            End If
                            Call 演習そろばん表示処理(OBpic, wbefore, wS, iii, waits) '表示
                            wbefore(iii) = wS(iii)
                        Next

                        wS(i) = wS(i) - wB(i) + 10
                        Call 演習そろばん表示処理(OBpic, wbefore, wS, i, waits)    '表示
                        wbefore(i) = wS(i)                          '処理後
                    Else
                        wS(i) = wS(i) - wB(i)
                        Call 演習そろばん表示処理(OBpic, wbefore, wS, i, waits)    '表示
                        wbefore(i) = wS(i)
                    End If
                End If
            End If

        Next

    End Sub
    ''' <summary>
    ''' Turns one column's change from wbefore(i) to wSsu(i) into bead moves. Sou is the five-bead
    ''' move (+5 set, −5 clear, 0 none) and Soa the change in one-beads. Booi is the five-bead part
    ''' before the move and Bovi the one-bead count before it. Each move goes to 演習そろばん表示処理main with
    ''' a bead code. wbefore(i) is advanced by each move, so after this routine it equals wSsu(i),
    ''' and the caller's array sees that.
    ''' </summary>
    Private Sub 演習そろばん表示処理(OBpic As PictureBox, wbefore() As Integer, wSsu() As Integer, i As Integer, waits As Integer)
        Dim Sou As Integer    '処理数値
        Dim Soa As Integer    '処理数値
        Dim Booi As Integer    '処理前数値index（0-+,5-5室）
        Dim Bovi As Integer    '処理前数値Val
        Dim wbefore2(14) As Integer
        Dim ii As Integer

        ' Example 3 → 8: the old digit is below 5, so Booi = 0 and Bovi = 3. The target is at
        ' least 5, so Sou = 5 and Soa = 8 − 5 − 3 = 0, which leads to a single code-3 move below.
        If wbefore(i) < 5 Then                          '前の数は5以下		10月2日
            Booi = 0
            Bovi = wbefore(i)                           '現在のそろばんの位置
            If wSsu(i) >= 5 Then
                Sou = 5
                Soa = wSsu(i) - 5 - wbefore(i)
            Else
                Sou = 0
                Soa = wSsu(i) - wbefore(i)
            End If
        Else
            ' Example 9 → 0: Booi = 5 and Bovi = 4. The target is below 5, so Sou = −5 and Soa = 0
            ' − 9 + 5 = −4, handled below as a code-2 move followed by a code-4 move.
            Booi = 5
            Bovi = wbefore(i) - 5                       '現在のそろばんの位置
            If wSsu(i) < 5 Then
                Sou = -5
                Soa = wSsu(i) - wbefore(i) + 5
            Else
                Sou = 0
                Soa = wSsu(i) - wbefore(i)
            End If
        End If

        ' wbefore2 is the column state before the move and is passed as the before total. After
        ' each call it is brought up to wbefore, so a second move starts from the intermediate
        ' state.
        For ii = 0 To wbefore.Count - 1
            wbefore2(ii) = wbefore(ii)
        Next

        ' Only the five bead moves: code 3 when it is set, code 4 otherwise, with count Sou +
        ' Booi.
        If Soa = 0 Then
            If Sou > 0 Then
                wbefore(i) = wbefore(i) + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, Sou + Booi, wbefore2, Booi)           '表示 Kbn=3 五珠がある場合
                wbefore2(i) = wbefore(i)
            Else
                wbefore(i) = wbefore(i) + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Sou + Booi, wbefore2, Booi)          '表示 Kbn=4 五珠がない場合
                wbefore2(i) = wbefore(i)
            End If
        ElseIf Soa > 0 Then
            If Sou = 0 Then
                wbefore(i) = wbefore(i) + Soa
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, Soa + Bovi, wbefore2, Bovi)    '表示 Kbn=1 加算＋五珠がない場合
                wbefore2(i) = wbefore(i)
            ElseIf Sou > 0 Then
                wbefore(i) = wbefore(i) + Soa + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, wbefore(i), i, Soa + Bovi, wbefore2, Bovi)      '表示 Kbn=1+ 加算＋五珠がある場合
                wbefore2(i) = wbefore(i)
            Else
                ' Five bead cleared while one-beads rise. Example 6 → 3: the one-beads rise by 2
                ' first (code 1), then the five bead is cleared (code 4).
                wbefore(i) = wbefore(i) + Soa
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, Soa + Bovi, wbefore2, Bovi)    '表示 Kbn=1 加算＋五珠がない場合
                wbefore2(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Sou + Booi, wbefore2, Booi)           '表示 Kbn=4 五珠がない場合
                wbefore2(i) = wbefore(i)
            End If
        Else
            ' One-beads fall, either alone as code 2 or together with the five bead being set.
            ' Example 4 → 5: the five is set first (code 3), then the four one-beads are removed
            ' (code 2).
            If Sou = 0 Then
                wbefore(i) = wbefore(i) + Soa
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Soa + Bovi, wbefore2, Bovi)    '表示 Kbn=2 加算＋五珠がない場合
                wbefore2(i) = wbefore(i)
            ElseIf Sou > 0 Then
                wbefore(i) = wbefore(i) + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, Sou + Booi, wbefore2, Booi)           '表示 Kbn=3 五珠がある場合
                wbefore2(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Soa
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Soa + Bovi, wbefore2, Bovi)    '表示 Kbn=2 加算＋五珠がない場合
                wbefore2(i) = wbefore(i)
            Else
                ' Five bead cleared while one-beads fall. Example 9 → 0: the one-beads go down
                ' first (code 2), then the five (code 4).
                wbefore(i) = wbefore(i) + Soa
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Soa + Bovi, wbefore2, Bovi)    '表示 Kbn=2 加算＋五珠がない場合
                wbefore2(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Sou
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Sou + Booi, wbefore2, Booi)           '表示 Kbn=4 五珠がない場合
                wbefore2(i) = wbefore(i)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Records and draws one bead move. wSu is the column state after the move and wBsu the state
    ''' before it. Each is folded into a number by reading its 15 digits left to right, so digits
    ''' ending 0, 1, 2 give 12. Two rows go through 更新処理: kind 2 with code + 10 and half the wait,
    ''' then kind 3 with the plain code, half the wait plus gMonSpeed, and the sound flag set. With
    ''' waits = 1000 these are 500 and 500 + gMonSpeed.
    ''' </summary>
    Private Sub 演習そろばん表示処理main(OBpic As PictureBox, wSu() As Integer, waits As Integer, wYkbn As Integer, wYi As Integer, wYsu As Integer, wBsu As Integer(), wBYsu As Integer)
        Dim wkSu As Decimal
        Dim i As Integer
        wkSu = 0
        For i = 0 To 14
            wkSu = wkSu * 10 + wSu(i)
        Next

        Dim wkBSu As Decimal
        wkBSu = 0
        For i = 0 To 14
            wkBSu = wkBSu * 10 + wBsu(i)
        Next


        Dim SoroMov As SorobanMovData

        '前の数ー＞From前数値を指定 Kbn=2
        SoroMov.Kind = 2
        SoroMov.Total = wkSu
        SoroMov.TotalB = wkBSu
        SoroMov.Carry = 0
        SoroMov.BeadKind = wYkbn + 10
        SoroMov.BeadColumn = wYi
        SoroMov.BeadCount = wYsu
        SoroMov.wwait = waits / 2
        SoroMov.PlaySound = 0

        更新処理(2, 0, wkSu, wkBSu, wGcd, wYkbn + 10, wYi, wYsu, waits / 2, 0)           '表示 Kbn=2 前の数ー＞指定前数値


        '後の数ー＞To後数値を指定 Kbn=3
        SoroMov.Kind = 3
        SoroMov.Total = wkSu
        SoroMov.TotalB = wkBSu
        SoroMov.Carry = 0
        SoroMov.BeadKind = wYkbn
        SoroMov.BeadColumn = wYi
        SoroMov.BeadCount = wYsu
        SoroMov.wwait = waits / 2 + gMonSpeed
        SoroMov.PlaySound = 1

        更新処理(3, 0, wkSu, wkBSu, wGcd, wYkbn, wYi, wYsu, waits / 2 + gMonSpeed, 1)           '表示 Kbn=3 前の数ー＞指定のFrom数値（指定）

        ' gTamaB receives a copy of gTama as set from the before total, then gTama is set from the
        ' after total. Get_Soroban演習 draws a bead with the second image wherever the two arrays
        ' disagree. Both totals go through the same 10000 divisor.
        Call Set_gTama(wkBSu / 10000)
        gTamaB = gTama.Clone

        Call Set_gTama(wkSu / 10000)
        '表示

        OBpic.Image = Get_Soroban演習(OBpic, wkBSu, wGcd, wYkbn + 10, wYi, wYsu)      'そろばん描画
        ' The before frame (code + 10) is shown and refreshed, then replaced at once by the after
        ' frame; no pause is taken here between them.
        OBpic.Refresh()
        OBpic.Image = Get_Soroban演習(OBpic, wkSu, wGcd, wYkbn, wYi, wYsu)      'そろばん描画
        OBpic.Refresh()
    End Sub
    ''' <summary>
    ''' Draws a 15-column abacus for the digit string wsu, plus an optional marker and hand image.
    ''' wsu is right-aligned: a string of length L fills columns 16 − L to 15, and the other columns
    ''' show 0. wkGcd 0 or above 100 draws beads that differ between gTama and gTamaB with the
    ''' second bead image; 101–115 and 201–215 also draw a finger marker. wYkbn picks a hand pose at
    ''' 0-based column wYi, with wYsu beads.
    ''' </summary>
    Public Function Get_Soroban演習(OBpic As PictureBox, wsu As String, wkGcd As Integer, wYkbn As Integer, wYi As Integer, wYsu As Integer) As System.Drawing.Image	'演習そろばん
        Dim imgg As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim pic As Image = My.Resources.ソロバン小
        Dim pic2(2) As Image     '0-
        Dim pic3(9) As Image     '0-
        Dim pic4(9) As Image     '0-
        Dim pic5(2) As Image     '0-
        Dim pic6(2) As Image     '0-

        Dim m_ratio As Double            '比率
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim h As Integer

        Dim imgAttrs As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()

        Dim xx As Integer = 0    'x-製版移動量

        Dim yy As Integer = 50    'y-製版移動量

        pic6(1) = My.Resources.珠小_通常
        pic6(2) = My.Resources.珠小_グリーン

        '五珠
        pic2(1) = My.Resources.人差指
        pic2(2) = My.Resources.親指

        pic3(6) = My.Resources._6開く
        pic3(7) = My.Resources._7開く
        pic3(8) = My.Resources._8開く
        pic3(9) = My.Resources._9開く

        pic4(6) = My.Resources._6閉じる
        pic4(7) = My.Resources._7閉じる
        pic4(8) = My.Resources._8閉じる
        pic4(9) = My.Resources._9閉じる

        pic5(1) = My.Resources.人差指L


        ' The scale leaves 100 units beside the frame; every coordinate below is in frame units
        ' multiplied by m_ratio.
        m_ratio = OBpic.Width / (pic.Size.Width + 100)         'OKな比率を計算
        g = Graphics.FromImage(imgg)

        ' 幅の算出
        w = pic.Size.Width * m_ratio    '貼り付ける先の幅
        h = pic.Size.Height * m_ratio
        x = (xx) * m_ratio
        y = (yy) * m_ratio
        g.DrawImage(pic, x, y, w, h)

        Dim gcm As Integer
        gcm = wkGcd
        Dim bai As Integer, baa As Integer
        bai = 1
        baa = 1

        ' 幅の算出
        w = pic6(1).Size.Width * m_ratio    '貼り付ける先の幅
        h = pic6(1).Size.Height * m_ratio

        Dim suuchi As Integer    '移動数値

        Dim fuyasu As Integer
        Dim i As Integer     '
        Dim iii As Integer     '
        Dim j As Integer     '5-5室位置(0-0 1-1...)

        ' suuchi counts the characters not yet placed; column i takes the next character when i =
        ' 16 − suuchi. Example wsu = "12": column 14 takes "1" and suuchi drops to 1, then column
        ' 15 takes "2".
        suuchi = Len(wsu)
        For i = 1 To 15
            fuyasu = 0
            j = 0
            If i = 16 - suuchi And suuchi <> 0 Then
                fuyasu = Mid(wsu, Len(wsu) - suuchi + 1, 1)     'fuyasu桁の珠の動き
                ' A digit of 5 or more lowers the five bead and raises digit − 5 one-beads; a
                ' smaller digit leaves the five up and raises that many one-beads. For example, 7
                ' means five down and two one-beads up.
                If fuyasu > 4 Then
                    j = fuyasu - 5
                Else
                    j = fuyasu
                End If
            End If

            x = (xx + 88 - 32 + 76 * (i - 1)) * m_ratio     '桁
            ' Columns are 64 units apart, starting at x = 50, and this value wins over the
            ' assignment just above.
            x = (xx + 77 - 27 + 64 * (i - 1)) * m_ratio     '桁
            If fuyasu >= 5 And i = 16 - suuchi Then
                y = (yy + 79 - 36) * m_ratio        '現段の5珠
            Else
                y = (yy + 20) * m_ratio     '段－移動中
            End If

            ' Change marking applies only for wkGcd 0 or above 100. For codes 1–100, bai and baa
            ' are both 1, so every bead uses the first image.
            If wkGcd = 0 Or wkGcd > 100 Then
                If gTama(i, 5) = gTamaB(i, 5) Then
                    g.DrawImage(pic6(1), x, y, w, h)      'そろばん珠を表示
                Else
                    g.DrawImage(pic6(2), x, y, w, h)      'そろばん珠を表示
                End If
            Else
                g.DrawImage(pic6(baa), x, y, w, h)      'そろばん珠を表示
            End If

            For iii = 1 To 4
                ' One-bead iii is raised when it is among the first j beads of the column being
                ' placed; otherwise it is at rest. Raised beads start at y = yy + 93, and resting
                ' beads sit 36 units apart up from yy + 269.
                If j >= iii And i = 16 - suuchi Then
                    y = (yy + 93 + 36 * (iii - 1)) * m_ratio
                Else
                    y = (yy + 269 - 36 * (5 - iii)) * m_ratio '段
                End If
                If wkGcd = 0 Or wkGcd > 100 Then
                    If gTama(i, iii) = gTamaB(i, iii) Then
                        g.DrawImage(pic6(1), x, y, w, h)      'そろばん珠を表示
                    Else
                        g.DrawImage(pic6(2), x, y, w, h)      'そろばん珠を表示
                    End If
                Else
                    g.DrawImage(pic6(bai), x, y, w, h)      'そろばん珠を表示
                End If
            Next

            If (i = 16 - suuchi) And suuchi <> 0 Then
                suuchi = suuchi - 1
            End If

        Next


        ' Only the last SetColorMatrix takes effect. Matrix33 = 1 leaves the hand images' own
        ' alpha unchanged.
        cm.Matrix33 = 0.01F
        imgAttrs.SetColorMatrix(cm)

        cm.Matrix33 = 1.0F      '通常カラー
        imgAttrs.SetColorMatrix(cm)

        ' 幅の算出
        w = pic2(1).Size.Width * m_ratio * 0.843         '貼り付ける先の幅
        h = pic2(1).Size.Height * m_ratio * 0.843

        '指

        Select Case wkGcd
            ' x moves 64 units left as wkGcd rises. 101 gives x = 52 + 14 × 64 = 948, beside
            ' column 15; 115 gives x = 52, beside column 1.
            Case 101 To 115
                x = (xx + 52 + (115 - wkGcd) * 64) * m_ratio           'x位置
                y = (yy + 200) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            ' 2xx markers use a different image, placed 216 units further left than the 1xx
            ' formula gives.
            Case 201 To 215
                x = (xx + 52 - 216 + (215 - wkGcd) * 64) * m_ratio           'x位置
                y = (yy + 200) * m_ratio     'y位置
                g.DrawImage(pic5(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic5(1).Size.Width, pic5(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

        End Select

        '五珠（指）
        Select Case wYkbn
            Case 1      '現珠削除 +
                '珠移動
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 138 + wYsu * 36) * m_ratio     'y位置
                g.DrawImage(pic2(2), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(2).Size.Width, pic2(2).Size.Height, GraphicsUnit.Pixel, imgAttrs)
            Case 2          ' 珠削除 -
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = (yy + 50 + wYsu * 36) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 3          '移動終了段削除
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = (yy - 33) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)


            Case 4          '移動終了段
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = (yy - 25) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            ' Codes 6–9 index the per-digit images in pic4 directly, and 16–19 index pic3 with
            ' code − 10. Each code has its own offset.
            Case 6          '五珠閉じる
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 25) * m_ratio     'y位置
                g.DrawImage(pic4(wYkbn), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic4(wYkbn).Size.Width, pic4(wYkbn).Size.Height, GraphicsUnit.Pixel, imgAttrs)


            Case 7          '五珠閉じる
                x = (xx + 49 + wYi * 64) * m_ratio           'x位置
                y = (yy - 19) * m_ratio      'y位置
                g.DrawImage(pic4(wYkbn), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic4(wYkbn).Size.Width, pic4(wYkbn).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 8          '五珠閉じる
                x = (xx + 45 + wYi * 64) * m_ratio           'x位置
                y = (yy - 20) * m_ratio     'y位置
                g.DrawImage(pic4(wYkbn), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic4(wYkbn).Size.Width, pic4(wYkbn).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 9          '五珠閉じる
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 25) * m_ratio    'y位置
                g.DrawImage(pic4(wYkbn), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic4(wYkbn).Size.Width, pic4(wYkbn).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 11
                '珠移動
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 126 + wYsu * 36) * m_ratio     'y位置
                g.DrawImage(pic2(2), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(2).Size.Width, pic2(2).Size.Height, GraphicsUnit.Pixel, imgAttrs)
            Case 12          ' 珠削除 -
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = (yy + 16 + wYsu * 36) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 13          '移動終了段削除
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = (yy - 63) * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)
            Case 14        '移動終了段
                x = (xx + 64 + wYi * 64) * m_ratio           'x位置
                y = yy * m_ratio     'y位置
                g.DrawImage(pic2(1), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic2(1).Size.Width, pic2(1).Size.Height, GraphicsUnit.Pixel, imgAttrs)

            Case 16          '五珠開く
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 25) * m_ratio     'y位置
                g.DrawImage(pic3(wYkbn - 10), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic3(wYkbn - 10).Size.Width, pic3(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imgAttrs)	 '開く
            Case 17          '五珠開く
                x = (xx + 52 + wYi * 64) * m_ratio           'x位置
                y = (yy - 25) * m_ratio     'y位置
                g.DrawImage(pic3(wYkbn - 10), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic3(wYkbn - 10).Size.Width, pic3(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imgAttrs)	 '開く

            Case 18          '五珠開く
                x = (xx + 41 + wYi * 64) * m_ratio           'x位置
                y = (yy - 8) * m_ratio     'y位置
                g.DrawImage(pic3(wYkbn - 10), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic3(wYkbn - 10).Size.Width, pic3(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imgAttrs)	 '開く
            Case 19          '五珠開く
                x = (xx + 41 + wYi * 64) * m_ratio           'x位置
                y = (yy - 16) * m_ratio     'y位置
                g.DrawImage(pic3(wYkbn - 10), New Rectangle(New Point(x, y), New Size(w, h)), 0, 0, pic3(wYkbn - 10).Size.Width, pic3(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imgAttrs)	 '開く

        End Select

        ' The resource images and drawing objects are released here; only imgg is returned.
        g.Dispose()
        pic.Dispose()
        DisposeImages(pic2) : DisposeImages(pic3) : DisposeImages(pic4) : DisposeImages(pic5) : DisposeImages(pic6)
        imgAttrs.Dispose()
        Return imgg
    End Function
    ''' <summary>
    ''' Shows the clearing gesture. First every column is drawn with its five bead down and
    ''' one-beads at rest, with a sound and a 200 ms pause. Then 16 frames 25 ms apart lift the five
    ''' beads one column per frame from left to right, frame j lifting columns 1 to j. It leaves an
    ''' empty abacus on OBpic and blocks the UI thread throughout.
    ''' </summary>
    Public Sub 演習ご破算処理(OBpic As PictureBox)
        Dim imgg As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim pic As Image = My.Resources.ソロバン小
        Dim pic6(2) As Image

        Dim m_ratio As Double            '比率
        Dim x As Integer
        Dim y As Integer
        Dim w As Integer
        Dim h As Integer

        Dim imgAttrs As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()

        Dim xx As Integer = 176    'x
        Dim yy As Integer = 334    'y


        xx = 0    'x
        yy = 50    'y

        pic6(1) = My.Resources.珠小_通常
        pic6(2) = My.Resources.珠小_グリーン

        m_ratio = OBpic.Width / (pic.Size.Width + 100)         'OKな比率を計算
        g = Graphics.FromImage(imgg)

        x = xx * m_ratio
        y = yy * m_ratio
        ' 幅の算出
        w = pic.Size.Width * m_ratio        '貼り付ける先の幅
        h = pic.Size.Height * m_ratio
        g.DrawImage(pic, x, y, w, h)

        ' 幅の算出
        w = pic6(1).Size.Width * m_ratio        '貼り付ける先の幅
        h = pic6(1).Size.Height * m_ratio
        Dim iii As Integer
        Dim ii As Integer
        Dim fuyasu As Integer

        For iii = 1 To 15
            x = (xx + 77 - 27 + 64 * (iii - 1)) * m_ratio    '桁

            ' The five beads start at the lowered position that Get_Soroban演習 uses for digits of 5
            ' or more.
            y = (yy + 79 - 36) * m_ratio     '現段の5珠
            g.DrawImage(pic6(1), x, y, w, h)

            For ii = 1 To 4
                y = (yy + 269 - 36 * (5 - ii)) * m_ratio '段
                g.DrawImage(pic6(1), x, y, w, h)  'そろばん珠を表示

            Next
            If iii = 12 - fuyasu And fuyasu <> 0 Then
                fuyasu = fuyasu - 1
            End If
        Next

        PlaySound(My.Resources._2_そろばんの珠を揃える)
        g.Dispose()
        OBpic.Image = imgg
        OBpic.Refresh()
        System.Threading.Thread.Sleep(200)
        ' 五珠を上げる
        PlaySound(My.Resources._3_すべての５珠を上げる)

        Dim j As Integer

        ' imgg is reused: each frame redraws the frame image and all beads into it, and
        ' reassigning OBpic.Image makes the box show the new frame.
        For j = 1 To 16
            g = Graphics.FromImage(imgg)
            x = xx * m_ratio
            y = yy * m_ratio
            ' 幅の算出
            w = pic.Size.Width * m_ratio        '貼り付ける先の幅
            h = pic.Size.Height * m_ratio
            g.DrawImage(pic, x, y, w, h)
            ' 幅の算出
            w = pic6(1).Size.Width * m_ratio        '貼り付ける先の幅
            h = pic6(1).Size.Height * m_ratio
            For iii = 1 To 15

                x = (50 + 64 * (iii - 1)) * m_ratio    '桁

                y = (yy + 79 - 36) * m_ratio     '現段の5珠
                ' Column iii is lifted once j reaches it; at j = 15 all columns are up, and frame
                ' 16 repeats that state.
                If j >= iii Then
                    y = (yy + 20) * m_ratio
                End If

                g.DrawImage(pic6(1), x, y, w, h)

                For ii = 1 To 4
                    y = (yy + 269 - 36 * (5 - ii)) * m_ratio '段

                    g.DrawImage(pic6(1), x, y, w, h)  'そろばん珠を表示

                Next
            Next
            g.Dispose()
            OBpic.Image = imgg
            OBpic.Refresh()
            System.Threading.Thread.Sleep(25)
        Next
    End Sub

    ''' <summary>
    ''' Loads the problem strings (ENM_Nai) for the current gMonLv, gContents and CurrentRow, in
    ''' ENM_No order, into a fresh alMondaiiti. The connection must already be open; callers wrap
    ''' this in Connect_Data and Close_Data. On a database error the message is shown and
    ''' alMondaiiti keeps only the rows read so far.
    ''' </summary>
    Private Sub 問題情報取得()
        Dim SQL As String
        Dim cmd As OleDbCommand
        Dim drs As OleDbDataReader
        Dim moi As moniti
        Dim i As Integer
        Dim wLebel1 As Decimal
        alMondaiiti = New ArrayList    '変数ALの初期化

        wLebel1 = 0
        wkAnswer = 0

        SQL = ""
        SQL = SQL & " SELECT		ENM_Nai, ENM_Font"
        SQL = SQL & " FROM   		[演習問題ﾏｽﾀｰ]"

        SQL = SQL & " WHERE      	ENM_Cd = ?"
        SQL = SQL & "               AND ENM_Contentscd = ?"
        SQL = SQL & "               AND ENM_Gyo = ?"

        SQL = SQL & " ORDER BY           ENM_No"

        ' OleDb binds ? placeholders by position and ignores the parameter names, so the
        ' AddWithValue order must match the WHERE order.
        cmd = New OleDbCommand(SQL, Database.DbConnection)
        cmd.Parameters.AddWithValue("@Cd", gMonLv)
        cmd.Parameters.AddWithValue("@Contentscd", gContents)
        cmd.Parameters.AddWithValue("@Gyo", CurrentRow)
        Try

            drs = cmd.ExecuteReader
            Do While drs.Read = True
                moi.mondai = drs("ENM_Nai")
                alMondaiiti.Add(moi)
            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' drs is still Nothing when ExecuteReader throws, so it is closed only if it was
            ' opened.
            If drs IsNot Nothing Then drs.Close()
            cmd.Dispose()
        End Try

        Mno = CInt(GetRandom(-1, 0, alMondaiiti.Count))
        Mno = 1
    End Sub

#Region "見取り算１桁＿"
    ''' <summary>
    ''' mSQL must exist before any button handler runs SQLExecDt.
    ''' </summary>
    Private Sub fそろばんデータ作成_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mSQL = New clSQL

    End Sub

    ''' <summary>
    ''' Generates addition rows for every exercise with ENS_Kbn 11 and ENS_Cd below 11. For each
    ''' exercise row it sets the three key globals and loads the problems. For each problem it
    ''' resets wRen so its rows start at Ren 1, draws the unhighlighted card, and runs 問題処理. Rows
    ''' are only inserted; nothing here removes earlier rows with the same keys.
    ''' </summary>
    Private Sub GcShapeButton1_Click(sender As Object, e As EventArgs) Handles GcShapeButton1.Click
        wGcd = 0
        Database.Connect_Data()
        Dim SQL As String
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 11) AND (ENS_Cd < 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti

        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()
                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    ' Both indexes follow the loop, so the card, the alMondai terms and the rows'
                    ' problem number (ii + 1) all refer to problem ii.
                    Mno = ii
                    moi = alMondaiiti.Item(ii)
                    Dim wmon As String

                    wmon = moi.mondai
                    wRen = 0
                    wSoroStr = ""

                    ' Must run before 問題処理, which reads the alMondai this call rebuilds.
                    wkMimg = Get_演習問題img(PictureMon)
                    PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
                    PictureMon.Refresh()

                    問題処理(True)
                Next
            Next
        End If
        Database.Close_Data()
    End Sub


    ''' <summary>
    ''' One term or operand of the current problem, kept as its normalized numeric string.
    ''' </summary>
    Private Structure Problem
        Dim mondai As String
    End Structure
    ''' <summary>
    ''' Terms of the current problem. Get_演習問題img rebuilds it for addition, and 問題作成 rebuilds it
    ''' with the two operands of × and ÷.
    ''' </summary>
    Dim alMondai As ArrayList
    ''' <summary>
    ''' Problem strings for the current key trio, filled by 問題情報取得 and indexed by Mno.
    ''' </summary>
    Dim alMondaiiti As ArrayList

    ''' <summary>
    ''' Replays the stored rows of problem 1 of exercise (1, 8, 1) synchronously, sleeping ENS_Wait
    ''' ms after each row on the UI thread. Only kinds 1–3 are acted on, and every frame uses column
    ''' code 0.
    ''' </summary>
    Private Sub GcShapeButton3_Click(sender As Object, e As EventArgs) Handles GcShapeButton3.Click
        gMonLv = 1
        gContents = 8
        CurrentRow = 1


        Database.Connect_Data()

        問題情報取得()

        Database.Close_Data()

        wkMno = 0
        Mno = 0
        wkMimg = Get_演習問題img(PictureMon)
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
        PictureMon.Refresh()

        'ENS_Kbn
        '1-前の数表示画面+From数値指定（前の数ー＞指定を表示）
        '2-前の数ー＞移動中
        '3-移動終了_

        Dim SQL As String

        Database.Connect_Data()

        SQL = ""
        SQL = SQL & " SELECT                  ENS_Ren, ENS_Kbn, ENS_I, ENS_Su, ENS_Bsu, ENS_Gcd, ENS_Ykbn, ENS_Yi, ENS_Ysu, ENS_Wait, ENS_Wav"
        SQL = SQL & " FROM                     演習そろばんﾏｽﾀｰ"
        SQL = SQL & " WHERE                 ENS_Cd = " & gMonLv
        SQL = SQL & "                       AND ENS_Contentscd = " & gContents
        SQL = SQL & "                       AND ENS_Gyo = " & CurrentRow
        SQL = SQL & "                       AND ENS_No = " & Mno + 1
        SQL = SQL & " ORDER BY           ENS_Ren"

        Dim dt As DataTable
        Dim r As DataRow

        dt = mSQL.SQLExecDt(SQL)
        Database.Close_Data()
        If dt.Rows.Count = 0 Then
            Exit Sub '該当レコード無し
        End If

        r = dt.Rows(0)

        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1
            r = dt.Rows(i)

            ' Kind 1 moves the card highlight to row ENS_I. Kind 2 sets gTamaB and gTama from the
            ' before and after totals and draws the before total. Kind 3 draws the after total
            ' against the arrays left by the preceding kind 2 row.
            Select Case r("ENS_Kbn")
                Case 1   '珠領域クリア追加
                    If r("ENS_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    wkMimg = Get_演習問題img(PictureMon)
                    PictureMon.Image = Get_演習問題Himg(PictureMon, r("ENS_I"))
                    PictureMon.Refresh()
                    System.Threading.Thread.Sleep(r("ENS_Wait"))
                Case 2  '前の数ー＞移動中
                    If r("ENS_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    Call Set_gTama(r("ENS_Bsu") / 10000)
                    gTamaB = gTama.Clone
                    Call Set_gTama(r("ENS_Su") / 10000)

                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ENS_Bsu"), 0, r("ENS_Ykbn"), r("ENS_Yi"), r("ENS_Ysu"))
                    PicSoroban.Refresh()
                    System.Threading.Thread.Sleep(r("ENS_Wait"))

                Case 3  '移動end
                    If r("ENS_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ENS_Su"), 0, r("ENS_Ykbn"), r("ENS_Yi"), r("ENS_Ysu"))
                    PicSoroban.Refresh()
                    System.Threading.Thread.Sleep(r("ENS_Wait"))
            End Select

        Next

    End Sub
#End Region
    ''' <summary>
    ''' Adds the terms of alMondai in three-digit groups. The longest term string sets the group
    ''' count. For each group from the left, every term contributes just that group's digits, placed
    ''' at the group's place value plus 4 extra columns. Each term step records a card-highlight row
    ''' before it is animated.
    ''' </summary>
    Private Sub 見取り算処理(Kflg As Boolean)
        Dim ii As Integer
        Dim MM As Problem
        Dim Answer As Decimal
        Answer = 0
        Dim mondai As String
        Dim arts As Decimal
        Dim artss As Decimal
        Dim KeisuStr As String
        Dim wks As Decimal
        Dim wo As Integer
        Dim wk As Integer

        For ii = 1 To alMondai.Count
            MM = alMondai.Item(ii - 1)
            arts = CType(MM.mondai, Decimal)

            mondai = MM.mondai
            ' artss is the longest term length in characters, which counts a minus sign. For
            ' example, terms 123 and −4567 give 5.
            If artss < Len(mondai) Then
                artss = Len(mondai)
            End If

            Answer = Answer + arts

        Next
        '計数=3N
        KeisuStr = ""

        ' Fix(x + 0.99999) rounds up for these lengths, so KeisuStr is zeros padded to a multiple
        ' of 3. For example, artss = 5 gives 6 zeros.
        For wo = 1 To Fix((artss / 3) + 0.99999) * 3    '3で割った整数
            KeisuStr = KeisuStr + "0"
        Next

        Answer = 0
        ' wki = 1 is the leftmost group. Example: artss = 4 gives 2 groups, and term 1234 formats
        ' as 001234. Group 1 is 001 × 10^((2 − 1) × 3 + 4) = 10,000,000 and group 2 is 234 × 10^4
        ' = 2,340,000, together 1234 × 10^4.
        For wki = 1 To Fix((artss / 3) + 0.99999)   '3で割った整数

            wkj = 0

            For wk = 1 To alMondai.Count
                MM = alMondai.Item(wk - 1)
                arts = CType(MM.mondai, Decimal)
                If arts > 0 Then
                    mondai = Format(arts, KeisuStr)
                    arts = CType(Mid(mondai, wki * 3 - 2, 3), Decimal) * 10 ^ ((Fix((artss / 3) + 0.99999) - wki) * 3 + 4)
                Else
                    mondai = Format(arts * -1, KeisuStr)
                    arts = CType(Mid(mondai, wki * 3 - 2, 3), Decimal) * 10 ^ ((Fix((artss / 3) + 0.99999) - wki) * 3 + 4) * -1
                End If

                ' If this group would take the running total below 0, 10^(artss + 3) is added to
                ' the step so the abacus never shows a negative value; the digit string mondai is
                ' converted to a number by +. Example: artss = 3 and total 0 turn a −450,000 step
                ' into +550,000.
                If Answer + arts < 0 Then
                    mondai = "1"
                    For wo = 1 To artss + 3
                        mondai = mondai + "0"
                    Next
                    arts = arts + mondai
                End If

                wkj = wkj + 1
                wkMimg = Get_演習問題img(PictureMon)
                PictureMon.Image = Get_演習問題Himg(PictureMon, wk)
                PictureMon.Refresh()
                '移動begin 問題枠→ソロバン
                更新処理(1, wk, "", "", 0, 0, 0, 0, 1000, 0)

                ' Zero groups are not animated, although the highlight row for the term was
                ' already recorded.
                If arts <> 0 Then
                    演習そろばん処理(PicSoroban, Answer, arts, 400)
                    Answer = Answer + arts
                End If

            Next
        Next wki

        更新処理(4, 0, Answer, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）

        ' gTama and gTamaB are given the same value, so the final frame marks no changed beads.
        Call Set_gTama(Answer / 10000)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 0, 0, 0, 0)

    End Sub

#Region "見取り算１桁＿"
    ''' <summary>
    ''' Same loop as the ENS_Cd &lt; 11 addition generator, but for ENS_Cd 11 and above, and each
    ''' problem goes through 見取り算処理 in three-digit groups instead of whole terms.
    ''' </summary>
    Private Sub GcShapeButton2_Click(sender As Object,
                                     e As EventArgs) Handles GcShapeButton2.Click
        wGcd = 0
        Database.Connect_Data()
        Dim SQL As String
        SQL = ""
        SQL = SQL & " Select                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 11) And (ENS_Cd >= 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti

        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()
                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    Mno = ii
                    moi = alMondaiiti.Item(ii)
                    Dim wmon As String

                    wmon = moi.mondai
                    wRen = 0

                    wkMimg = Get_演習問題img(PictureMon)
                    PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
                    PictureMon.Refresh()

                    見取り算処理(True)
                Next
            Next
        End If
        Database.Close_Data()
    End Sub
#End Region

    ''' <summary>
    ''' Loads exercise (15, 3, 1), draws problem 1's card, and starts timer playback of its stored
    ''' rows through お手本処理.
    ''' </summary>
    Private Sub GcButtonModel_Click(sender As Object, e As EventArgs) Handles GcButtonModel.Click
        gMonLv = 15
        gContents = 3
        CurrentRow = 1
        Database.Connect_Data()
        問題情報取得()
        Database.Close_Data()

        wkMno = 0
        Mno = 0

        wkMimg = Get_演習問題img(PictureMon)
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
        PictureMon.Refresh()

        Call お手本処理()
    End Sub

    ''' <summary>
    ''' Reads the stored steps of the current problem (No = Mno + 1) into SOROrs and starts
    ''' SOROTimer. The first countdown plays the clearing animation and each later one applies one
    ''' row. SORMRen is fixed here as the row count that ends playback.
    ''' </summary>
    Private Sub お手本処理()
        Dim SQL As String

        SQL = ""
        SQL = SQL & " SELECT                ENM_Ren, ESM_Kbn, ESM_I, ESM_Su, ESM_Bsu, ESM_Gcd, ESM_Ykbn, ESM_Yi, ESM_Ysu, ESM_Wait, ESM_Wav"
        SQL = SQL & " FROM                  [演習そろばんﾏｽﾀｰ]"
        SQL = SQL & " WHERE                 ESM_Cd = " & gMonLv
        SQL = SQL & "                       AND ENM_Contentscd = " & gContents
        SQL = SQL & "                       AND ENM_Gyo = " & CurrentRow
        SQL = SQL & "                       AND ENM_No = " & Mno + 1
        SQL = SQL & " ORDER BY           ENM_Ren"

        SOROrs = mSQL.SQLExecDt(SQL)

        Database.Close_Data()

        SORRen = 0      '連番
        SORWait = 0      'wait時間
        SORMRen = SOROrs.Rows.Count
        SOROTimer.Enabled = True    '　正常
        Call OB_EV_Set(GcButtonPause, True, True)
        Call OB_EV_Set(GcButtonRestart, True, False)
    End Sub

    ''' <summary>
    ''' Applies one playback step and sets SORWait to the delay before the next one. Step 0 runs the
    ''' clearing animation and waits 500 ms; step n applies row n − 1 by its kind. Example with 3
    ''' rows: SORRen goes 0, 1, 2, 3 and then becomes 4, which exceeds SORMRen and stops the timer.
    ''' </summary>
    Private Sub お手本Move()

        If SORRen = 0 Then
            Call 演習ご破算処理(PicSoroban)       '画像を消すための見掛け上の動作
            Dim r As DataRow
            If SOROrs.Rows.Count > 1 Then r = SOROrs.Rows(1)
            SORWait = 500
        Else
            Dim r As DataRow
            r = SOROrs.Rows(SORRen - 1)

            Select Case r("ESM_Kbn")
                Case 1   '珠領域クリア追加
                    If r("ESM_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    wkMimg = Get_演習問題img(PictureMon)
                    PictureMon.Image = Get_演習問題Himg(PictureMon, r("ESM_I"))
                    PictureMon.Refresh()
                    SORWait = r("ESM_Wait")

                Case 2   '前の数にそろばんを移動
                    If r("ESM_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    ' The before and after totals go into gTamaB and gTama, so the before frame
                    ' drawn next marks the beads that will change.
                    Call Set_gTama(r("ESM_Bsu") / 10000)
                    gTamaB = gTama.Clone
                    Call Set_gTama(r("ESM_Su") / 10000)

                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ESM_Bsu"), r("ESM_Gcd"), r("ESM_Ykbn"), r("ESM_Yi"), r("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = r("ESM_Wait")

                Case 3   '移動終了そろばんImg更新
                    If r("ESM_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ESM_Su"), r("ESM_Gcd"), r("ESM_Ykbn"), r("ESM_Yi"), r("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = r("ESM_Wait")

                Case 4   '前の数にそろばんを移動 五珠あり
                    If r("ESM_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    ' Kinds 4 and 5 set both arrays from the same total, so no bead is marked.
                    Call Set_gTama(r("ESM_Su") / 10000)
                    gTamaB = gTama.Clone
                    Call Set_gTama(r("ESM_Su") / 10000)

                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ESM_Su"), r("ESM_Gcd"), r("ESM_Ykbn"), r("ESM_Yi"), r("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = r("ESM_Wait")

                Case 5   '移動終了そろばんImg更新 五珠あり
                    If r("ESM_Wav") = 1 Then PlaySound(My.Resources._1_珠を弾く)
                    Call Set_gTama(r("ESM_Su") / 10000)
                    gTamaB = gTama.Clone
                    Call Set_gTama(r("ESM_Su") / 10000)

                    PicSoroban.Image = Get_Soroban演習(PicSoroban, r("ESM_Su"), r("ESM_Gcd"), r("ESM_Ykbn"), r("ESM_Yi"), r("ESM_Ysu"))
                    PicSoroban.Refresh()
                    SORWait = r("ESM_Wait")

                ' Wait-only rows 98 and 99 just delay the next step.
                Case 98, 99
                    SORWait = r("ESM_Wait")
            End Select
        End If

        SORRen += 1

        If SORMRen < SORRen Then    '移動処理Timer
            SOROTimer.Enabled = False    '　正常
            Call OB_EV_Set(GcButtonPause, False, False)
            Call OB_EV_Set(GcButtonRestart, False, False)
        End If
    End Sub


    ''' <summary>
    ''' Counts SORWait down by the timer interval and applies a step once it reaches 0. A 250 ms
    ''' wait with a 100 ms interval fires on the third tick, so each wait is rounded up to whole
    ''' ticks.
    ''' </summary>
    Private Sub SOROTimer_Tick(sender As Object, e As EventArgs) Handles SOROTimer.Tick
        SORWait -= SOROTimer.Interval
        If SORWait <= 0 Then
            お手本Move()
        End If
    End Sub

    Private Sub GcButtonPause_Click(sender As Object, e As EventArgs) Handles GcButtonPause.Click
        ' Clearing SORWait makes the first tick after Restart apply the next step at once.
        SORWait = 0
        SOROTimer.Enabled = False    '　正常
        Call OB_EV_Set(GcButtonPause, True, False)
        Call OB_EV_Set(GcButtonRestart, True, True)

    End Sub

    Private Sub GcButtonRestart_Click(sender As Object, e As EventArgs) Handles GcButtonRestart.Click
        SOROTimer.Enabled = True    '　正常
        Call OB_EV_Set(GcButtonPause, True, True)
        Call OB_EV_Set(GcButtonRestart, True, False)
    End Sub

    ''' <summary>
    ''' Redraws the value 100, marked against whatever gTama and gTamaB hold from the last step.
    ''' </summary>
    Private Sub PicSoroban_Click(sender As Object, e As EventArgs) Handles PicSoroban.Click
        PicSoroban.Image = Get_Soroban演習(PicSoroban, 100, 0, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Inserts one animation step into 演習そろばんﾏｽﾀｰ, keyed by gMonLv, gContents, CurrentRow, problem
    ''' number wkMno + 1 and sequence wRen. Kinds written by this class are 1 (card highlight, wI =
    ''' row), 2 and 3 (before and after of a bead move), 4 (final total), 5 (redraw with a column
    ''' marker), and 98 and 99 (waits only). The connection must be open.
    ''' </summary>
    Private Sub 更新処理(wKbn As Integer, wI As Integer, wsu As String, wBsu As String, wkGcd As Integer, wYkbn As Integer, wYi As Integer, wYsu As Integer, wwait As Integer, wwav As Integer)
        Dim SQL As String
        Dim cmd As OleDbCommand
        '1-数値のクリア
        '2-数値のセット後そろばん消し
        '3-そろばん表示移動なし


        wRen += 1
        'solo更新処理
        On Error GoTo L0

        ' The insert has no column list, so the table must have exactly these 15 columns in this
        ' order. OleDb binds the ? markers by position, not by the names below.
        SQL = ""
        SQL = SQL & " INSERT INTO [演習そろばんﾏｽﾀｰ]"
        SQL = SQL & "      VALUES"
        SQL = SQL & "            (?"  '    ”Cd”
        SQL = SQL & "            ,?"  '    ”Contentscd”
        SQL = SQL & "            ,?"  '    ”Gyo”
        SQL = SQL & "            ,?"  '    ”No”
        SQL = SQL & "            ,?"  '    ”Ren”
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?"
        SQL = SQL & "            ,?)"

        cmd = Database.DbConnection.CreateCommand()

        cmd.CommandText = SQL
        cmd.Parameters.AddWithValue("@Cd", gMonLv)
        cmd.Parameters.AddWithValue("@Contentscd", gContents)
        cmd.Parameters.AddWithValue("@Gyo", CurrentRow)
        cmd.Parameters.AddWithValue("@No", wkMno + 1)
        cmd.Parameters.AddWithValue("@Ren", wRen)
        cmd.Parameters.AddWithValue("@Kbn", wKbn)
        cmd.Parameters.AddWithValue("@I", wI)
        cmd.Parameters.AddWithValue("@Su", wsu)
        cmd.Parameters.AddWithValue("@Bsu", wBsu)
        cmd.Parameters.AddWithValue("@Gcd", wkGcd)
        cmd.Parameters.AddWithValue("@Ykbn", wYkbn)
        cmd.Parameters.AddWithValue("@Yi", wYi)
        cmd.Parameters.AddWithValue("@Ysu", wYsu)
        cmd.Parameters.AddWithValue("@Wait", wwait)
        cmd.Parameters.AddWithValue("@Wav", wwav)
        cmd.ExecuteNonQuery()
        Exit Sub
' Any failure while building or running the insert ends here. wRen has already been advanced, so
' that sequence number is left unused.
L0:
        Call RuntimeErrDsp()
    End Sub
    ''' <summary>
    ''' Animates Su1 × Su2. The multiplicand is placed at 10^wb. For each multiplicand digit from
    ''' the right, that digit's product with every multiplier digit is added, moving one column
    ''' right per multiplier digit; then the multiplicand digit itself is subtracted. When all
    ''' digits are done only the product remains, scaled by 10^4 in the examples traced here.
    ''' </summary>
    Private Sub 掛け算処理(Su1 As Decimal, Su2 As Decimal, waits As Integer)

        Dim wo As Integer
        Dim wk As Integer
        Dim art As Decimal
        Dim Sofuyasu As Integer
        Dim wb As Integer


        Dim Jikyu As Integer  '段数
        Dim ANS As String
        Dim Som As String
        Dim tmp As Decimal
        Dim Answer As Decimal

        Dim fuyasu As Integer = 0
        Dim ji As Decimal
        Dim iAns As Integer '積の桁数

        Sofuyasu = 0
        ANS = CType(Su1, String)
        Som = CType(Su2, String)
        If (Len(Som) + 2) < 2 Then
            Sofuyasu = 4 - (Fix(((Len(ANS) + 2) / 4) + 0.99999) + Fix(((Len(Som) + 2) / 4) + 0.99999))
        Else
            ' For these operands Sofuyasu = 5 − ⌈(len1 + 2) / 4⌉ − ⌈(len2 + 2) / 4⌉, capped at 2
            ' below. For example, two 2-digit operands give 3, which becomes 2.
            Sofuyasu = 5 - (Fix(((Len(ANS) + 2) / 4) + 0.99999) + Fix(((Len(Som) + 2) / 4) + 0.99999))
        End If
        If Sofuyasu >= 3 Then
            Sofuyasu = 2
        End If
        ' wb is the multiplicand's power of ten and fuyasu = wb − 2 that of the first partial
        ' product. Sofuyasu 2 gives wb = 7 and fuyasu = 5.
        wb = Sofuyasu * 3 + 1     '補正
        Jikyu = Fix(((Len(ANS) + 2) / 4) + 0.99999)
        iAns = Jikyu * 3 + wb    '桁数
        fuyasu = (wb - 2)   '見取り算移動数

        Answer = 0

        '被乗数
        tmp = Su1 * 10 ^ wb
        演習そろばん処理(PicSoroban, 0 * 10 ^ wb, tmp, waits)

        Answer = Answer + tmp       '計算のように見せる
        ' Example 50 × 81: 500,000,000 is placed. Digit 0 adds nothing. Digit 5 (ji = 50) adds 50
        ' × 8 × 10^5 = 40,000,000 and 50 × 1 × 10^4 = 500,000, then 5 × 10^8 is removed, leaving
        ' 40,500,000 = 4050 × 10^4.
        For wk = 1 To Len(ANS)
            '桁の計数	100の位=2
            ji = CType(Mid(ANS, Len(ANS) - wk + 1, 1), Decimal) * 10 ^ ((wk - 1))
            更新処理(98, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)            '0以下Wait
            For wo = 1 To Len(Som)
                art = CType(Mid(Som, wo, 1), Decimal)
                ' ji already carries the multiplicand digit's place, and each later multiplier
                ' digit lands one column further right.
                tmp = ji * art * 10 ^ (fuyasu - wo + 1)
                'イメージリターン
                If tmp <> 0 Then
                    更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)            '0以下Wait
                    演習そろばん処理(PicSoroban, Answer, tmp, waits)
                End If
                Answer = Answer + tmp

                ' A frame with a 1xx marker is drawn only between multiplier digits, and its kind
                ' 5 row is recorded only for a non-zero product. Example: wk = 2, wo = 1 and
                ' fuyasu = 5 give 5 − 1 + 1 + 100 + 2 = 107, about column 9.
                If wo <> Len(Som) Then
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, fuyasu - wo + 1 + 100 + wk, 0, 0, 0)

                    PicSoroban.Refresh()
                    If tmp <> 0 Then
                        更新処理(5, 0, Answer, 0, fuyasu - wo + 1 + 100 + wk, 0, 0, 0, 500, 0)        'そろばん更新
                    End If
                End If
            Next
            ' Clears the multiplicand digit just used. Its place is wb + wk − 1 because digits are
            ' taken from the right.
            tmp = CType(Mid(ANS, Len(ANS) - wk + 1, 1), Decimal) * 10 ^ (wb + wk - 1) * -1
            If tmp <> 0 Then
                更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 5, 0)            '0以下Wait
                演習そろばん処理(PicSoroban, Answer, tmp, waits)
            End If
            Answer = Answer + tmp
        Next wk

        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 0, 0, 0, 0)

        PicSoroban.Refresh()
        更新処理(4, 0, Answer, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）

        ' The before and after arrays are equal, so the final frame marks no beads.
        Call Set_gTama(Answer / 10000)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub
    ''' <summary>
    ''' Animates Su1 ÷ Su2 with the truncated quotient Syou. The dividend is placed at 10^7, each
    ''' quotient digit is added at its place from WSzan, and that digit times each divisor digit is
    ''' subtracted. Example 84 ÷ 4: Syou = 21 and WSzan = 9. 840,000,000 becomes 20,040,000,000
    ''' after the first digit and 21,000,000,000 after the second.
    ''' </summary>
    Private Sub 割り算処理(Su1 As Decimal, Su2 As Decimal, waits As Integer)
        Dim tmp As Decimal
        Dim art As Decimal
        Dim wi As Decimal
        Dim artt As Decimal
        Dim Answer As Decimal
        Dim wo As Integer
        Dim wk As Integer

        Answer = 0

        '割り算>>>>
        Dim Zan As Decimal = Su1
        Dim Amount As Decimal = Su2
        Dim Syou As Decimal = Fix(Su1 / Su2)
        Dim ZanStr As String = CType(Zan, String)
        Dim AmountStr As String = CType(Amount, String)
        Dim datas As String = CType(Syou, String)
        Dim Iti As Decimal = 7

        art = CType(Mid(ZanStr, 1, 1), Decimal)
        wi = CType(Mid(AmountStr, 1, 1), Decimal)
        artt = CType(Mid(datas, 1, 1), Decimal)
        Dim WSzan As Decimal
        If Fix(wi * artt) < 10 Then
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas) + 1
        Else
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas)
        End If
        If Fix(art / wi) > 0 Then
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas) + 1
        Else
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas)
        End If

        art = CType(Mid(ZanStr, 1, 1), Decimal)
        wi = CType(Mid(AmountStr, 1, 1), Decimal)
        artt = CType(Mid(datas, 1, 1), Decimal)
        ' WSzan is the place of the quotient's leading digit. It moves one column left when the
        ' divisor's first digit × the quotient's first digit is below 10 and the dividend's first
        ' digit is at least that product. Example 84 ÷ 4: 8 ≥ 4 × 2, giving 7 + 2 + 1 − 2 + 1 = 9.
        If Fix(wi * artt) < 10 Then
            If art >= Fix(wi * artt) Then
                WSzan = Iti + Len(ZanStr) + 1 - Len(datas) + 1
            Else
                WSzan = Iti + Len(ZanStr) + 1 - Len(datas)
            End If
        Else
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas)
        End If

        '一行目の移動
        tmp = Zan * 10 ^ Iti
        演習そろばん処理(PicSoroban, Answer, tmp, waits)
        Answer = Answer + tmp
        For wo = 1 To Len(datas)

            更新処理(98, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)

            art = Mid(datas, wo, 1) * 10 ^ (Len(datas) - wo)
            tmp = art * 10 ^ WSzan
            If tmp = 0 Then tmp = 0
            ' Stops once the remaining quotient digits are all zero; for example, quotient 20
            ' stops at its second digit, after its wait row has been written.
            If Mid(datas, wo, Len(datas) - wo + 1) = 0 Then
                tmp = 0
                Exit For
            End If
            演習そろばん処理(PicSoroban, Answer, tmp, waits)
            Answer = Answer + tmp

            ' Subtracts the quotient digit times each divisor digit, starting from the divisor's
            ' leading digit; each product carries the divisor digit's place and 10^Iti.
            For wk = 1 To Len(AmountStr)
                wi = Mid(AmountStr, wk, 1) * 10 ^ (Len(AmountStr) - wk)
                tmp = art * wi * 10 ^ Iti * -1
                更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
                演習そろばん処理(PicSoroban, Answer, tmp, waits)
                Answer = Answer + tmp
                ' A marker frame and kind 5 row are produced only between divisor digits, and only
                ' for non-zero products.
                If wk <> Len(AmountStr) And tmp <> 0 Then
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 100 + Iti + Len(datas) - wo + Len(AmountStr) - wk + 1, 0, 0, 0)
                    PicSoroban.Refresh()
                    更新処理(5, 0, Answer, 0, 100 + Iti + Len(datas) - wo + Len(AmountStr) - wk + 1, 0, 0, 0, 500, 0)        'そろばん更新
                End If
            Next wk

        Next wo

        更新処理(4, 0, Answer, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 0, 0, 0, 0)
        PicSoroban.Refresh()

        Call Set_gTama(Answer / 10000)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub

    ''' <summary>
    ''' Multiplication that also accepts decimal operands. Both operands are scaled to integers, and
    ''' wb is reduced by the multiplicand's decimal places so the product digits keep their columns.
    ''' wGcd carries a 2xx marker for every move after the multiplicand is placed. Unlike 掛け算処理, no
    ''' marker frames are drawn between digits.
    ''' </summary>
    Private Sub 掛け算処理2(Su1 As Decimal, Su2 As Decimal, waits As Integer)
        wGcd = 0
        Dim tmp As Decimal
        Dim ji As Decimal
        Dim art As Decimal
        Dim Answer As Decimal
        Dim ANS As String = CType(Su1, String)
        Dim Som As String = CType(Su2, String)
        Dim wk As Integer
        Dim wo As Integer
        Dim wb As Integer
        Dim Keta As Integer = 0      '桁数
        Dim Shousu As Integer       '小数桁数
        Dim wStr As String = ANS

        If wStr.IndexOf(".") = -1 Then
            Shousu = 0
        Else
            Shousu = Len(wStr) - 1 - wStr.IndexOf(".")
        End If
        Keta = Shousu
        wStr = CType(Su2, String)
        If wStr.IndexOf(".") = -1 Then
            Keta = Keta + Len(wStr)
        Else
            Keta = Keta + Len(wStr) - 1
        End If
        ' Keta is (multiplicand decimals + multiplier digits) rounded up to a multiple of 3, plus
        ' 1, and at least 7. For 1.5 × 12: 1 + 2 = 3, giving 4, raised to 7.
        Keta = Fix(Keta / 3 + 0.99999) * 3 + 1
        If Keta < 7 Then Keta = 7

        wStr = CType(Su1, String)
        Dim wStr2 As String = CType(Su2, String)
        Dim GcdIti As Integer
        ' GcdIti is 0 for two integers. Otherwise it is 200 + Keta + 1, reduced by the
        ' multiplier's integer length + 1. For a multiplier below 1 it is instead raised by the
        ' count of leading zeros of its digits without the point, minus 2. Example 1.5 × 12: 208 −
        ' 3 = 205.
        If wStr.IndexOf(".") = -1 And wStr2.IndexOf(".") = -1 Then
            GcdIti = 0
        Else
            GcdIti = 200 + Keta + 1
            wStr = CType(Fix(Su2), String)
            If wStr = "0" Then
                wStr = CType(Su2, String)
                wStr = wStr.Replace(".", "")
                tmp = CType(wStr, Decimal)
                wStr2 = CType(tmp, String)
                wStr = wStr.Replace(wStr2, "")
                GcdIti = GcdIti + Len(wStr) - 2
            Else
                GcdIti = GcdIti - Len(wStr) - 1
            End If
        End If

        ' wb drops by the multiplicand's decimal places as the operand becomes an integer; for
        ' example, 1.5 becomes 15 with wb = 6.
        wStr = ANS
        If wStr.IndexOf(".") = -1 Then
            wb = Keta
        Else
            wb = Keta - (Len(wStr) - 1 - wStr.IndexOf("."))
            Su1 = Su1 * 10 ^ (Len(wStr) - 1 - wStr.IndexOf("."))
            ANS = CType(Su1, String)
        End If
        wStr = Som
        If wStr.IndexOf(".") <> -1 Then
            Su2 = Su2 * 10 ^ (Len(wStr) - 1 - wStr.IndexOf("."))
            Som = CType(Su2, String)
        End If

        '被乗数
        tmp = Su1 * 10 ^ wb
        演習そろばん処理(PicSoroban, 0, tmp, waits)
        Answer = Answer + tmp
        ' wGcd is set only after the multiplicand is placed, so that placement is recorded with
        ' code 0 and every later move with GcdIti.
        wGcd = GcdIti

        ' Example 1.5 × 12 after scaling: 15 × 10^6 is placed. Digit 5 adds 50,000 and 10,000 and
        ' clears 5,000,000; digit 1 adds 100,000 and 20,000 and clears 10,000,000, leaving
        ' 180,000.
        For wk = 1 To Len(ANS)
            ji = Mid(ANS, Len(ANS) - wk + 1, 1) * 10 ^ (wk - 1)
            更新処理(98, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
            For wo = 1 To Len(Som)
                art = CType(Mid(Som, wo, 1), Decimal)
                tmp = ji * art * 10 ^ (wb - 2 - wo + 1)
                If tmp <> 0 Then
                    更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
                    演習そろばん処理(PicSoroban, Answer, tmp, waits)
                End If
                Answer = Answer + tmp
            Next
            tmp = Mid(ANS, Len(ANS) - wk + 1, 1) * 10 ^ (wb + wk - 1) * -1
            If tmp <> 0 Then
                更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 5, 0)
                演習そろばん処理(PicSoroban, Answer, tmp, waits)
            End If
            Answer = Answer + tmp
        Next wk

        更新処理(4, 0, Answer, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）

        Call Set_gTama(Answer / 10000)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, wGcd, 0, 0, 0)
        PicSoroban.Refresh()
        ' Reset so the next problem starts without a marker.
        wGcd = 0
    End Sub

    ''' <summary>
    ''' Division that can show decimals. The quotient is computed with ihyouji extra digits, decimal
    ''' operands are scaled to integers, and the dividend is placed at 10^Iti. For each non-zero
    ''' quotient digit, the digit is added at its place and digit × each divisor digit is
    ''' subtracted. LabelMon2 must already be set by 問題作成 for the same problem, because it decides
    ''' ihyouji.
    ''' </summary>
    Private Sub 割り算処理2(Su1 As Decimal, Su2 As Decimal, waits As Integer)
        Dim tmp As Decimal
        Dim art As Decimal
        Dim wi As Decimal
        Dim Answer As Decimal
        Dim wo As Integer
        Dim wk As Integer
        Dim Seki As String
        Dim Zan As Decimal
        Dim Amount As Decimal
        Dim Syou As Decimal
        Dim datas As String
        Dim Hosei As Integer
        Dim Shousu As Integer
        Dim ZanStr As String
        Dim AmountStr As String
        Dim Kotae As Decimal = Su1 / Su2
        Dim Iti As Decimal
        Dim WSzan As Decimal
        Dim wStr As String
        Dim wStr2 As String
        Dim wStr3 As String
        Dim GcdIti As Integer
        Dim ihyouji As Integer

        If LabelMon2.Text = "" Then
            ihyouji = 4
        Else
            ihyouji = 1
        End If

        ' An exact quotient needs no extra digits, whatever LabelMon2 shows.
        If Su1 / Su2 = Fix(Su1 / Su2) Then
            ihyouji = 0
        End If

        Answer = 0

        Zan = Su1
        Amount = Su2

        If ihyouji = 0 Then
            Syou = Fix(Su1 / Su2)
        Else
            ' Example 7 ÷ 3 with no yen sign: Fix(70000 / 3) = 23333, so five quotient digits are
            ' animated.
            Syou = Fix(Su1 * 10 ^ ihyouji / Su2)
        End If

        ZanStr = CType(Zan, String)
        AmountStr = CType(Amount, String)
        datas = CType(Syou, String)

        Shousu = 0
        wStr = CType(Fix(Su1), String)
        ' Iti places the dividend. It is 4 when the integer part has more than 6 digits, otherwise
        ' 7, minus the dividend's decimal places; in the 7 case, 3 is added back if that drops to
        ' 0 or below.
        If Len(wStr) > 6 Then
            If ZanStr.IndexOf(".") = -1 Then
                Iti = 4
            Else
                Iti = 4 - (Len(ZanStr) - 1 - ZanStr.IndexOf("."))
                Shousu = Len(ZanStr) - 1 - ZanStr.IndexOf(".")
            End If
        Else
            If ZanStr.IndexOf(".") = -1 Then
                Iti = 7
            Else
                Iti = 7 - (Len(ZanStr) - 1 - ZanStr.IndexOf("."))
                If Iti <= 0 Then Iti = Iti + 3
                Shousu = Len(ZanStr) - 1 - ZanStr.IndexOf(".")
            End If
        End If

        wStr = CType(Su1, String)
        wStr2 = CType(Su2, String)
        wStr3 = CType(Kotae, String)
        ' GcdIti is 0 unless an operand or the exact quotient has a decimal point. Then it is 200
        ' + Iti + Shousu + 1, increased by the divisor's integer length + 1, or for a divisor
        ' below 1 by 2 minus the count of its leading zeros.
        If wStr.IndexOf(".") = -1 And wStr2.IndexOf(".") = -1 And wStr3.IndexOf(".") = -1 Then
            GcdIti = 0
        Else
            GcdIti = 200 + Iti + Shousu + 1
            wStr = CType(Fix(Su2), String)
            If wStr = "0" Then
                wStr = CType(Su2, String)
                wStr = wStr.Replace(".", "")
                tmp = CType(wStr, Decimal)
                wStr2 = CType(tmp, String)
                wStr = wStr.Replace(wStr2, "")
                GcdIti = GcdIti + 2 - Len(wStr)
            Else
                GcdIti = GcdIti + Len(wStr) + 1
            End If
        End If

        If ZanStr.IndexOf(".") <> -1 Then
            Su1 = Su1 * 10 ^ (Len(ZanStr) - 1 - ZanStr.IndexOf("."))
            Zan = Su1
            ZanStr = CType(Zan, String)
        End If
        If AmountStr.IndexOf(".") <> -1 Then
            Su2 = Su2 * 10 ^ (Len(AmountStr) - 1 - AmountStr.IndexOf("."))
            Amount = Su2
            AmountStr = CType(Amount, String)
        End If

        art = CType(Mid(AmountStr, 1, 1), Decimal)
        wi = CType(Mid(CType(Syou, String), 1, 1), Decimal)
        tmp = art * wi
        art = CType(Mid(ZanStr, 1, 1), Decimal)
        ' Hosei adds one column when the dividend's first digit is at least the divisor's first
        ' digit × the quotient's first digit. Example 84 ÷ 4: 8 ≥ 8, so WSzan = 7 + 2 + 1 − 2 + 1
        ' = 9 and Hosei = 1.
        If art >= tmp Then
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas) + 1
            Hosei = 1
        Else
            WSzan = Iti + Len(ZanStr) + 1 - Len(datas)
            Hosei = 0
        End If

        '一行目の移動
        tmp = Zan * 10 ^ Iti
        演習そろばん処理(PicSoroban, Answer, tmp, waits)
        Answer = Answer + tmp
        wGcd = GcdIti

        For wo = 1 To Len(datas)
            更新処理(98, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
            art = Mid(datas, wo, 1) * 10 ^ (Len(datas) - wo)
            ' Zero quotient digits are skipped entirely, though their wait row (98) has already
            ' been written.
            If art <> 0 Then
                tmp = art * 10 ^ WSzan
                更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
                演習そろばん処理(PicSoroban, Answer, tmp, waits)
                Answer = Answer + tmp

                For wk = 1 To Len(AmountStr)
                    art = CType(Mid(datas, wo, 1), Decimal)
                    wi = CType(Mid(AmountStr, wk, 1), Decimal)
                    Seki = CType(art * wi, String)
                    ' Example 84 ÷ 4, first digit 2: 2 × 4 × 10^(7 + 2 − 1 − 1 + 1) = 800,000,000
                    ' is taken from the dividend 840,000,000.
                    tmp = art * wi * 10 ^ (Iti + Len(ZanStr) - wo - wk + Hosei) * -1
                    If tmp <> 0 Then
                        更新処理(99, 0, 0, 0, 0, 0, 0, 0, waits / 4, 0)
                        演習そろばん処理(PicSoroban, Answer, tmp, waits)
                    End If
                    Answer = Answer + tmp
                Next wk
            End If
        Next wo

        更新処理(4, 0, Answer, 0, 0, 0, 0, 0, 0, 0)        '更新処理（そろばん演習計算）

        Call Set_gTama(Answer / 10000)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban演習(PicSoroban, Answer, wGcd, 0, 0, 0)
        PicSoroban.Refresh()
        wGcd = 0
    End Sub

#Region "掛算見取り算１桁"
    ''' <summary>
    ''' Multiplication generator for ENS_Kbn 12 and ENS_Cd below 11. For each problem it resets
    ''' wRen, parses the operands with 問題作成, and runs 掛け算処理 with a 1000 ms wait. 問題作成 must run
    ''' first, since it rebuilds alMondai with the two operands read here.
    ''' </summary>
    Private Sub GcShapeButton4_Click(sender As Object, e As EventArgs) Handles GcShapeButton4.Click
        wGcd = 0
        Database.Connect_Data()
        Dim SQL As String
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 12) AND (ENS_Cd < 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti

        Dim a1 As Decimal   '被乗数
        Dim a2 As Decimal   '乗数
        Dim wSu As String

        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()

                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    Mno = ii
                    moi = alMondaiiti.Item(ii)

                    wSu = moi.mondai

                    wRen = 0
                    wSoroStr = ""

                    問題作成()
                    '被乗数乗数取得 掛け算用

                    MM = alMondai.Item(0)
                    a1 = CType(MM.mondai, Decimal)
                    MM = alMondai.Item(1)
                    a2 = CType(MM.mondai, Decimal)

                    moi = alMondaiiti.Item(Mno)

                    wSu = moi.mondai

                    掛け算処理(a1, a2, 1000)

                Next
            Next
        End If
        Database.Close_Data()
    End Sub
#End Region

    ''' <summary>
    ''' Plays back problem 6 (index 5) of exercise (9, 11, 1) by timer; 問題作成 fills the operand
    ''' labels first.
    ''' </summary>
    Private Sub GcShapeButton5_Click(sender As Object, e As EventArgs) Handles GcShapeButton5.Click
        gMonLv = 9
        gContents = 11
        CurrentRow = 1
        Dim ii As Integer = 6
        Database.Connect_Data()
        問題情報取得()
        Database.Close_Data()

        wkMno = ii - 1
        Mno = ii - 1
        問題作成()

        Call お手本処理()
    End Sub

    ''' <summary>
    ''' Same as the ENS_Cd &lt; 11 multiplication generator, but for ENS_Cd 11 and above, using
    ''' 掛け算処理2, which accepts decimal operands.
    ''' </summary>
    Private Sub GcShapeButton6_Click(sender As Object, e As EventArgs) Handles GcShapeButton6.Click
        wGcd = 0
        Database.Connect_Data()
        Dim SQL As String
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 12) AND (ENS_Cd >= 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti


        Dim a1 As Decimal   '被乗数
        Dim a2 As Decimal   '乗数
        Dim wSu As String

        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()
                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    Mno = ii
                    moi = alMondaiiti.Item(ii)
                    wSu = moi.mondai
                    wRen = 0
                    wSoroStr = ""
                    問題作成()
                    '被乗数乗数取得 掛け算用

                    MM = alMondai.Item(0)
                    a1 = CType(MM.mondai, Decimal)
                    MM = alMondai.Item(1)
                    a2 = CType(MM.mondai, Decimal)


                    moi = alMondaiiti.Item(Mno)
                    wSu = moi.mondai

                    掛け算処理2(a1, a2, 1000)
                Next
            Next
        End If
        Database.Close_Data()
    End Sub

    Private Sub LabelMon2_Click(sender As Object, e As EventArgs) Handles LabelMon2.Click

    End Sub

#Region "割り算見取り算１桁"
    ''' <summary>
    ''' Division generator for ENS_Kbn 13 and ENS_Cd below 11, using 割り算処理 with truncated
    ''' whole-number quotients.
    ''' </summary>
    Private Sub GcShapeButton7_Click(sender As Object,
                                     e As EventArgs) Handles GcShapeButton7.Click
        Dim SQL As String
        wGcd = 0
        Database.Connect_Data()
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 13) AND (ENS_Cd < 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti

        Dim a1 As Decimal   '被除数
        Dim a2 As Decimal   '除数
        Dim wSu As String
        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()
                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    Mno = ii
                    moi = alMondaiiti.Item(ii)
                    wSu = moi.mondai
                    wRen = 0
                    wSoroStr = ""
                    問題作成()

                    MM = alMondai.Item(0)
                    a1 = CType(MM.mondai, Decimal)
                    MM = alMondai.Item(1)
                    a2 = CType(MM.mondai, Decimal)


                    moi = alMondaiiti.Item(Mno)
                    wSu = moi.mondai

                    割り算処理(a1, a2, 1000)
                Next
            Next
        End If
        Database.Close_Data()
    End Sub
#End Region
#Region "割り算見取り算１桁"
    ''' <summary>
    ''' Division generator for ENS_Cd 11 and above, using 割り算処理2. 問題作成 sets LabelMon2 first, which
    ''' decides how many quotient decimals are animated.
    ''' </summary>
    Private Sub GcShapeButton8_Click(sender As Object, e As EventArgs) Handles GcShapeButton8.Click
        Dim SQL As String
        wGcd = 0
        Database.Connect_Data()
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " WHERE                   (ENS_Kbn = 13) AND (ENS_Cd >= 11)"
        SQL = SQL & " ORDER BY           ENS_Cd, ENS_Contentscd, ENS_Gyo"


        Dim dt As DataTable
        Dim r As DataRow

        Dim MM As Problem

        Dim moi As moniti
        Dim a1 As Decimal   '被除数
        Dim a2 As Decimal   '除数
        Dim wSu As String

        dt = mSQL.SQLExecDt(SQL)
        If dt.Rows.Count <> 0 Then
            r = dt.Rows(0)
            Dim i As Integer    'table作成
            For i = 0 To dt.Rows.Count - 1
                r = dt.Rows(i)

                gMonLv = r("ENS_Cd")
                gContents = r("ENS_Contentscd")
                CurrentRow = r("ENS_Gyo")

                問題情報取得()
                Dim ii As Integer
                For ii = 0 To alMondaiiti.Count - 1
                    '問題の作成  枝番号 = 0

                    'solo更新処理
                    wkMno = ii
                    Mno = ii
                    moi = alMondaiiti.Item(ii)
                    wSu = moi.mondai
                    wRen = 0
                    wSoroStr = ""
                    問題作成()

                    MM = alMondai.Item(0)
                    a1 = CType(MM.mondai, Decimal)
                    MM = alMondai.Item(1)
                    a2 = CType(MM.mondai, Decimal)


                    moi = alMondaiiti.Item(Mno)
                    wSu = moi.mondai

                    割り算処理2(a1, a2, 1000)
                Next
            Next
        End If
        Database.Close_Data()
    End Sub
#End Region

    ''' <summary>
    ''' Runs 掛け算処理 on 50 × 81 directly. Its rows are written under whatever keys, wkMno and wRen the
    ''' form currently holds.
    ''' </summary>
    Private Sub GcShapeButton9_Click(sender As Object, e As EventArgs) Handles GcShapeButton9.Click
        Dim a1 As Decimal   '被乗数
        Dim a2 As Decimal   '乗数

        a1 = 50
        a2 = 81

        Call 掛け算処理(a1, a2, 1000)
    End Sub

    ''' <summary>
    ''' One problem string as read from ENM_Nai.
    ''' </summary>
    Private Structure moniti
        Dim mondai As String    '問題
    End Structure

    ''' <summary>
    ''' Sequence number of the current problem's rows. Handlers reset it to 0 for each problem, and
    ''' 更新処理 increments it before each insert, so numbering starts at 1.
    ''' </summary>
    Dim wRen As Integer
    Dim wSoroStr As String

    ''' <summary>
    ''' Loop counters of 見取り算処理, kept as fields.
    ''' </summary>
    Dim wki As Integer
    Dim wkj As Integer

    ''' <summary>
    ''' Expected answer of the current problem: the term sum from Get_演習問題img, or the rounded
    ''' product or quotient from 問題作成.
    ''' </summary>
    Dim wkAnswer As Decimal


    ''' <summary>
    ''' Parses the current problem as "a*b" or "a/b", optionally containing a yen sign. It shows the
    ''' formatted expression in GcLabelMon, moves the sign to LabelMon2, computes wkAnswer, and
    ''' rebuilds alMondai with the two operands. The problem must contain "*" or "/", since strArray
    ''' is assigned only in those branches.
    ''' </summary>
    Private Sub 問題作成()
        If alMondaiiti.Count <= Mno Then Mno = 0

        Dim moi As moniti
        moi = alMondaiiti.Item(Mno)
        Dim Smon As String

        Smon = moi.mondai
        gLOG_Mon = Smon

        LabelMon2.Text = ""
        GcLabelMon.Text = ""

        Dim strArray() As String
        Dim Na As Integer   '商+横計上数
        Dim Esp As Decimal      '空白
        Na = CountChar(Smon, ",") + CountChar(Smon, ".")

        If Smon.IndexOf("\") <> -1 Then
            Esp = (GcLabelMon.Width - LabelMon2.Width) / (Len(Smon) - 1 - Na + 0.3 * Na)
        Else
            Esp = (GcLabelMon.Width - LabelMon2.Width) / (Len(Smon) - Na + 0.3 * Na)
        End If

        Dim mon As Decimal
        Dim wmon As Problem

        If Smon.IndexOf("*") <> -1 Then     '*がある時
            If Smon.IndexOf("\") <> -1 Then
                ' The yen sign is removed before splitting so both operands parse as numbers. Its
                ' presence is kept in LabelMon2.Text, which the rounding below and 割り算処理2 test.
                Smon = Smon.Replace("\", "")
                LabelMon2.Text = "\"
                LabelMon2.Refresh()
            End If

            strArray = Smon.Split("*")
            ' Display formatting adds thousands separators and up to 12 decimals without trailing
            ' zeros; for example, 1234.50 shows as 1,234.5.
            GcLabelMon.Text = Format(CType(strArray(0), Decimal), "##,##0.############") + " × " + Format(CType(strArray(1), Decimal), "##,##0.############")

            GcLabelMon.Refresh()

            LabelMon2.Refresh()
            Me.Refresh()

            If LabelMon2.Text = "\" Then
                ' With a yen sign the product is rounded half up to a whole number, otherwise to
                ' three decimals by way of × 1000. For example, 2.5 × 0.5 = 1.25 gives 1 with the
                ' sign and 1.25 without it.
                wkAnswer = Fix(CType(strArray(0), Double) * CType(strArray(1), Double) + 0.5)
            Else
                wkAnswer = Fix(CType(strArray(0), Double) * CType(strArray(1), Double) * 1000 + 0.5) / 1000
            End If


        ElseIf Smon.IndexOf("/") <> -1 Then     '/がある時
            If Smon.IndexOf("\") <> -1 Then
                Smon = Smon.Replace("\", "")
                LabelMon2.Text = "\"
            End If

            strArray = Smon.Split("/")
            GcLabelMon.Text = Format(CType(strArray(0), Decimal), "##,##0.############") + " ÷ " + Format(CType(strArray(1), Decimal), "##,##0.############")
            Me.Refresh()
            ' Same rounding for division. Example 7 / 3 with no yen sign: Fix(7000 / 3 + 0.5) /
            ' 1000 = 2.333.
            If LabelMon2.Text = "\" Then
                wkAnswer = Fix(CType(strArray(0), Double) / CType(strArray(1), Double) + 0.5)
            Else
                wkAnswer = Fix(CType(strArray(0), Double) * 1000 / CType(strArray(1), Double) + 0.5) / 1000
            End If
        End If

        '問題の作成
        alMondai = New ArrayList

        ' Operands are normalized through Decimal before storage, so for example "012" reaches the
        ' calculation routines as "12".
        For Each val As String In strArray
            mon = CType(val, Decimal)
            wmon.mondai = CType(mon, String)
            alMondai.Add(wmon)
        Next

        Call OB_EV_Set(GcLabelMon, True, True)
        Call OB_EV_Set(LabelMon2, True, True)
    End Sub
End Class
