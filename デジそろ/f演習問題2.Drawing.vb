' Builds the exercise screen's graphics: a scaled problem sheet listing the current question's
' comma-separated terms in 5-, 10- or 15-row layouts, a variant that highlights one row beneath
' the stored sheet image wkMimg, and an animation of adding a signed number to an abacus. Drawing
' the sheet also rebuilds alMondai and wkAnswer from the question chosen by _questionNo, which
' wraps to 0 when out of range. The animation runs top-down: the column-by-column adder calls the
' per-column routine for every changed digit. That routine calls the frame routine once per bead
' group, which sets gTama and gTamaB and draws through Get_Soroban演習. Every step blocks the
' calling thread with Thread.Sleep between frames.
Imports System.Threading
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Buttons
Imports System.Drawing.Imaging
Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Renders the current question's problem sheet into a new bitmap the size of OBpic. It also
    ''' rebuilds alMondai and wkAnswer from the question's terms, so calling it changes the form's
    ''' answer state as well as producing the image.
    ''' </summary>
    Private Function Get_演習問題img(ByVal OBpic As PictureBox) As Image
        '-------------------------------------------------------------------------------
        Dim bmp As New Bitmap(OBpic.Width, OBpic.Height)               'Graphicsオブジェクトにひも付くBitmap
        Dim g As Graphics                                                    'Graphicsオブジェクト
        Dim img As Image = My.Resources.演習問題枠                            'ベースイメージ
        Dim x, y, width, height, i, n As Integer
        Dim j As Double
        Dim ia As New ImageAttributes()
        Dim cm As New ColorMatrix()                                          'カラーマトリックスオブジェクト作成
        Dim mondaiS As moniti
        Dim wre1 As String
        Dim wString As String                                                '表示文字列
        Dim wre2 As Decimal
        Dim wre4 As String
        Dim wkmondai As ProblemEntry
        Dim fontzs As Decimal
        Dim fontR, font_3, font_4, font_5, font_6 As Font
        Dim brush_kiso, brushH As SolidBrush                                 'ブラシ
        Dim strFormat As New StringFormat()
        strFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft  '　右向きの文字列

        'フォントオブジェクト作成
        j = OBpic.Height / img.Size.Height
        '問題　演習画面
        fontzs = 16.5 * j
        fontR = New Font("ＭＳ 明朝", fontzs, FontStyle.Regular) 'ＭＳ 明朝フォントオブジェクト作成
        fontzs = 21 * j
        font_3 = New Font("メイリオ", fontzs, FontStyle.Regular) 'メイリオフォントオブジェクト作成

        fontzs = 31.5 * j
        ' There are three sizes of the same face for term values, one per layout: 31.5, 25.5 and
        ' 19.5 design points for 5, 10 and 15 rows, so a smaller row pitch gets a smaller font.
        font_4 = New Font("soloburn", fontzs, FontStyle.Regular) 'soloburnフォントオブジェクト作成
        fontzs = 25.5 * j
        font_5 = New Font("soloburn", fontzs, FontStyle.Regular) 'soloburnフォントオブジェクト作成
        fontzs = 19.5 * j
        font_6 = New Font("soloburn", fontzs, FontStyle.Regular) 'soloburnフォントオブジェクト作成

        'ブラシオブジェクト
        brush_kiso = New SolidBrush(Color.FromArgb(255, 0, 0, 0)) '黒ブラシ
        brushH = New SolidBrush(Color.FromArgb(255, 255, 250, 105)) 'ハイライト色ブラシ
        g = Graphics.FromImage(bmp)                                 'Graphicsオブジェクトのひも付け
        '-------------------------------------------------------------------------------
        width = img.Size.Width * j
        height = img.Size.Height * j
        '--------　No 行の表示処理
        x = 5 * j
        y = 14.5 * j
        g.DrawString("No.", fontR, brush_kiso, x, y)                 'もんだい描き
        x = 164 * j
        y = 6.5 * j
        g.DrawString("もんだい", font_3, brush_kiso, x, y)                 'もんだい描き

        '元に戻す場合
        If alMondaiiti.Count <= _questionNo Then
            _questionNo = 0
        End If
        wkMno = _questionNo
        '問題文の取得
        mondaiS = DirectCast(alMondaiiti.Item(_questionNo), moniti)
        wre1 = mondaiS.mondai
        ' Terms are comma-separated, and their count chooses the layout: up to 5 terms gives
        ' layout 1 (row pitch 75), 6 to 10 gives layout 2 (pitch 60), and more gives layout 3
        ' (pitch 49). For example, "120,-35,8" yields 3 terms and layout 1.
        Dim strArray() As String = wre1.Split(",")
        If strArray.Count <= 5 Then
            i = 1
        ElseIf strArray.Count <= 10 Then
            i = 2
        Else
            i = 3
        End If

        n = 0
        ' Draws the row numbers 1 to 5, 10 or 15 for the chosen layout whatever the actual term
        ' count, plus the "\" string on row 1 in the value font. The x formula shifts by digit
        ' count: for "1" it gives 3 + (47 - 11)/2 - 5 = 16 design pixels, and for "10" it gives
        ' 10.5.
        Do
            n = n + 1
            wre4 = n
            Select Case i
                Case 1
                    x = (3 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                    ' This is row n's top in layout 1; for example, row 2 sits at 46 + 75 + 26.5 =
                    ' 147.5 design pixels before scaling.
                    y = (46 + (75 * (n - 1)) + 26.5) * j
                    g.DrawString(n, fontR, brush_kiso, x, y)                 'もんだい描き
                    If n = 1 Then
                        x = (45 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                        y = (43 + (75 * (n - 1)) + 26.5) * j
                        g.DrawString("\", font_4, brush_kiso, x, y)                 'もんだい描き
                    End If
                    If n = 5 Then Exit Do
                Case 2
                    x = (3 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                    y = (56 + (60 * (n - 1)) + 19) * j
                    g.DrawString(n, fontR, brush_kiso, x, y)                 'もんだい描き
                    If n = 1 Then
                        x = (46 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                        y = (52 + (60 * (n - 1)) + 19) * j
                        g.DrawString("\", font_5, brush_kiso, x, y)                 'もんだい描き
                    End If
                    If n = 10 Then Exit Do
                Case 3
                    x = (3 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                    y = (52 + (49 * (n - 1)) + 13.5) * j
                    g.DrawString(n, fontR, brush_kiso, x, y)                 'もんだい描き
                    If n = 1 Then
                        x = (46 + ((47 - ((22 * Len(wre4)) / 2)) / 2) - 5) * j
                        y = (52 + (49 * (n - 1)) + 13.5) * j
                        g.DrawString("\", font_6, brush_kiso, x, y)                 'もんだい描き
                    End If
                    If n = 15 Then Exit Do
            End Select
        Loop
        n = 0
        wkAnswer = 0
        alMondai = New ArrayList
        ' The Decimal loop variable converts each string term, which is appended to alMondai and
        ' summed into wkAnswer, so after the loop wkAnswer holds the sum of all terms. A term that
        ' is not numeric throws here.
        For Each wre2 In strArray
            wkmondai.mondai = wre2
            alMondai.Add(wkmondai)
            wkAnswer += wre2
            n = n + 1
            'マイナス作成
            If wre2 < 0 Then
                wString = Format(wre2 * -1, "#,###,###,##0-")                  '再文字列
            Else
                wString = Format(wre2, "#,###,###,##0")                        '再文字列
            End If

            ' The right-to-left format makes x (388 or 390 design pixels) act as the right edge,
            ' so digits line up by place. Rows use the same pitches as the row numbers, so terms
            ' beyond the fifteenth land below row 15 with no number beside them.
            Select Case i
                Case 1
                    x = 390 * j
                    y = (43 + (75 * (n - 1)) + 26.5) * j
                    g.DrawString(wString, font_4, brush_kiso, x, y, strFormat)                 'もんだい描き
                Case 2
                    x = 388 * j
                    y = (52 + (60 * (n - 1)) + 19) * j
                    g.DrawString(wString, font_5, brush_kiso, x, y, strFormat)                 'もんだい描き
                Case 3
                    x = 388 * j
                    y = (52 + (49 * (n - 1)) + 13.5) * j
                    g.DrawString(wString, font_6, brush_kiso, x, y, strFormat)                 'もんだい描き
            End Select

        Next

        ' The debug label shows the total just computed.
        GcLabelDebug.Text = wkAnswer
        'リサイズ値設定        
        width = img.Size.Width * j
        height = img.Size.Height * j
        ' The frame is drawn last, on top of the text already on the bitmap, stretched to the
        ' scaled width and height.
        g.DrawImage(img, 0, 0, width, height)                               'ベースイメージをGraphicオブジェクトへ描画
        ' Everything created here except bmp is disposed; the returned bitmap belongs to the
        ' caller.
        g.Dispose()                                                            'Graphicオブジェクトの解放
        fontR.Dispose()
        font_3.Dispose()
        font_4.Dispose()
        font_5.Dispose()
        font_6.Dispose()
        brush_kiso.Dispose()
        brushH.Dispose()
        img.Dispose()
        strFormat.Dispose()

        Return bmp
    End Function

    ''' <summary>
    ''' Draws a highlight band behind row Hgyo (counted from 1) of the current question's layout,
    ''' then paints wkMimg over it at that image's own pixel size. A Hgyo outside the layout's 1 to
    ''' 5, 10 or 15 rows leaves no band. Unlike Get_演習問題img, the scale j here comes from widths.
    ''' </summary>
    Private Function Get_演習問題Himg(ByVal OBpic As PictureBox, ByVal Hgyo As Integer) As Image
        '-------------------------------------------------------------------------------
        Dim bmp As New Bitmap(OBpic.Width, OBpic.Height)               'Graphicsオブジェクトにひも付くBitmap
        Dim g As Graphics                                                    'Graphicsオブジェクト
        Dim img As Image = My.Resources.演習問題枠                            'ベースイメージ
        Dim y, width, height, i, n As Integer
        Dim j As Double
        Dim ia As New ImageAttributes()
        Dim cm As New ColorMatrix()                                          'カラーマトリックスオブジェクト作成
        Dim mondaiS As moniti
        Dim wre1 As String
        Dim ua As Integer
        Dim pmojisu As String                                                '表示文字列

        Dim brush_kiso, brushH As SolidBrush                                 'ブラシ
        j = OBpic.Width / img.Size.Width        'フォント拡大率取得
        'ブラシオブジェクト
        brush_kiso = New SolidBrush(Color.FromArgb(255, 0, 0, 0)) '黒ブラシ
        brushH = New SolidBrush(Color.FromArgb(255, 255, 250, 105)) 'ハイライト色ブラシ
        g = Graphics.FromImage(bmp)                                 'Graphicsオブジェクトのひも付け
        '-------------------------------------------------------------------------------
        width = img.Size.Width * j
        height = img.Size.Height * j

        '元に戻す場合
        If alMondaiiti.Count <= _questionNo Then
            _questionNo = 0
        End If
        wkMno = _questionNo
        '問題文の取得
        mondaiS = DirectCast(alMondaiiti.Item(_questionNo), moniti)
        wre1 = mondaiS.mondai
        Dim strArray() As String = wre1.Split(",")
        If strArray.Count <= 5 Then
            i = 1
        ElseIf strArray.Count <= 10 Then
            i = 2
        Else
            i = 3
        End If

        n = 0
        Do
            n = n + 1
            pmojisu = n
            Select Case i
                Case 1
                    ' The band covers the full scaled width and one row pitch, starting 51 design
                    ' pixels down. For layout 2 and Hgyo = 3, that is y = (51 + 120) * j = 171 * j
                    ' with height 60 * j.
                    If n = Hgyo Then
                        'ハイライト色の塗りつぶし
                        width = img.Size.Width * j
                        height = 75 * j
                        y = (51 + (75 * (n - 1))) * j
                        g.FillRectangle(brushH, 0, y, width, height)   'もんだい描き
                    End If
                    If n = 5 Then Exit Do
                Case 2
                    If n = Hgyo Then
                        'ハイライト色の塗りつぶし
                        width = img.Size.Width * j
                        height = 60 * j
                        y = (51 + (60 * (n - 1))) * j
                        g.FillRectangle(brushH, 0, y, width, height)   'もんだい描き
                    End If
                    If n = 10 Then Exit Do
                Case 3
                    If n = Hgyo Then
                        'ハイライト色の塗りつぶし
                        width = img.Size.Width * j
                        height = 49 * j
                        y = (51 + (49 * (n - 1))) * j
                        g.FillRectangle(brushH, 0, y, width, height)   'もんだい描き
                    End If
                    If n = 15 Then Exit Do
            End Select
        Loop
        '----wkMimgリサイズ　表示処理
        width = wkMimg.Size.Width         'リサイズ値取得
        height = wkMimg.Size.Height
        ' Because wkMimg is drawn after the band, it covers the band wherever its own pixels are
        ' opaque.
        g.DrawImage(wkMimg, 0, 0, width, height)                                 'イメージを反映したイメージをGraphicオブジェクトへ描画
        '-------------------------------------------------------------------------------
        g.Dispose()                                                            'Graphicオブジェクトの解放
        brush_kiso.Dispose()
        brushH.Dispose()
        img.Dispose()

        Return bmp
    End Function
    ''' <summary>
    ''' The timer is stopped before _displayMode is set to 2 and the screen is redrawn, so each
    ''' enabling produces a single tick of work.
    ''' </summary>
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        Timer.Enabled = False
        _displayMode = 2     '問題.演習問題枠４を表示

        '演習問題枠４を表示             
        表示処理()
    End Sub
    ''' <summary>
    ''' Animates adding the signed amount Su to the value SSu already on the abacus, one column at a
    ''' time across 15 columns from the most significant, handing each digit change to 演習そろばん表示処理.
    ''' wSuC holds the working digits and wbefore the digits last drawn; they are set equal after
    ''' every animated change so each call starts from what is on screen.
    ''' </summary>
    Private Sub 演習そろばん処理(ByVal OBpic As PictureBox, ByVal SSu As Decimal, ByVal Su As Decimal, ByVal waits As Integer)
        '---------------------------------------------------------------------------------------
        'そろばんのパターン処理（演習）
        '---------------------------------------------------------------------------------------
        Dim wSu(14), wbefore(14) As Integer                      'そろばんのデータ配列
        Dim wSuS, wBSu As String                                                '元の文字列
        Dim wSUu(14), wSuC(14) As Integer                                       '入力データを分解して１文字ごとに入れる配列
        Dim wHugou As Boolean


        wHugou = False
        'マイナス作成
        If Su < 0 Then
            wHugou = True
            Su = Su * -1

        End If
        'wait作成
        Thread.Sleep(waits)

        ' Both values become 15-digit zero-padded strings, so index 0 is the highest column and 14
        ' the lowest. For example, 305 gives twelve 0 digits, then 3, 0, 5.
        wSuS = Format(SSu, "000000000000000")          '再文字列
        wBSu = Format(Su, "000000000000000")           '再文字列        

        '初期化
        Dim n As Integer = 0
        Do
            wSuC(n) = CInt(Mid(wSuS, (n + 1), 1))
            wSUu(n) = CInt(Mid(wBSu, (n + 1), 1))

            wSu(n) = CInt(Mid(wSuS, (n + 1), 1))
            wbefore(n) = CInt(Mid(wSuS, (n + 1), 1))

            n = n + 1
            If n = 15 Then Exit Do
        Loop
        '計算処理
        n = 0
        Do
            ' Columns whose addend digit is 0 are skipped, so nothing is animated for them.
            If wSUu(n) <> 0 Then
                Dim nc As Integer
                If wHugou = False Then         '通常な時
                    ' On a carry, the column keeps the sum minus 10 and the carry walks left,
                    ' turning each 9 into 0 until a column below 9 takes the +1. For example,
                    ' columns 0,9,8 plus 5 on the last: 8+5 = 13 leaves 3, the 9 becomes 0 and the
                    ' 0 becomes 1, giving 1,0,3.
                    If wSuC(n) + wSUu(n) >= 10 Then
                        wSuC(n) = wSuC(n) + wSUu(n) - 10
                        演習そろばん表示処理(OBpic, wbefore, wSuC, n, waits)
                        wbefore(n) = wSuC(n)
                        nc = n
                        Do
                            nc = nc - 1
                            If wSuC(nc) + 1 >= 10 Then
                                wSuC(nc) = wSuC(nc) - 9
                                演習そろばん表示処理(OBpic, wbefore, wSuC, nc, waits)
                                wbefore(nc) = wSuC(nc)
                            Else
                                wSuC(nc) = wSuC(nc) + 1
                                演習そろばん表示処理(OBpic, wbefore, wSuC, nc, waits)
                                wbefore(nc) = wSuC(nc)
                                Exit Do
                            End If
                        Loop
                    Else
                        wSuC(n) = wSuC(n) + wSUu(n)
                        演習そろばん表示処理(OBpic, wbefore, wSuC, n, waits)
                        wbefore(n) = wSuC(n)
                    End If

                Else
                    ' On a borrow, the code finds the nearest column to the left holding at least
                    ' 1 (stopping at column 0), decrements it, sets each column between to 9, and
                    ' adds 10 here before subtracting. For example, 1,0,0 minus 1: the 1 becomes
                    ' 0, the middle 0 becomes 9, and the last becomes 0 - 1 + 10 = 9.
                    If wSuC(n) - wSUu(n) < 0 Then 'マイナス算
                        '処理ができる桁を探す
                        nc = n
                        Do
                            If nc = 0 Then Exit Do
                            nc = nc - 1
                            If wSuC(nc) - 1 >= 0 Then Exit Do
                        Loop

                        Dim ncc As Integer
                        For ncc = nc To n - 1
                            ' wbefore matches wSuC here, because both are synced after every
                            ' animated change.
                            If wbefore(ncc) - 1 >= 0 Then
                                wSuC(ncc) = wbefore(ncc) - 1
                            Else
                                wSuC(ncc) = 9
                            End If
                            演習そろばん表示処理(OBpic, wbefore, wSuC, ncc, waits)
                            wbefore(ncc) = wSuC(ncc)
                        Next
                        wSuC(n) = wSuC(n) - wSUu(n) + 10
                        演習そろばん表示処理(OBpic, wbefore, wSuC, n, waits)
                        wbefore(n) = wSuC(n)
                    Else
                        wSuC(n) = wSuC(n) - wSUu(n)
                        演習そろばん表示処理(OBpic, wbefore, wSuC, n, waits)
                        wbefore(n) = wSuC(n)
                    End If
                End If

            End If
            n = n + 1
            If n = 15 Then Exit Do
        Loop
    End Sub
    ''' <summary>
    ''' Splits one column's change from wbefore(i) to wSsu(i) into an upper-bead move Ykbn (+5, -5
    ''' or 0) and a lower-bead move Ysu, then animates them. Callers pass mode 1 or 2 for lower
    ''' beads up or down, and 3 or 4 for the upper bead. Arrays passed ByVal still share elements,
    ''' so writes to wbefore(i) here are seen by the caller.
    ''' </summary>
    Private Sub 演習そろばん表示処理(ByVal OBpic As PictureBox, ByVal wbefore() As Integer, ByVal wSsu() As Integer, ByVal i As Integer, ByVal waits As Integer)
        'そろばん表示処理
        'OBpic      表示先オブジェクト指示
        'wbefore()  変更前のデータ編成
        'wSsu()     変更後のデータ編成
        Dim Ykbn, Ysu, wbefore10, wbe10 As Integer
        Dim wBsu(14) As Integer
        Dim j As Integer
        ' wbefore10 is the upper bead's value before (0 or 5) and wbe10 the lower-bead count
        ' before. Going from 3 to 7 gives Ykbn = 5 and Ysu = 7 - 5 - 3 = -1; going from 8 to 2
        ' gives Ykbn = -5 and Ysu = 2 - 8 + 5 = -1.
        If wbefore(i) < 5 Then       '5以下
            wbefore10 = 0
            wbe10 = wbefore(i)
            If wSsu(i) >= 5 Then '5以上
                Ykbn = 5               '区分　5以上
                Ysu = wSsu(i) - 5 - wbefore(i)
            Else
                Ykbn = 0               '区分　5以下
                Ysu = wSsu(i) - wbefore(i)
            End If
        Else '5以上 
            wbefore10 = 5
            wbe10 = wbefore(i) - 5
            If wSsu(i) < 5 Then '5未満
                Ykbn = -5               '区分　5以上
                Ysu = wSsu(i) - wbefore(i) + 5
            Else
                Ykbn = 0               '区分　5以下
                Ysu = wSsu(i) - wbefore(i)
            End If
        End If
        '配列セット
        For j = 0 To wbefore.Count - 1
            wBsu(j) = wbefore(j)
        Next
        '配列
        If Ysu = 0 Then '下が0の時
            If Ykbn > 0 Then    '上が増加
                wbefore(i) = wbefore(i) + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, Ykbn + wbefore10, wBsu, wbefore10) '元の位置に戻す
                wBsu(i) = wbefore(i)
            Else
                wbefore(i) = wbefore(i) + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Ykbn + wbefore10, wBsu, wbefore10) '元の位置に戻す
                wBsu(i) = wbefore(i)
            End If

        ElseIf Ysu > 0 Then     '下が増加
            If Ykbn = 0 Then    '上が０
                wbefore(i) = wbefore(i) + Ysu
                演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, Ysu + wbe10, wBsu, wbe10)
                wBsu(i) = wbefore(i)
            ElseIf Ykbn > 0 Then
                ' Both groups change in this single call, and the value passed in the mode
                ' position is the column's new digit.
                wbefore(i) = wbefore(i) + Ysu + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, wbefore(i), i, Ysu + wbe10, wBsu, wbe10)
                wBsu(i) = wbefore(i)
            Else
                wbefore(i) = wbefore(i) + Ysu 'すぐ上げてから
                演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, Ysu + wbe10, wBsu, wbe10)  'すぐ元の位置に戻す
                wBsu(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Ykbn + wbefore10, wBsu, wbefore10) '元の位置に戻す
                wBsu(i) = wbefore(i)
            End If
        Else
            '上が０
            If Ykbn = 0 Then
                wbefore(i) = wbefore(i) + Ysu
                演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Ysu + wbe10, wBsu, wbe10)
                wBsu(i) = wbefore(i)
            ElseIf Ykbn > 0 Then
                ' Going from 3 to 7, the upper bead moves first (column becomes 8, mode 3,
                ' argument 5 + 0), then one lower bead drops (column becomes 7, mode 2, argument
                ' -1 + 3 = 2).
                wbefore(i) = wbefore(i) + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, Ykbn + wbefore10, wBsu, wbefore10)
                wBsu(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Ysu
                演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Ysu + wbe10, wBsu, wbe10)
                wBsu(i) = wbefore(i)
            Else
                ' When the upper bead leaves and lower beads drop, the lower beads move first,
                ' e.g. 8 to 2 shows 7 and then 2.
                wbefore(i) = wbefore(i) + Ysu
                演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, Ysu + wbe10, wBsu, wbe10)  'すぐ元の位置に戻す
                wBsu(i) = wbefore(i)
                wbefore(i) = wbefore(i) + Ykbn
                演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, Ykbn + wbefore10, wBsu, wbefore10) '元の位置に戻す
                wBsu(i) = wbefore(i)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Draws one bead move as two frames: the starting state with the mode plus 10, then after half
    ''' of waits a click sound and the ending state, then another half wait. Both arrays are folded
    ''' into 15-digit numbers with index 0 highest, e.g. digits ending 0,1,2 give 12.
    ''' </summary>
    Private Sub 演習そろばん表示処理main(ByVal OBpic As PictureBox, ByVal wSu() As Integer, ByVal waits As Integer, ByVal wYkbn As Integer, ByVal wYi As Integer, ByVal wYsu As Integer, ByVal wBsu() As Integer, ByVal wBYsu As Integer)
        'そろばん表示処理
        Dim X As Integer
        Dim wSSu, wBSuAll As Decimal

        '移動先データ編成
        wSSu = 0
        For X = 0 To 14
            wSSu = wSSu * 10 + wSu(X)
        Next
        '移動元データ編成
        wBSuAll = 0
        For X = 0 To 14
            wBSuAll = wBSuAll * 10 + wBsu(X)
        Next

        'mソロバンに　移動前の値をセットする前処理
        Set_gTama((wBSuAll / 10000))
        '現在の珠データをgTamaBに設定
        gTamaB = gTama.Clone
        Set_gTama((wSSu / 10000))
        'そろばん表示処理
        OBpic.Image = Get_Soroban演習(OBpic, wBSuAll, _decimalShift, wYkbn + 10, wYi, wYsu)                          'bmp作成
        ' Refresh paints immediately; the following Thread.Sleep blocks the thread, so otherwise
        ' the starting frame would not be painted before the next image replaces it.
        OBpic.Refresh()
        ' waits / 2 is a Double rounded to Integer for Sleep, e.g. 301 gives 150.5, which rounds
        ' to the even 150.
        Thread.Sleep(waits / 2)
        '音楽の再生          
        PlaySound(My.Resources._1_珠を弾く)
        OBpic.Image = Get_Soroban演習(OBpic, wSSu, _decimalShift, wYkbn, wYi, wYsu)                          'bmp作成
        OBpic.Refresh()
        Thread.Sleep(waits / 2)
    End Sub

End Class
