' Renders a practice-problem sheet for the form and animates abacus columns as an operand is added
' to or subtracted from a running value. Get_演習問題img reads the current entry of alMondaiiti, draws
' numbered rows and operands, and rebuilds alMondai, gLOG_Mon and wkAnswer. Get_演習問題Himg paints
' one row yellow under the wkMimg image. 演習そろばん処理 works digit by digit over 15 columns and hands
' each column change to 演習そろばん表示処理, which splits it into five-bead and one-bead moves for
' 演習そろばん表示処理main. That last method either queues SorobanMovData records or draws each step at
' once, blocking the thread.
Option Explicit On
Imports System.Threading.Thread

Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the problem sheet bitmap at the picture box's size. Every coordinate is written in
    ''' the frame image's own units and multiplied by wRto (box height over frame height), so the
    ''' layout scales with the box height.
    ''' </summary>
    Private Function Get_演習問題img(ByVal OBpic As System.Windows.Forms.PictureBox) As System.Drawing.Image
        Dim i As Integer
        Dim j As Integer
        Dim wAns As Decimal
        Dim wWS As String
        Dim ws() As String
        Dim n As Integer
        Dim m As Integer
        Dim wk As Integer
        Dim bgImg As System.Drawing.Bitmap
        Dim bgGrp As System.Drawing.Graphics
        Dim Ximg As Image = My.Resources.演習問題枠
        Dim cp As System.Drawing.Imaging.ImageAttributes = New System.Drawing.Imaging.ImageAttributes
        Dim cm As System.Drawing.Imaging.ColorMatrix = New System.Drawing.Imaging.ColorMatrix
        Dim wx As Integer
        Dim wy As Integer
        Dim wkItiSu As Integer
        Dim wSu As Decimal
        Dim wRto As Double
        Dim mSB As Font
        Dim mSSB As Font
        Dim mSSSB As Font
        Dim mS4SB As Font
        Dim mS5SB As Font
        Dim SB1 As SolidBrush = New System.Drawing.SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim SB2 As SolidBrush = New System.Drawing.SolidBrush(Color.FromArgb(255, 255, 250, 105))
        Dim sf As System.Drawing.StringFormat = New System.Drawing.StringFormat
        Dim moni As moniti
        Dim mondai As String
        Dim saiki As Decimal
        Dim wsaiki As String
        Dim Smo As Integer
        Dim wkmon As Problem

        '表示比率
        wRto = OBpic.Height / Ximg.Size.Height

        'フォント
        mSB = _
               New Font("ＭＳ 明朝", CType(CDec(16.5 * wRto), System.Single), FontStyle.Regular)
        ' Font sizes scale the same way: at wRto 0.5 the 16.5-point numbering font becomes 8.25
        ' points. The last three use one face at three sizes, one for each row layout.
        mSSB = _
                New Font("メイリオ", CType(CDec(21 * wRto), System.Single), FontStyle.Regular)
        mSSSB = _
             New Font("soloburn", CType(CDec(31.5 * wRto), System.Single), FontStyle.Regular)
        mS4SB = _
         New Font("soloburn", CType(CDec(25.5 * wRto), System.Single), FontStyle.Regular)
        mS5SB = _
         New Font("soloburn", CType(CDec(19.5 * wRto), System.Single), FontStyle.Regular)
        '描画用ビットマップ
        bgImg = New Bitmap(OBpic.Width, OBpic.Height)
        bgGrp = System.Drawing.Graphics.FromImage(bgImg)

        wx = CType(Ximg.Size.Width * wRto, Integer)
        wy = CType(Ximg.Size.Height * wRto, Integer)

        ' Operands are drawn with this right-to-left flag, so they align on their right ends at
        ' the fixed x used below.
        sf.FormatFlags = StringFormatFlags.DirectionRightToLeft

        '基準部

        wx = CType(5 * wRto, Integer)
        wy = CType(14.5 * wRto, Integer)
        bgGrp.DrawString("No.", mSB, SB1, wx, wy)

        wx = CType(164 * wRto, Integer)
        wy = CType(6.5 * wRto, Integer)
        bgGrp.DrawString("もんだい", mSSB, SB1, wx, wy)

        '問題出力
        If alMondaiiti.Count <= _currentProblemIndex Then _currentProblemIndex = 0

        ' An index past the end of alMondaiiti has just been wrapped to 0, so _lastProblemIndex
        ' records the index actually shown.
        _lastProblemIndex = _currentProblemIndex
        moni = alMondaiiti.Item(_currentProblemIndex)
        mondai = moni.mondai

        ' Split always yields at least one element, so the numbering loop below ends. An empty
        ' mondai gives a single empty item, and converting that item to Decimal further down
        ' throws.
        ws = mondai.Split(","c)

        ' Row pitch depends on operand count: up to 5 rows use a 75-unit pitch and the largest
        ' operand font, 6 to 10 use 60, and more use 49. For example, 7 operands select layout 2.
        Select Case ws.Count()
            Case Is <= 5
                wkItiSu = 1
            Case Is <= 10
                wkItiSu = 2
            Case Else
                wkItiSu = 3
        End Select

        n = 0
        ' Draws row numbers 1 to the operand count. The exit test comes after the drawing, so the
        ' last number is drawn before leaving, and a backslash glyph is added on row 1 only.
        Do While True
            n = n + 1
            With bgGrp
                wWS = CType(n, String)
                Select Case wkItiSu
                    Case 1
                        ' The x shifts by digit count: for n = 1 it is 3 + (47 - 11) / 2 - 5 = 16
                        ' units, and for n = 10 it is 3 + 12.5 - 5 = 10.5, so two-digit numbers
                        ' move 5.5 units left. Row 2 of layout 1 sits at y = 46 + 75 + 26.5 =
                        ' 147.5 units.
                        wx = CType((3 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                        wy = CType((46 + 75 * (n - 1) + 26.5) * wRto, Integer)
                        .DrawString(CType(n, String), mSB, SB1, wx, wy)
                        If n = 1 Then
                            wx = CType((45 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                            wy = CType((43 + 75 * (n - 1) + 26.5) * wRto, Integer)
                            .DrawString("\", mSSSB, SB1, wx, wy)
                        End If
                        If n = ws.Count() Then Exit Do

                    Case Is = 2
                        wx = CType((3 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                        wy = CType((56 + 60 * (n - 1) + 19) * wRto, Integer)
                        .DrawString(CType(n, String), mSB, SB1, wx, wy)
                        If n = 1 Then
                            wx = CType((46 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                            wy = CType((52 + 60 * (n - 1) + 19) * wRto, Integer)
                            .DrawString("\", mS4SB, SB1, wx, wy)
                        End If
                        If n = ws.Count() Then Exit Do

                    Case Else
                        wx = CType((3 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                        wy = CType((52 + 49 * (n - 1) + 13.5) * wRto, Integer)
                        .DrawString(CType(n, String), mSB, SB1, wx, wy)
                        If n = 1 Then
                            wx = CType((46 + (47 - 22 * Len(wWS) / 2) / 2 - 5) * wRto, Integer)
                            wy = CType((52 + 49 * (n - 1) + 13.5) * wRto, Integer)
                            .DrawString("\", mS5SB, SB1, wx, wy)
                        End If
                        If n = ws.Count() Then Exit Do
                End Select

            End With
        Loop

        '問題
        m = 0
        ' The shared log string, running total and operand list are reset before being refilled,
        ' so after the call they reflect only this problem.
        gLOG_Mon = "" : wkAnswer = 0
        alMondai = New ArrayList
        For Each wItem As String In ws
            ' Each item must parse as Decimal. A non-numeric item throws here, after the earlier
            ' items have already been added to the shared state.
            wSu = CType(wItem, Decimal)

            ' gLOG_Mon ends up as the parsed values joined by commas; items "005", "-3" and "12"
            ' give "5,-3,12".
            If gLOG_Mon.Length = 0 Then
                gLOG_Mon = gLOG_Mon & wSu
            Else
                gLOG_Mon = gLOG_Mon & "," & wSu
            End If
            wkmon.mondai = wSu
            alMondai.Add(wkmon)
            ' wkAnswer holds the signed sum, so 5, -3 and 12 end at 14. GcLabelDebug shows it
            ' after the loop.
            wkAnswer += wSu
            m = m + 1

            ' Negatives are formatted as their absolute value with a trailing minus, so -1234
            ' becomes "1,234-". Zero becomes "0".
            If wSu < 0 Then
                wsaiki = Format(wSu * -1, "#,###,###,##0-")
            Else
                wsaiki = Format(wSu, "#,###,###,##0")
            End If
            With bgGrp
                Select Case wkItiSu
                    Case Is = 1
                        ' m counts operands from 1, giving the same row y as the number drawn for
                        ' that row. The x is the fixed right-hand column.
                        wx = CType(390 * wRto, Integer)
                        wy = CType((43 + 75 * (m - 1) + 26.5) * wRto, Integer)
                        .DrawString(wsaiki, mSSSB, SB1, wx, wy, sf)
                    Case Is = 2
                        wx = CType(388 * wRto, Integer)
                        wy = CType((52 + 60 * (m - 1) + 19) * wRto, Integer)
                        .DrawString(wsaiki, mS4SB, SB1, wx, wy, sf)
                    Case Else
                        wx = CType(388 * wRto, Integer)
                        wy = CType((52 + 49 * (m - 1) + 13.5) * wRto, Integer)
                        .DrawString(wsaiki, mS5SB, SB1, wx, wy, sf)
                End Select
            End With

        Next

        GcLabelDebug.Text = CStr(wkAnswer)

        'ベース
        wx = CType(Ximg.Size.Width * wRto, Integer)
        wy = CType(Ximg.Size.Height * wRto, Integer)
        ' The frame is drawn after all text, at its scaled size, so it lies over anything it
        ' covers.
        bgGrp.DrawImage(Ximg, 0, 0, wx, wy)

        ' The Graphics, fonts, brushes and frame image are released here. The bitmap itself goes
        ' back to the caller.
        bgGrp.Dispose()
        mSB.Dispose() : mSSB.Dispose() : mSSSB.Dispose() : mS4SB.Dispose() : mS5SB.Dispose()
        SB1.Dispose() : SB2.Dispose() : sf.Dispose() : Ximg.Dispose()

        Get_演習問題img = bgImg

    End Function

    ''' <summary>
    ''' Makes a picture-box-sized image with row Hgyo filled yellow and wkMimg drawn on top. Rows
    ''' follow the same per-layout pitch as Get_演習問題img, but the scale here comes from the box
    ''' width. The rows line up with that method's rows when the box has the frame image's
    ''' proportions.
    ''' </summary>
    Private Function Get_演習問題Himg(ByVal OBpic As System.Windows.Forms.PictureBox, ByVal Hgyo As Integer) As System.Drawing.Image
        Dim i As Integer
        Dim j As Integer
        Dim wkItiSu As Integer
        Dim wWS As String
        Dim ws() As String
        Dim n As Integer
        Dim m As Integer
        Dim bgImg As System.Drawing.Bitmap
        Dim bgGrp As System.Drawing.Graphics
        Dim Ximg As Image = My.Resources.演習問題枠
        Dim cp As System.Drawing.Imaging.ImageAttributes = New System.Drawing.Imaging.ImageAttributes
        Dim cm As System.Drawing.Imaging.ColorMatrix = New System.Drawing.Imaging.ColorMatrix
        Dim wx As Integer
        Dim wy As Integer
        Dim wwx As Integer
        Dim wwy As Integer
        Dim wSu As Decimal
        Dim wRto As Double
        Dim SB1 As SolidBrush = New System.Drawing.SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim SB2 As SolidBrush = New System.Drawing.SolidBrush(Color.FromArgb(255, 255, 250, 105))
        Dim moni As moniti
        Dim mondai As String

        bgImg = New Bitmap(OBpic.Width, OBpic.Height)
        bgGrp = System.Drawing.Graphics.FromImage(bgImg)

        '表示比率
        wRto = OBpic.Width / Ximg.Size.Width

        'ベース
        wx = CType(Ximg.Size.Width * wRto, Integer)
        wy = CType(Ximg.Size.Height * wRto, Integer)

        '問題出力
        If alMondaiiti.Count <= _currentProblemIndex Then _currentProblemIndex = 0
        ' The problem index is wrapped and recorded exactly as in Get_演習問題img, so both methods
        ' pick the same problem.
        _lastProblemIndex = _currentProblemIndex
        moni = alMondaiiti.Item(_currentProblemIndex)
        mondai = moni.mondai

        ws = mondai.Split(","c)


        ' The same thresholds as the sheet drawing choose the layout, so the row pitch matches.
        Select Case ws.Count()
            Case Is <= 5
                wkItiSu = 1
            Case Is <= 10
                wkItiSu = 2
            Case Else
                wkItiSu = 3
        End Select

        n = 0
        ' The loop scans rows 1 to 5, 10 or 15 by layout rather than by operand count, and fills
        ' only when n equals Hgyo. An Hgyo of 0 or less, or one past that limit, leaves the image
        ' with no highlight.
        Do While True
            n = n + 1
            wWS = CType(n, String)
            If wkItiSu = 1 Then
                If n = Hgyo Then
                    wwx = CType(Ximg.Size.Width * wRto, Integer)
                    wwy = CType(75 * wRto, Integer)
                    ' wx holds the band's top y here. With layout 1 and Hgyo 2, the band starts at
                    ' 51 + 75 = 126 units and is 75 units tall, spanning the frame's scaled width
                    ' from x = 0.
                    wx = CType((51 + 75 * (n - 1)) * wRto, Integer)
                    bgGrp.FillRectangle(SB2, 0, wx, wwx, wwy)
                End If
                If n = 5 Then Exit Do
            ElseIf wkItiSu = 2 Then
                If n = Hgyo Then
                    wwx = CType(Ximg.Size.Width * wRto, Integer)
                    wwy = CType(60 * wRto, Integer)
                    wx = CType((51 + 60 * (n - 1)) * wRto, Integer)
                    bgGrp.FillRectangle(SB2, 0, wx, wwx, wwy)
                End If
                If n = 10 Then Exit Do

            Else
                If n = Hgyo Then
                    wwx = CType(Ximg.Size.Width * wRto, Integer)
                    wwy = CType(49 * wRto, Integer)
                    wx = CType((51 + 49 * (n - 1)) * wRto, Integer)
                    bgGrp.FillRectangle(SB2, 0, wx, wwx, wwy)
                End If
                If n = 15 Then Exit Do
            End If
        Loop

        ' wkMimg is drawn at its own pixel size after the fill, so it covers the band wherever it
        ' paints.
        wx = wkMimg.Size.Width
        wy = wkMimg.Size.Height
        bgGrp.DrawImage(wkMimg, 0, 0, wx, wy)

        bgGrp.Dispose()

        Get_演習問題Himg = bgImg
    End Function
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick

        ' The timer fires once per start because it disables itself before switching the mode.
        Timer.Enabled = False

        _displayMode = 2
        表示処理()

    End Sub
    ''' <summary>
    ''' Steps the column digits from SSu to SSu plus Su, or to SSu minus |Su| when Su is negative,
    ''' and shows every digit change through 演習そろばん表示処理. Operand digits are taken from the most
    ''' significant down, and index 0 is the leftmost of 15 columns.
    ''' </summary>
    Private Sub 演習そろばん処理(ByVal OBpic As System.Windows.Forms.PictureBox, ByVal SSu As Decimal, ByVal Su As Decimal, ByVal waits As Integer)
        Dim Ssoroban As String
        Dim Gsoroban As String
        Dim Ssoroban1(14) As Integer
        Dim Gsoroban1(14) As Integer
        Dim wBefore(14) As Integer
        Dim wSave(14) As Integer
        Dim n As Integer
        Dim m As Integer
        Dim kuriageSoft As Boolean = False

        ' A negative Su selects the subtraction path and the rest of the method continues with its
        ' magnitude.
        If Su < 0 Then kuriageSoft = True : Su = Su * -1

        Sleep(waits)
        ' Both values become 15-digit zero-padded strings, so index 14 is the ones column.
        Ssoroban = Format(SSu, "000000000000000")
        Gsoroban = Format(Su, "000000000000000")

        ' Ssoroban1 is the working result. wBefore holds what was last shown for each column and
        ' is set equal to Ssoroban1 after every display call.
        For n = 0 To 14
            Ssoroban1(n) = CType(Mid(Ssoroban, n + 1, 1), Integer)
            Gsoroban1(n) = CType(Mid(Gsoroban, n + 1, 1), Integer)
            wBefore(n) = CType(Mid(Ssoroban, n + 1, 1), Integer)
            wSave(n) = CType(Mid(Ssoroban, n + 1, 1), Integer)
        Next

        For n = 0 To 14
            ' Zero operand digits are skipped, so a column changes only through its own digit or a
            ' carry or borrow.
            If Not Gsoroban1(n) = 0 Then
                '処理

                If kuriageSoft = False Then
                    '繰上がりあり

                    If Ssoroban1(n) + Gsoroban1(n) >= 10 Then

                        '繰上がり
                        '桁の計算
                        Ssoroban1(n) = Ssoroban1(n) + Gsoroban1(n) - 10
                        ' Carry example, 95 + 7: the ones become 5 + 7 - 10 = 2. The walk below
                        ' then turns the tens 9 into 0, turns the hundreds 0 into 1 and stops,
                        ' giving 102.
                        Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, n, waits)
                        wBefore(n) = Ssoroban1(n)

                        ' Each higher column holding 9 becomes 0 and the carry goes on; the first
                        ' column below 9 takes the +1 and ends the walk. The result must fit in 15
                        ' digits.
                        m = n
                        Do
                            m = m - 1
                            '上位桁の変換

                            If Ssoroban1(m) + 1 >= 10 Then
                                Ssoroban1(m) = Ssoroban1(m) - 9
                                Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, m, waits)
                                wBefore(m) = Ssoroban1(m)
                            Else
                                Ssoroban1(m) = Ssoroban1(m) + 1
                                Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, m, waits)
                                wBefore(m) = Ssoroban1(m)
                                Exit Do
                            End If
                        Loop

                    Else
                        '繰上がりなし

                        Ssoroban1(n) = Ssoroban1(n) + Gsoroban1(n)

                        Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, n, waits)
                        wBefore(n) = Ssoroban1(n)
                    End If
                Else
                    '繰上がりありマイナス

                    If Ssoroban1(n) - Gsoroban1(n) < 0 Then
                        '繰り下がりあり
                        m = n
                        ' Searches upward for the nearest column holding at least 1 to borrow
                        ' from. The search stops at column 0 even if that column is 0.
                        Do Until m = 0
                            '上位桁の変換
                            m = m - 1

                            If Ssoroban1(m) - 1 >= 0 Then
                                Exit Do
                            End If
                        Loop

                        ' Borrow example, 1003 - 5: the thousands 1 is found, then thousands 1
                        ' becomes 0, hundreds 0 becomes 9, tens 0 becomes 9, and the ones become 3
                        ' - 5 + 10 = 8, giving 998. Borrowed columns are shown from the highest
                        ' one down.
                        For j As Integer = m To n - 1
                            '上位桁の変換

                            If wBefore(j) - 1 >= 0 Then
                                Ssoroban1(j) = wBefore(j) - 1
                            Else
                                Ssoroban1(j) = 9
                            End If
                            Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, j, waits)
                            wBefore(j) = Ssoroban1(j)
                        Next

                        Ssoroban1(n) = Ssoroban1(n) - Gsoroban1(n) + 10
                        Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, n, waits)
                        wBefore(n) = Ssoroban1(n)
                    Else
                        '繰り下がりなし
                        Ssoroban1(n) = Ssoroban1(n) - Gsoroban1(n)
                        Call 演習そろばん表示処理(OBpic, wBefore, Ssoroban1, n, waits)
                        wBefore(n) = Ssoroban1(n)
                    End If
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Shows column i moving from wbefore(i) to wSsu(i) by splitting the change into the five bead
    ''' and the one beads. wkY2 is +5 when the five is set, -5 when it is cleared and 0 when
    ''' unchanged; wKosuG is the signed one-bead change. wKosuKbn and wKosuB hold the five and the
    ''' one-bead count before the move. Changes to wbefore are made in place and are visible to the
    ''' caller.
    ''' </summary>
    Private Sub 演習そろばん表示処理(ByVal OBpic As System.Windows.Forms.PictureBox, ByVal wbefore() As Integer, ByVal wSsu() As Integer, ByVal i As Integer, ByVal waits As Integer)
        Dim m As Integer
        Dim wKosuKbn As Integer
        Dim wKosuB As Integer
        Dim wKosuG As Integer
        Dim wkY2 As Integer
        Dim wbefore1(14) As Integer


        '現在位置の変換(wYkbn,wYiのy座標の移動)

        If wbefore(i) < 5 Then
            wKosuKbn = 0
            wKosuB = wbefore(i)
            ' For example, 3 to 7 sets the five (wkY2 = 5) and gives wKosuG = 7 - 5 - 3 = -1, one
            ' bead fewer.
            If wSsu(i) >= 5 Then
                wkY2 = 5
                wKosuG = wSsu(i) - 5 - wbefore(i)
            Else
                wkY2 = 0
                wKosuG = wSsu(i) - wbefore(i)
            End If

        Else '>= 5
            wKosuKbn = 5
            wKosuB = wbefore(i) - 5
            ' For example, 6 to 3 clears the five and gives wKosuG = 3 - 6 + 5 = 2, two more one
            ' beads.
            If wSsu(i) < 5 Then
                wkY2 = -5
                wKosuG = wSsu(i) - wbefore(i) + 5
            Else
                wkY2 = 0
                wKosuG = wSsu(i) - wbefore(i)
            End If
        End If

        '珠の脱落

        For m = 0 To wbefore.Count - 1
            ' wbefore1 is the all-column snapshot before the move. It is updated after each call,
            ' so a second call starts from the intermediate state.
            wbefore1(m) = wbefore(m)
        Next m

        ' Only the five moves here: kind 3 when it is set and 4 when it is cleared. wkY2 +
        ' wKosuKbn gives 5 or 0 as the five's value after the move.
        If wKosuG = 0 Then
            '演習そろばんの下のみの移動なし

            If wkY2 > 0 Then
                wbefore(i) = wbefore(i) + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, wkY2 + wKosuKbn, wbefore1, wKosuKbn)
                wbefore1(i) = wbefore(i)
            Else
                wbefore(i) = wbefore(i) + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, wkY2 + wKosuKbn, wbefore1, wKosuKbn)
                wbefore1(i) = wbefore(i)
            End If


        ElseIf wKosuG > 0 Then  '加算
            '演習そろばんの上のみの移動なし
            If wkY2 = 0 Then
                wbefore(i) = wbefore(i) + wKosuG
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)
            ElseIf wkY2 > 0 Then
                ' The five is set and one beads are added, as in 1 to 7 (wKosuG 1). A single call
                ' covers both, with the new digit 7 passed as the kind and 2 one beads after.
                wbefore(i) = wbefore(i) + wKosuG + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, wbefore(i), i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)
            Else
                ' The five is cleared but one beads are added, as in 6 to 3. The one beads go from
                ' 1 to 3 first (digit 8), then the five is cleared (digit 3).
                wbefore(i) = wbefore(i) + wKosuG
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 1, i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)

                wbefore(i) = wbefore(i) + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, wkY2 + wKosuKbn, wbefore1, wKosuKbn)
                wbefore1(i) = wbefore(i)
            End If

        ElseIf wKosuG < 0 Then  '減算
            '上のみの移動なし

            If wkY2 = 0 Then
                wbefore(i) = wbefore(i) + wKosuG
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)
            ElseIf wkY2 > 0 Then
                ' For example, 3 to 7: the five is set first (digit 8), then one bead is removed
                ' (digit 7).
                wbefore(i) = wbefore(i) + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 3, i, wkY2 + wKosuKbn, wbefore1, wKosuKbn)
                wbefore1(i) = wbefore(i)

                wbefore(i) = wbefore(i) + wKosuG
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)
            Else '下のみの移動なし
                ' For example, 8 to 2: one bead is removed first (digit 7), then the five is
                ' cleared (digit 2).
                wbefore(i) = wbefore(i) + wKosuG
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 2, i, wKosuG + wKosuB, wbefore1, wKosuB)
                wbefore1(i) = wbefore(i)

                wbefore(i) = wbefore(i) + wkY2
                Call 演習そろばん表示処理main(OBpic, wbefore, waits, 4, i, wkY2 + wKosuKbn, wbefore1, wKosuKbn)
                wbefore1(i) = wbefore(i)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Presents one move across all 15 columns. wSu and wBsu are folded into whole numbers left to
    ''' right (value × 10 + digit), so a column array ending in 1, 2 gives 12. wYkbn, wYi and wYsu
    ''' pass through as kind, column and after-count.
    ''' </summary>
    Private Sub 演習そろばん表示処理main(ByVal OBpic As System.Windows.Forms.PictureBox, ByVal wSu() As Integer, ByVal waits As Integer, ByVal wYkbn As Integer, ByVal wYi As Integer, ByVal wYsu As Integer, ByVal wBsu() As Integer, ByVal wBYsu As Integer)
        Dim n As Integer

        Dim wSo As Decimal
        wSo = 0
        For n = 0 To 14
            wSo = wSo * 10 + wSu(n)
        Next

        '表示前

        Dim wBSo As Decimal
        wBSo = 0
        For n = 0 To 14
            wBSo = wBSo * 10 + wBsu(n)
        Next

        Dim SorobanMovData As SorobanMovData

        ' With _queueMoves set, nothing is drawn; two records are appended to alSorobanMovData.
        ' The first carries the kind offset by 10 and half the wait, and the second carries the
        ' plain kind and half the wait plus gMonSpeed.
        If _queueMoves Then
            SorobanMovData.ActionKind = 2 '元の数字へ戻す
            SorobanMovData.Sum = wSo
            SorobanMovData.BaseSum = wBSo
            SorobanMovData.Gcd = 0
            SorobanMovData.UpperKind = wYkbn + 10
            SorobanMovData.UpperIndex = wYi
            SorobanMovData.UpperSum = wYsu
            SorobanMovData.wwait = waits / 2
            SorobanMovData.AudioCue = 0     '珠を弾く(Kbn 2のとき）
            alSorobanMovData.Add(SorobanMovData)

            SorobanMovData.ActionKind = 3 '問題を表示
            SorobanMovData.Sum = wSo
            SorobanMovData.BaseSum = wBSo
            SorobanMovData.Gcd = 0
            SorobanMovData.UpperKind = wYkbn
            SorobanMovData.UpperIndex = wYi
            SorobanMovData.UpperSum = wYsu
            SorobanMovData.wwait = waits / 2 + gMonSpeed
            SorobanMovData.AudioCue = 1
            alSorobanMovData.Add(SorobanMovData)

        Else
            ' Both values are divided by 10000 before Set_gTama. The gTama built from the before
            ' value is cloned into gTamaB, then gTama is rebuilt from the after value, so both
            ' states are held when drawing starts.
            Call Set_gTama(wBSo / 10000)
            gTamaB = CType(gTama.Clone, Decimal(,))

            Call Set_gTama(wSo / 10000)


            ' The before state is drawn with the kind offset by 10, the sound plays, and then the
            ' after state is drawn with the plain kind. Refresh repaints at once because Sleep
            ' keeps this thread from handling paint messages. waits / 2 is converted to Integer
            ' with rounding to even, so 25 gives 12.
            OBpic.Image = Get_Soroban演習(OBpic, wBSo, 0, wYkbn + 10, wYi, wYsu)

            OBpic.Refresh()
            Sleep(waits / 2)
            Call mデジそろ.PlaySound(My.Resources._1_珠を弾く)

            '表示
            OBpic.Image = Get_Soroban演習(OBpic, wSo, 0, wYkbn, wYi, wYsu)

            OBpic.Refresh()
            Sleep(waits / 2)

        End If
    End Sub

End Class
