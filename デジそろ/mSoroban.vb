''' <summary>
''' Loads exercise rows, animates adding or subtracting a number on an abacus picture, draws result
''' images (the correct-answer meter, circle or cross marks, the 王冠 images) and saves progress rows.
''' The animation runs そろばん処理 → そろばん表示処理 → そろばん表示処理main → Set_gTama → Get_Soroban, with one drawn
''' frame per bead step. Bead state lives in the shared gTama array, and gTamaB holds the previous
''' frame. Get_Soroban paints any bead that differs from gTamaB with the highlight image, so gTamaB
''' is re-copied only after each draw. The progress writers delete the learner's existing row and
''' insert a new one in one transaction, keyed by gHId, gSId, gUId and a level or category value.
''' The database routines open DbConnection through Connect_Data and release it with Close_Data.
''' </summary>
Module mSoroban
    ''' <summary>
    ''' Start row index into arContentsData; both content loaders reset it to 0 each time they
    ''' reload the list.
    ''' </summary>
    Public CurrentRow As Integer         '現在開始行
    ''' <summary>
    ''' Cleared at the start of Get進捗 and set when its query throws; Set_進捗 checks it so that a
    ''' failed read never leads to deleting and rewriting the progress row.
    ''' </summary>
    Private m進捗読込失敗 As Boolean      '進捗読込でエラーならTrue

    ''' <summary>
    ''' Reloads arContentsData with every 演習ﾏｽﾀｰ row for level gMonLv and content gContents, ordered
    ''' by ENS_Gyo, and rewinds CurrentRow. The list is replaced before the query runs, so after a
    ''' failure callers see an empty or partly filled list, never the previous one.
    ''' </summary>
    Public Sub Getコンテンツ()

        arContentsData = New ArrayList()
        CurrentRow = 0
        Connect_Data()

        Dim sql As String

        ' sql starts as Nothing, and VB string concatenation treats Nothing as an empty string, so
        ' the first append builds the text normally.
        sql = sql & " SELECT        ENS_Gyo, ENS_Name, ENS_Cname, ENS_Title, ENS_Mcnt, ENS_Kbn, "
        sql = sql & "               ENS_Soroban, ENS_Css, ENS_CSoroban, ENS_SGcd, ENS_Gcd, ENS_R, ENS_Hkbn,  ENS_Repeat, ENS_Mon"
        sql = sql & " FROM          [演習ﾏｽﾀｰ]"
        sql = sql & " WHERE         ENS_Cd = ?"
        sql = sql & "               And ENS_Contentscd = ?"
        sql = sql & " ORDER BY      ENS_Gyo"

        Dim cmd As New System.Data.OleDb.OleDbCommand(sql, DbConnection)
        ' OLE DB binds ? placeholders by position, not by name, so these two values must stay in
        ' the same order as ENS_Cd and ENS_Contentscd in the WHERE clause.
        cmd.Parameters.AddWithValue("?", gMonLv)
        cmd.Parameters.AddWithValue("?", gContents)
        Dim dr As System.Data.OleDb.OleDbDataReader
        Dim wConentsData As ContentsData
        Try
            dr = cmd.ExecuteReader()
            While dr.Read = True
                ' ENS_Name and ENS_Cname are selected but not copied into the record; one
                ' ContentsData variable is filled per row and added to the list.
                wConentsData.ENS_Gyo = dr("ENS_Gyo")
                wConentsData.ENS_Title = dr("ENS_Title")
                wConentsData.ENS_Mcnt = dr("ENS_Mcnt")
                wConentsData.ENS_Kbn = dr("ENS_Kbn")
                wConentsData.ENS_Soroban = dr("ENS_Soroban")
                wConentsData.ENS_Css = dr("ENS_Css")
                wConentsData.ENS_CSoroban = dr("ENS_CSoroban")
                wConentsData.ENS_SGcd = dr("ENS_SGcd")
                wConentsData.ENS_Gcd = dr("ENS_Gcd")
                wConentsData.ENS_R = dr("ENS_R")
                wConentsData.ENS_Hkbn = dr("ENS_Hkbn")
                wConentsData.ENS_Repeat = dr("ENS_Repeat")
                wConentsData.ENS_Mon = dr("ENS_Mon")
                arContentsData.Add(wConentsData)
            End While
            ' Reading element 0 throws when the query returned no rows, so an empty result ends in
            ' the catch and shows its message with arContentsData left empty.
            wConentsData = CType(arContentsData(0), ContentsData)

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so Close_Data below still runs.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Close_Data()

    End Sub
    ''' <summary>
    ''' Same load as Getコンテンツ, resetting the list and CurrentRow the same way, but keeping only rows
    ''' whose ENS_Kbn is below 10.
    ''' </summary>
    Public Sub Get研修コンテンツ()

        arContentsData = New ArrayList()
        CurrentRow = 0
        Connect_Data()
        Dim sql As String

        sql = sql & " SELECT        ENS_Gyo, ENS_Name, ENS_Cname, ENS_Title, ENS_Mcnt, ENS_Kbn, "
        sql = sql & "               ENS_Soroban, ENS_Css, ENS_CSoroban, ENS_SGcd, ENS_Gcd, ENS_R, ENS_Hkbn,  ENS_Repeat, ENS_Mon"
        sql = sql & " FROM          [演習ﾏｽﾀｰ]"
        sql = sql & " WHERE         ENS_Cd = ?"
        sql = sql & "               And ENS_Contentscd = ?"
        sql = sql & "               And ENS_Kbn < 10"
        sql = sql & " ORDER BY      ENS_Gyo"

        Dim cmd As New System.Data.OleDb.OleDbCommand(sql, DbConnection)
        cmd.Parameters.AddWithValue("?", gMonLv)
        cmd.Parameters.AddWithValue("?", gContents)
        Dim dr As System.Data.OleDb.OleDbDataReader
        Dim wConentsData As ContentsData
        Try
            dr = cmd.ExecuteReader()
            While dr.Read = True
                wConentsData.ENS_Gyo = dr("ENS_Gyo")
                wConentsData.ENS_Title = dr("ENS_Title")
                wConentsData.ENS_Mcnt = dr("ENS_Mcnt")
                wConentsData.ENS_Kbn = dr("ENS_Kbn")
                wConentsData.ENS_Soroban = dr("ENS_Soroban")
                wConentsData.ENS_Css = dr("ENS_Css")
                wConentsData.ENS_CSoroban = dr("ENS_CSoroban")
                wConentsData.ENS_SGcd = dr("ENS_SGcd")
                wConentsData.ENS_Gcd = dr("ENS_Gcd")
                wConentsData.ENS_R = dr("ENS_R")
                wConentsData.ENS_Hkbn = dr("ENS_Hkbn")
                wConentsData.ENS_Repeat = dr("ENS_Repeat")
                wConentsData.ENS_Mon = dr("ENS_Mon")
                arContentsData.Add(wConentsData)
            End While
            wConentsData = CType(arContentsData(0), ContentsData)

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Close_Data()

    End Sub
    ''' <summary>
    ''' Counts occurrences of c by removing them and comparing lengths: for "10110" and "1" that is
    ''' 5 − 2 = 3. An empty string gives 0.
    ''' </summary>
    Function CountChar(s As String, c As Char) As Integer
        Return s.Length - s.Replace(c.ToString(), "").Length
    End Function

    ''' <summary>
    ''' Late-bound: OB can be any object with Enabled and Visible properties, and a missing member
    ''' only fails at run time.
    ''' </summary>
    Public Sub OB_EV_Set(OB As Object, Enabled As Boolean, Visible As Boolean)
        OB.Enabled = Enabled
        OB.Visible = Visible
    End Sub
    ''' <summary>
    ''' 目盛処理(ミニゲーム用）
    ''' </summary>
    ''' <param name="OBpic"></param>
    ''' <returns></returns>
    Public Function Get_Meter(OBpic As PictureBox) As Image

        ' The result bitmap matches the PictureBox size. Everything is scaled by wRat, the box
        ' width over the base image width, so positions below are written in base-image pixels.
        Dim wMpic As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g, g2 As Graphics
        Dim wbpic As Image = My.Resources.せいかいメーター_ベース      'せいかいメーター（目盛だけ）
        Dim wKpic(2) As Image                                           '精答数枠
        Dim wYpic(4) As Image                                           '止まっている正答表示
        Dim wRat As Double
        Dim Xwidth As Integer
        Dim Xheight As Integer

        '----- Image用の属性を設定する -----
        Dim imgAtr As New System.Drawing.Imaging.ImageAttributes()

        '----- ColorMatrixを作成 -----
        Dim wIC As New System.Drawing.Imaging.ColorMatrix()
        Dim wStr As String
        Dim wId As Integer
        Dim wHaikeiBrush As New SolidBrush(Color.FromArgb(100, 180, 180, 181))    ' 薄いグレー

        ' Slot 0 of wKpic and wYpic is never loaded. wKpic uses slots 1–2 for the two frame
        ' images, and wYpic uses slots 1–4 for the gold, silver, bronze and green lights.
        wKpic(1) = My.Resources.せいかいメーター赤枠金銀銅用
        wKpic(2) = My.Resources.せいかいメーター赤枠緑用

        wYpic(1) = My.Resources.せいかいメーター_金光
        wYpic(2) = My.Resources.せいかいメーター_銀光
        wYpic(3) = My.Resources.せいかいメーター_銅光
        wYpic(4) = My.Resources.せいかいメーター_緑光

        ' Example: a 400-pixel box and an 800-pixel base image give wRat 0.5, so the base is drawn
        ' at half size and a mark at base x 58 lands at x 29.
        wRat = OBpic.Width / wbpic.Size.Width
        g = Graphics.FromImage(wMpic)

        Xwidth = wbpic.Size.Width * wRat
        Xheight = wbpic.Size.Height * wRat
        g.DrawImage(wbpic, 0, 0, Xwidth, Xheight)
        ' A gMeterStr of "-" skips every light and frame, leaving only the base meter.
        If gMeterStr <> "-" Then

            '全体の長さを求める
            wId = Len(gMeterStr)

            '止まっているマーク表示
            For i = 1 To wId

                ' Each character is one slot, and only "1" draws a light, at base x 20 + 38 per
                ' slot (slot 3 sits at 96). Every light is sized from the gold image's dimensions.
                If gMeterStr.Substring(i - 1, 1) = "1" Then
                    Dim wX As Integer
                    Dim wY As Integer
                    wX = (20 + 38 * (i - 1)) * wRat
                    wY = 20 * wRat
                    Xwidth = wYpic(1).Size.Width * wRat
                    Xheight = wYpic(1).Size.Height * wRat
                    ' Slots 1–5 use the gold light, 6–10 silver and 11–20 bronze.
                    If i <= 5 Then
                        g.DrawImage(wYpic(1), wX, wY, Xwidth, Xheight)
                    Else
                        If i <= 10 Then
                            g.DrawImage(wYpic(2), wX, wY, Xwidth, Xheight)
                        Else
                            If i <= 20 Then
                                g.DrawImage(wYpic(3), wX, wY, Xwidth, Xheight)
                            Else
                                ' The first "1" past slot 20 ends the loop. The green light is
                                ' drawn at base x 780 only when the string's last character is
                                ' "1", and later slots are never drawn.
                                If gMeterStr.Substring(Len(gMeterStr) - 1, 1) = "1" Then
                                    wX = 780 * wRat
                                    wY = 20 * wRat
                                    Xwidth = wYpic(4).Size.Width * wRat
                                    Xheight = wYpic(4).Size.Height * wRat
                                    g.DrawImage(wYpic(4), wX, wY, Xwidth, Xheight)
                                End If
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
            ' The next-slot frame is drawn unless exactly five "1"s were found. It goes one past
            ' the string's end: "1101" puts the frame at slot 5, base x 14 + 38 × 4 = 166.
            If CountChar(gMeterStr, "1") <> 5 Then

                Dim wID2 As Integer
                wID2 = Len(gMeterStr) + 1

                ' From slot 21 on, the frame is pinned to slot 21 and uses the second frame image.
                If wID2 >= 21 Then
                    wID2 = 21
                    Dim wX As Integer
                    Dim wY As Integer
                    wX = (14 + 38 * (wID2 - 1)) * wRat
                    wY = 12 * wRat
                    Xwidth = wKpic(2).Size.Width * wRat
                    Xheight = wKpic(2).Size.Height * wRat
                    g.DrawImage(wKpic(2), wX, wY, Xwidth, Xheight)
                Else
                    Dim wX As Integer
                    Dim wY As Integer
                    wX = (14 + 38 * (wID2 - 1)) * wRat
                    wY = 12 * wRat
                    Xwidth = wKpic(1).Size.Width * wRat
                    Xheight = wKpic(1).Size.Height * wRat
                    g.DrawImage(wKpic(1), wX, wY, Xwidth, Xheight)
                End If
            End If
        End If

        ' Only the Graphics is released; the returned bitmap belongs to the caller.
        g.Dispose()
        Return wMpic

    End Function
    ''' <summary>
    ''' マル・バツピクチャー表示割合(Readの出題ごとの採点マルバツ出題数によるマルバツの大きさ微調整）
    ''' </summary>
    ''' <param name="OBpic"></param>
    ''' <param name="Kbn"></param>
    ''' <returns></returns>
    Public Function Get_Marubatu(OBpic As Object, Kbn As Integer) As Image

        ' OBpic is late-bound and needs Width and Height. The mark is scaled by the width ratio,
        ' and the same ratio is applied to its height, so the aspect ratio is kept and a mark
        ' taller than the box is clipped at the bottom.
        Dim Xwidth As Integer = OBpic.Width         'マルバツ画像幅
        Dim Xheight As Integer = OBpic.Height       'マルバツ画像高さ
        Dim wMpic As New Bitmap(Xwidth, Xheight)      '加工画像表示場所
        Dim g As Graphics

        Dim wmaru As Image = My.Resources.マル      'マル画像
        Dim wbatu As Image = My.Resources.バツ         'バツ画像
        Dim wRat As Double

        wRat = OBpic.Width / wmaru.Size.Width
        g = Graphics.FromImage(wMpic)

        Xwidth = wmaru.Size.Width * wRat
        Xheight = wmaru.Size.Height * wRat
        ' Kbn 1 draws the circle; any other value, 0 included, draws the cross.
        If Kbn = 1 Then                                'マルだったら
            g.DrawImage(wmaru, 0, 0, Xwidth, Xheight)
        Else                                            'バツだったら
            g.DrawImage(wbatu, 0, 0, Xwidth, Xheight)
        End If

        g.Dispose()
        Return wMpic

    End Function
    ''' <summary>
    ''' マル・バツピクチャー表示割合(回答選択 まわりが大きいからマルバツを挿入でイメージを表現)
    ''' </summary>
    ''' <param name="OBpic"></param>
    ''' <param name="Kbn"></param>
    ''' <returns></returns>
    Public Function Get_MarubatuSmall(OBpic As Object, Kbn As Integer, wSize As Integer, wSu As String) As Image

        Dim Xwidth As Integer                       'マルバツ画像幅
        Dim Xheight As Integer                      'マルバツ画像高さ
        ' The canvas is wSize percent of the box: a 200×100 box with wSize 50 gives 100×50. The /
        ' yields a Double that is rounded when stored in the Integer, and the mark is then fitted
        ' to that width.
        Xwidth = OBpic.Width * wSize / 100
        Xheight = OBpic.Height * wSize / 100
        Dim wMpic As New Bitmap(Xwidth, Xheight)      '加工画像表示場所
        Dim g As Graphics

        Dim wmaru As Image = My.Resources.マル         'マル画像
        Dim wbatu As Image = My.Resources.バツ         'バツ画像
        Dim wRat As Double

        wRat = Xwidth / wmaru.Size.Width
        g = Graphics.FromImage(wMpic)

        Xwidth = wmaru.Size.Width * wRat
        Xheight = wmaru.Size.Height * wRat
        ' Kbn works as in Get_Marubatu: 1 for the circle, anything else for the cross.
        If Kbn = 1 Then                                'マルだったら
            g.DrawImage(wmaru, 0, 0, Xwidth, Xheight)
        Else                                            'バツだったら
            g.DrawImage(wbatu, 0, 0, Xwidth, Xheight)
        End If

        g.Dispose()
        Return wMpic

    End Function
    ''' <summary>
    ''' 王冠ピクチャー表示割合
    ''' </summary>
    ''' <param name="OBpic"></param>
    ''' <param name="Kbn"></param>
    ''' <returns></returns>
    Public Function Get_Ou(OBpic As Object, Kbn As Integer) As Image

        Dim Xwidth As Integer                       '結果画像幅
        Dim Xheight As Integer                      '結果画像高さ
        Xwidth = OBpic.Width                        'そろばん画像幅
        Xheight = OBpic.Height                      'そろばん画像高さ
        Dim wMpic As New Bitmap(Xwidth, Xheight)
        Dim g As Graphics
        Dim wOu(4) As Image                         '王冠
        Dim wRat As Double

        wOu(1) = My.Resources.王冠大_金                 '王冠 金
        wOu(2) = My.Resources.王冠大_銀                 '王冠 銀
        wOu(3) = My.Resources.王冠大_銅                 '王冠 銅
        wOu(4) = My.Resources.王冠大_緑                 '王冠 緑

        ' Scaling follows the gold image's width, so every colour is drawn at the gold image's
        ' scaled size whichever Kbn is chosen.
        wRat = OBpic.Width / wOu(1).Size.Width      '倍率取得

        g = Graphics.FromImage(wMpic)


        Xwidth = wOu(1).Size.Width * wRat
        Xheight = wOu(1).Size.Height * wRat
        ' Kbn picks 1 gold, 2 silver, 3 bronze or 4 green. Slot 0 is never loaded, so Kbn has to
        ' stay within 1 to 4.
        g.DrawImage(wOu(Kbn), 0, 0, Xwidth, Xheight)

        g.Dispose()
        Return wMpic

    End Function


    ''' <summary>
    ''' Su ÷　SSu（ｲｲ）＝処理後(練習）
    ''' </summary>
    ''' <param name="SSu">　処理後数</param>
    ''' <param name="Su">　処理数</param>
    ''' <param name="waits">停止秒数</param>
    ''' <param name="OBpic">表示場所</param>
    Public Sub そろばん処理(SSu As Decimal, Su As Decimal, waits As Integer, OBpic As PictureBox)


        Dim wASu As String
        Dim wBSu As String
        ' Arrays run 0 to 11, with the digits in slots 1–11, most significant first. Slot 0 stays
        ' 0 and takes any carry out of the top digit. そろばん表示処理main reads all twelve slots as one
        ' number.
        Dim wData1(11) As Integer
        Dim wData2(11) As Integer
        Dim wbefore(11) As Integer
        Dim wSsu(11) As Integer
        Dim Samaly As Boolean = False           '引き算だったらTrue　足し算だったらFalse

        '「情報演算」あわせてそろばん表示
        If Su < 0 Then                          'マイナスだったら、プラスに変換
            ' A negative Su turns the routine into subtracting its absolute value; otherwise Su is
            ' added.
            Samaly = True
            Su = Su * -1                    '+にする
        End If

        ' waits is in milliseconds. The whole animation, this first pause included, blocks the
        ' calling thread.
        System.Threading.Thread.Sleep(waits)       '初期速度
        '数値の文字列化　　　　　　　　　　２２語　３６語
        wASu = Format(SSu, "00000000000")       '現在金額そろばんデータ読込用
        ' Format pads to eleven digits and rounds away any fraction, so 15 becomes "00000000015".
        wBSu = Format(Su, "00000000000")        '処理金額そろばんデータ読込用

        For i = 1 To 11                         '１１けた
            ' Mid returns one character, and the assignment converts it to an Integer, giving one
            ' array slot per column.
            wData1(i) = Mid(wASu, i, 1)         '現在金額（１つパチッパチッ）
            wData2(i) = Mid(wBSu, i, 1)         '計算金額（１つパチッパチッ）
            wbefore(i) = Mid(wASu, i, 1)        '１つ前（wData1）を記録
            wSsu(i) = Mid(wASu, i, 1)           '処理後(そろばん表示処理ののなかで使用)を表示 
        Next
        ' Columns are processed left to right, so a carry or borrow only touches columns already
        ' shown. Each change is animated before the next column starts.
        For i = 1 To 11

            ' A zero digit in Su leaves its column untouched.
            If wData2(i) <> 0 Then              '処理後が０（０の時は表示不要）
                Dim j As Integer
                If Samaly = False Then          '+の計算   15 + 28 = 43
                    ' Carry case, tracing 15 + 28: tens 1 + 2 = 3 gives 35. Then ones 5 + 8 = 13
                    ' writes 3, and the carry walks left, raising tens from 3 to 4, giving 43.
                    If wData1(i) + wData2(i) >= 10 Then     ' 5  + 8  = 13
                        wData1(i) = wData1(i) + wData2(i) - 10     ' 3
                        ' wEndFlg is checked before every bead step so the animation can be
                        ' abandoned mid-number; the digits then stay partly updated.
                        If wEndFlg Then Exit Sub
                        そろばん表示処理(OBpic, wbefore, wData1, i, waits)
                        ' wbefore must follow each shown step so the next そろばん表示処理 call compares
                        ' against what is on screen.
                        wbefore(i) = wData1(i)
                        j = i
                        Do
                            j = j - 1                           ' 1  
                            ' A 9 in the carry path becomes 0 and the carry moves on; the first
                            ' column below 9 is raised by one and ends the walk. Slot 0 starts at
                            ' 0, so a carry out of column 1 stops there.
                            If (wData1(j) + 1) >= 10 Then
                                wData1(j) = wData1(j) - 9
                                If wEndFlg Then Exit Sub
                                そろばん表示処理(OBpic, wbefore, wData1, j, waits)
                                wbefore(j) = wData1(j)
                            Else
                                wData1(j) = wData1(j) + 1       ' 5
                                If wEndFlg Then Exit Sub
                                そろばん表示処理(OBpic, wbefore, wData1, j, waits)
                                wbefore(j) = wData1(j)
                                Exit Do
                            End If
                        Loop
                    Else
                        ' No carry: the digit simply grows.
                        wData1(i) = wData1(i) + wData2(i)       ' 10
                        If wEndFlg Then Exit Sub
                        そろばん表示処理(OBpic, wbefore, wData1, i, waits)
                        wbefore(i) = wData1(i)

                    End If
                Else
                    ' Borrow case, tracing 43 − 28: tens 4 − 2 gives 23. Ones 3 − 8 is negative,
                    ' so the scan finds tens (2) as the nearest column that can give 1 and lowers
                    ' it to 1. Ones becomes 3 − 8 + 10 = 5, giving 15.
                    If wData1(i) - wData2(i) < 0 Then
                        Dim wSaveI As Integer
                        j = i
                        ' Scans left for the first column holding at least 1; it stops at slot 0
                        ' if none is found.
                        Do
                            If j = 0 Then Exit Do
                            j = j - 1
                            If wData1(j) - 1 >= 0 Then
                                Exit Do
                            End If
                        Loop
                        wSaveI = j

                        ' From that column up to the one before i, each digit drops by 1 and zeros
                        ' wrap to 9. For 100 − 1, hundreds drops to 0, tens goes from 0 to 9, then
                        ' ones becomes 9.
                        For wI = wSaveI To i - 1
                            If wbefore(wI) - 1 >= 0 Then
                                wData1(wI) = wbefore(wI) - 1
                            Else
                                wData1(wI) = 9
                            End If
                            If wEndFlg Then Exit Sub
                            そろばん表示処理(OBpic, wbefore, wData1, wI, waits)
                            wbefore(wI) = wData1(wI)
                        Next
                        ' The +10 is the borrowed unit and keeps the digit within 0–9.
                        wData1(i) = wData1(i) - wData2(i) + 10
                        If wEndFlg Then Exit Sub
                        そろばん表示処理(OBpic, wbefore, wData1, i, waits)
                        wbefore(i) = wData1(i)
                    Else
                        wData1(i) = wData1(i) - wData2(i)       '現在金額（１つパチッパチッ）
                        If wEndFlg Then Exit Sub
                        そろばん表示処理(OBpic, wbefore, wData1, i, waits)
                        wbefore(i) = wData1(i)

                    End If
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' そろばんへの表示処理(タマの移動セットは表示処理main)
    ''' </summary>
    ''' <param name="OBpic">セット表示場所</param>
    ''' <param name="wbefore">確定している数値</param>
    ''' <param name="wSsu">処理後処理時の数値</param>
    ''' <param name="i">何けた目の数値</param>
    ''' <param name="waits"></param>
    Private Sub そろばん表示処理(OBpic As PictureBox, wbefore() As Integer, wSsu() As Integer, i As Integer, waits As Integer)

        Dim wYki As Integer         '動いてなければ０、上なら５、下なら−５が入る
        Dim wYsu As Integer         '現在何数動いているか
        Dim wBki As Integer         'wBki0だったら、今現在の状態が上にあるか(0)下にあるか(5)
        Dim wBsu As Integer         '確定している数は何か,今現在(wbefore)が０なら下に４動いていたら4が入る
        Dim wBefore2(14) As Integer                     '確定している数のコピー(要):オリジナルがなぜか帰られる

        ' Splits one column's change from wbefore(i) to wSsu(i) into a five-bead part wYki and a
        ' one-bead part wYsu. wYki is +5 when crossing up to 5 or more, −5 when crossing below 5,
        ' else 0. wYsu is counted against the five-bead, and wBki and wBsu record the state before
        ' the move. For 4 → 6: wBki 0, wBsu 4, wYki 5, wYsu 6 − 5 − 4 = −3.
        If wbefore(i) < 5 Then      '仮にＳＳｕが１処理中３とする
            wBki = 0                ' 5  : 1
            wBsu = wbefore(i)       ' 1
            If wSsu(i) < 5 Then     '　　　みすて
                wYki = 0            ' 0    　　　-4
                wYsu = wSsu(i) - wbefore(i)  '-1
            Else
                wYki = 5            ' 0
                wYsu = wSsu(i) - 5 - wbefore(i)  '+1
            End If
        Else
            wBki = 5                '4    : 0   ' 0　　　+4
            wBsu = wbefore(i) - 5   ' 0           ' 0
            If wSsu(i) < 5 Then     '　　　みすて
                wYki = -5           ' 4         '-1
                wYsu = wSsu(i) - wbefore(i) + 5  ' -2
            Else
                wYki = 0            ' 0    　　　+1
                wYsu = wSsu(i) - wbefore(i)  '+1
            End If
        End If

        ' wBefore2 is a snapshot of the column values before each move, refreshed after every
        ' step, because wbefore is the caller's own array and is changed in place. The caller's
        ' twelve slots are copied into a 15-slot array.
        For i1 = 0 To wbefore.Count - 1                '現在表示中の数値をコピー
            wBefore2(i1) = wbefore(i1)
        Next

        ' Codes passed on: 1 adds one-beads, 2 removes them, 3 adds the five-bead, 4 removes it.
        ' With no one-bead change only the five-bead moves, as in 3 → 8 (code 3) or 5 → 0 (code
        ' 4).
        If wYsu = 0 Then                                '移動しない
            If wYki > 0 Then                            ' 0
                wbefore(i) = wbefore(i) + wYki          '1   5
                そろばん表示処理main(OBpic, wbefore, waits, 3, i, wYki + wBki, wBefore2, wBki)
                wBefore2(i) = wbefore(i)                   '追加
            Else
                wbefore(i) = wbefore(i) + wYki          '    -5
                そろばん表示処理main(OBpic, wbefore, waits, 4, i, wYki + wBki, wBefore2, wBki)
                wBefore2(i) = wbefore(i)                   '追加
            End If
        Else
            If wYsu > 0 Then                            ' 5
                If wYki = 0 Then
                    wbefore(i) = wbefore(i) + wYsu
                    そろばん表示処理main(OBpic, wbefore, waits, 1, i, wYsu + wBsu, wBefore2, wBsu)
                    wBefore2(i) = wbefore(i)                   '追加
                Else
                    ' Both parts positive, e.g. 1 → 7 (wYki 5, wYsu 1): shown as a single step
                    ' with the column set straight to its final value.
                    If wYki > 0 Then                    '両方プラス（片方は確定１＋５の局面　１を消す５が出る。　更に+4で４３となるパターン
                        wbefore(i) = wbefore(i) + wYsu + wYki
                        そろばん表示処理main(OBpic, wbefore, waits, wbefore(i), i, wYsu + wBsu, wBefore2, wBsu)
                        wBefore2(i) = wbefore(i)              '追加
                    Else
                        ' One-beads up and five-bead down, e.g. 6 → 4 (wYsu 3, wYki −5): the
                        ' one-beads are added first, then the five-bead is removed, in two
                        ' separate frames.
                        wbefore(i) = wbefore(i) + wYsu   '片方プラスで片方マイナス(+4でkeshi -4の時に払う）  前段
                        そろばん表示処理main(OBpic, wbefore, waits, 1, i, wYsu + wBsu, wBefore2, wBsu)
                        wBefore2(i) = wbefore(i)                '追加
                        wbefore(i) = wbefore(i) + wYki       'のこkt    後段
                        そろばん表示処理main(OBpic, wbefore, waits, 4, i, wYki + wBki, wBefore2, wBki)
                        wBefore2(i) = wbefore(i)                '追加
                    End If
                End If
            Else
                If wYsu < 0 Then                  '４　の時
                    If wYki = 0 Then
                        wbefore(i) = wbefore(i) + wYsu
                        そろばん表示処理main(OBpic, wbefore, waits, 2, i, wYsu + wBsu, wBefore2, wBsu)
                        wBefore2(i) = wbefore(i)                   '追加
                    Else
                        If wYki > 0 Then
                            ' Five-bead up and one-beads down, e.g. 4 → 5 (wYki 5, wYsu −4): the
                            ' five-bead is added first (code 3), then the four one-beads are
                            ' removed (code 2).
                            wbefore(i) = wbefore(i) + wYki
                            そろばん表示処理main(OBpic, wbefore, waits, 3, i, wYki + wBki, wBefore2, wBki)
                            wBefore2(i) = wbefore(i)                '追加
                            wbefore(i) = wbefore(i) + wYsu
                            そろばん表示処理main(OBpic, wbefore, waits, 2, i, wYsu + wBsu, wBefore2, wBsu)
                            wBefore2(i) = wbefore(i)           '追加
                        Else
                            ' Both parts negative, e.g. 9 → 3 (wYsu −1, wYki −5): the one-bead
                            ' removal is shown before the five-bead removal.
                            wbefore(i) = wbefore(i) + wYsu
                            そろばん表示処理main(OBpic, wbefore, waits, 2, i, wYsu + wBsu, wBefore2, wBsu)
                            wBefore2(i) = wbefore(i)           '追加
                            wbefore(i) = wbefore(i) + wYki
                            そろばん表示処理main(OBpic, wbefore, waits, 4, i, wYki + wBki, wBefore2, wBki)
                            wBefore2(i) = wbefore(i)           '追加
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' そろばんへの表示処理
    ''' </summary>
    ''' <param name="OBpic">セット表示場所</param>
    ''' <param name="wSu">確定している数値</param>
    ''' <param name="wYkbn"></param>
    ''' <param name="wYi">動きのある所各桁数</param>
    ''' <param name="wYsu">動きのある数</param>
    ''' <param name="wBsu">変更前の確定数値</param>
    ''' <param name="wBYsu">動く前の数値</param>
    Private Sub そろばん表示処理main(OBpic As PictureBox, wSu() As Integer, waits As Integer, wYkbn As Integer, wYi As Integer, wYsu As Integer, wBsu() As Integer, wBYsu As Integer)

        Dim wSusoroban As Decimal       '数値全桁があったセット済み数値
        Dim wlsSu As Decimal            '移動前の数値
        Dim i As Integer                'カウンタ
        wSusoroban = 0
        ' Folds slots 0–11 into one Decimal, most significant first, so trailing digits 4 and 3
        ' become 43; the bead layout is built from this value.
        For i = 0 To 11
            wSusoroban = wSusoroban * 10 + wSu(i)
        Next
        wlsSu = 0
        For i = 0 To 11
            wlsSu = wlsSu * 10 + wBsu(i)
        Next

        ' Order matters. gTama is rebuilt first. The frame is then drawn while gTamaB still holds
        ' the previous frame, so moved beads get the highlight image. Only then is gTamaB
        ' overwritten for the next comparison.
        Call Set_gTama(wSusoroban)
        Call PlaySound(My.Resources._1_珠を弾く)
        OBpic.Image = Get_Soroban(OBpic)
        OBpic.Refresh()
        ' Clone returns Object, so the cast restores the 2-D Decimal array. Taking a fresh copy
        ' keeps later changes to gTama out of gTamaB.
        gTamaB = CType(gTama.Clone, Decimal(,))        ' コピー作成

        ' Each step pauses at least 145 ms: waits is raised to 290 and then halved, so smaller
        ' speed settings make no difference below that.
        If waits < 290 Then
            waits = 290
        End If
        System.Threading.Thread.Sleep(waits / 2)       '初期速度

    End Sub
    ''' <summary>
    ''' Redraws the abacus from the current gTama, plays the bead sound, snapshots gTama into gTamaB
    ''' and waits the full waits milliseconds. Unlike そろばん表示処理main it neither rebuilds gTama nor
    ''' enforces a minimum delay.
    ''' </summary>
    Private Sub そろばん表示処理set2(OBpic As PictureBox, waits As Integer)


        Dim i, j, wi As Integer
        Dim wSprit(10) As Integer


        Call PlaySound(My.Resources._1_珠を弾く)
        OBpic.Image = Get_Soroban(OBpic)
        OBpic.Refresh()
        gTamaB = CType(gTama.Clone, Decimal(,))        ' コピー作成

        System.Threading.Thread.Sleep(waits)       '初期速度

        Exit Sub


    End Sub
    ''' <summary>
    ''' そろばんデータ作成 Number > gTama(,)
    ''' ↑そろばん表示前に表示データをＤＢより加工
    ''' </summary>
    ''' <param name="wSu">表示するそろばん数値</param>
    Public Sub Set_gTama(wSu As Decimal)

        Dim wdgc As Integer             '労第１処理ループ数
        Dim wSusoroban As Double          '数値全桁があったセット済み数値
        Dim wStr As String
        Dim wWakuJ As Integer

        wWakuJ = 5
        ' The value is shifted four places (10^(5−1)) and padded to 15 digits, giving 11 integer
        ' columns and 4 fractional ones. For 43: 430000 formats as "000000000430000", so column 10
        ' is 4, column 11 is 3 and columns 12–15 are 0. The value 1.5 puts 5 in column 12.
        wSusoroban = Convert.ToDouble(wSu) * (10 ^ (wWakuJ - 1))      'そろばん金額計算
        wStr = CStr(Format(wSusoroban, "000000000000000")) 'mod wend 11->15

        ' Per column, slots 1–4 are the one-beads, set from slot 1 upward for the digit modulo 5,
        ' and slot 5 is the five-bead, set for digits 5–9; "7" gives 1,1,0,0,1. A character
        ' outside 0–9, such as a minus sign, matches no case and leaves that column as it was.
        For wdgc = 1 To 15
            Select Case wStr.Substring(wdgc - 1, 1).ToString

                Case "0"
                    gTama(wdgc, 1) = 0
                    gTama(wdgc, 2) = 0
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 0
                Case "1"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 0
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 0
                Case "2"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 0
                Case "3"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 1
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 0
                Case "4"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 1
                    gTama(wdgc, 4) = 1
                    gTama(wdgc, 5) = 0
                Case "5"
                    gTama(wdgc, 1) = 0
                    gTama(wdgc, 2) = 0
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 1
                Case "6"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 0
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 1
                Case "7"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 0
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 1
                Case "8"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 1
                    gTama(wdgc, 4) = 0
                    gTama(wdgc, 5) = 1
                Case "9"
                    gTama(wdgc, 1) = 1
                    gTama(wdgc, 2) = 1
                    gTama(wdgc, 3) = 1
                    gTama(wdgc, 4) = 1
                    gTama(wdgc, 5) = 1
            End Select
        Next

    End Sub


    ''' <summary>
    ''' そろばん処理（ｲｲ）
    ''' </summary>
    ''' <param name="OBpic"></param>
    ''' <returns></returns>
    Public Function Get_Soroban(OBpic As PictureBox) As Image

        Dim wSoroban As New Bitmap(OBpic.Width, OBpic.Height)          'ｺｰﾄﾞ解説表示ピクチャーバッファー

        Dim g As Graphics
        Dim sorobanpic As Image = My.Resources.ソロバン小       'そろばん画像
        Dim sorobanTamapic(2) As Image      'そろばん赤珠小より(そろばん用)　　　　　−１−より
        Dim i, j As Integer
        Dim rat As Double

        Const NY1 As Integer = 269              ' mod end 2015.08.08

        Dim wIR As New System.Drawing.Imaging.ImageAttributes
        Dim wIC As New System.Drawing.Imaging.ColorMatrix

        Dim wHaikeiBrush As New SolidBrush(Color.FromArgb(100, 180, 180, 181))    ' 薄いグレー

        'タマ画像取得 ----------------------------------------------------------------------------------------------
        sorobanTamapic(1) = My.Resources.珠小_通常     '赤珠
        ' Slot 1 is the normal bead image and slot 2 the highlight image for moved beads; slot 0
        ' is not loaded.
        sorobanTamapic(2) = My.Resources.珠小_グリーン     '赤珠 - 光

        ' Coordinates are pixels of the ソロバン小 image, scaled by rat, the box width over that
        ' image's width.
        rat = OBpic.Width / sorobanpic.Size.Width    	'倍率取得
        g = Graphics.FromImage(wSoroban)                'ピクチャーバッファー定義

        Dim wYS As Integer

        Dim Xwidth As Integer
        Dim Xheight As Integer

        Xwidth = sorobanpic.Size.Width * rat
        Xheight = sorobanpic.Size.Height * rat
        g.DrawImage(sorobanpic, 0, 0, Xwidth, Xheight)  'ソロバン表示

        Dim wyBak As Integer
        ' Column i is drawn at x = 50 + 64 × (i − 1) before scaling, so column 1 is at 50 and
        ' column 15 at 946; wyBak holds this horizontal position.
        For i = 1 To 15

            Xwidth = sorobanTamapic(1).Size.Width * rat
            Xheight = sorobanTamapic(1).Size.Height * rat

            wyBak = (50 + 64 * (i - 1)) * rat
            For j = 1 To 5
                Select Case j
                    Case 1, 2, 3, 4
                        ' One-bead j sits at y = 269 − 36 × (5 − j) when off and 93 + 36 × (j − 1)
                        ' when on, so bead 4 moves between 233 and 201 and bead 1 between 125 and
                        ' 93.
                        If gTama(i, j) = 0 Then     'OFFの時
                            wYS = (NY1 - 36 * (5 - j)) * rat
                        Else                        'ONの時
                            wYS = (93 + 36 * (j - 1)) * rat
                        End If
                        ' A bead whose value differs from gTamaB, the previous frame, is drawn
                        ' with the green image, so gTamaB must already be filled to the same
                        ' bounds as gTama before the first draw.
                        If gTama(i, j) = gTamaB(i, j) Then         '移動してなかったら
                            g.DrawImage(sorobanTamapic(1), wyBak, wYS, Xwidth, Xheight)
                        Else                                        '移動してたら光
                            g.DrawImage(sorobanTamapic(2), wyBak, wYS, Xwidth, Xheight)
                        End If
                    Case 5
                        ' The five-bead sits at y 20 when off and 43 when on.
                        If gTama(i, j) = 0 Then     'OFFの時
                            wYS = 20 * rat
                        Else                        'ONの時
                            wYS = 43 * rat
                        End If
                        If gTama(i, j) = gTamaB(i, j) Then
                            g.DrawImage(sorobanTamapic(1), wyBak, wYS, Xwidth, Xheight)
                        Else
                            g.DrawImage(sorobanTamapic(2), wyBak, wYS, Xwidth, Xheight)
                        End If
                End Select
            Next
        Next
        g.Dispose()

        Return wSoroban

    End Function

    ''' <summary>
    ''' Plays the reset animation. The first frame draws every column with the five-bead at 43 and
    ''' the one-beads in their off positions. Sixteen frames, 25 ms apart, then lift the five-beads
    ''' to 20 one column at a time from the left. It draws from fixed positions and neither reads
    ''' nor writes gTama or gTamaB.
    ''' </summary>
    Public Sub ご破算処理(OBpic As PictureBox)

        Dim wSoroban As New Bitmap(OBpic.Width, OBpic.Height)          'ｺｰﾄﾞ解説表示ピクチャーバッファー
        Dim g As Graphics
        Dim sorobanpic As Image = My.Resources.ソロバン小       'そろばん画像
        Dim sorobanTamapic(2) As Image      'そろばん赤珠小より(そろばん用)　　　　　−１−より
        Dim rat As Double

        Dim i As Integer
        Dim Nhasu As Integer
        Dim wIR As New System.Drawing.Imaging.ImageAttributes
        Dim wIC As New System.Drawing.Imaging.ColorMatrix

        Dim wWaku As Integer                'mod 2015.08.22
        Dim wFlg As Integer                 'mod 2015.08.22

        wWaku = 176                         'mod 2015.08.22
        wWaku = 334                         'mod 2015.08.22


        'タマ画像取得 ----------------------------------------------------------------------------------------------
        sorobanTamapic(1) = My.Resources.珠小_通常     '赤珠
        sorobanTamapic(2) = My.Resources.珠小_グリーン     '赤珠 - 光

        'ソロバン表示 ----------------------------------------------------------------------------------------------
        rat = OBpic.Width / sorobanpic.Size.Width    	'倍率取得
        g = Graphics.FromImage(wSoroban)                'ピクチャーバッファー定義

        Dim Xwidth As Integer
        Dim Xheight As Integer
        Dim wXS As Integer
        Dim wYS As Integer

        Xwidth = sorobanpic.Size.Width * rat
        Xheight = sorobanpic.Size.Height * rat
        g.DrawImage(sorobanpic, 0, 0, Xwidth, Xheight)  'ソロバン表示

        Xwidth = sorobanTamapic(1).Size.Width * rat
        Xheight = sorobanTamapic(1).Size.Height * rat

        For i = 1 To 15
            ' Here wYS carries the horizontal column position and wXS the vertical bead position.
            ' The one-bead positions match Get_Soroban's off layout, and 43 matches its on
            ' position for the five-bead.
            wYS = (50 + 64 * (i - 1)) * rat
            wXS = 43 * rat
            g.DrawImage(sorobanTamapic(1), wYS, wXS, Xwidth, Xheight)
            For j = 1 To 4
                wXS = (269 - 36 * (5 - j)) * rat
                g.DrawImage(sorobanTamapic(1), wYS, wXS, Xwidth, Xheight)
            Next

            If i = 12 - Nhasu And Nhasu <> 0 Then
                Nhasu = Nhasu - 1
            End If

        Next
        Call PlaySound(My.Resources._2_そろばんの珠を揃える)
        g.Dispose()


        '変更データを表示場所に表示
        OBpic.Image = wSoroban
        ' The same bitmap is reused for every later frame. Refresh paints each frame at once,
        ' before the thread sleeps.
        OBpic.Refresh()

        Threading.Thread.Sleep(200)        'mod 2015.08.22
        Call PlaySound(My.Resources._3_すべての５珠を上げる)

        ' Frame j lifts the five-beads of columns 1 to j; frame 15 reaches every column, and frame
        ' 16 redraws the same final layout.
        For j = 1 To 16                 'mod 2015.08.22

            'ソロバン作成
            g = Graphics.FromImage(wSoroban)                'ピクチャーバッファー定義
            Xwidth = sorobanpic.Size.Width * rat
            Xheight = sorobanpic.Size.Height * rat
            g.DrawImage(sorobanpic, 0, 0, Xwidth, Xheight)  'ソロバン表示

            Xwidth = sorobanTamapic(1).Size.Width * rat
            Xheight = sorobanTamapic(1).Size.Height * rat

            For i = 1 To 15

                wYS = (50 + 64 * (i - 1)) * rat
                wXS = 43 * rat
                If j >= i Then           'mod 2015.08.22
                    wXS = 20 * rat      '5珠上に移動のて20位置
                End If
                g.DrawImage(sorobanTamapic(1), wYS, wXS, Xwidth, Xheight)
                For ji = 1 To 4
                    wXS = (269 - 36 * (5 - ji)) * rat
                    g.DrawImage(sorobanTamapic(1), wYS, wXS, Xwidth, Xheight)
                Next

            Next i
            g.Dispose()

            '表示
            OBpic.Image = wSoroban
            OBpic.Refresh()

            Threading.Thread.Sleep(25)        'mod 2015.08.22　　30->25
        Next

    End Sub

    ''' <summary>
    ''' Writes the result gOkbn(1) to the progress table chosen by gGakuKbn (1, 2 or 3). It only
    ''' writes when the read value gOkbn(0) is 0 or greater than the new value. Stored 0 or no row:
    ''' written. Stored 3, new 2: replaced by 2. Stored 1, new 2: left alone.
    ''' </summary>
    Public Sub Set_進捗()
        Dim sql As String
        Dim wcnt As Integer
        Dim wTrn As System.Data.OleDb.OleDbTransaction
        Dim Cmd As System.Data.OleDb.OleDbCommand
        Dim wParam(4, 1) As Object

        Get進捗()
        ' Without this check a failed read would leave gOkbn(0) at 0, and the code below would
        ' overwrite the row.
        If m進捗読込失敗 Then Exit Sub

        If gOkbn(0) = 0 Or gOkbn(0) > gOkbn(1) Then

            ' The three tables share one layout with different column prefixes. The delete removes
            ' this learner's row for the level so that the insert below leaves a single row for
            ' that key.
            Select Case gGakuKbn
                Case 1
                    sql = ""
                    sql = sql & " DELETE		"
                    sql = sql & " FROM   		[読上算進捗ﾃﾞｰﾀ]"
                    sql = sql & " WHERE      	YZD_Hid = ?"
                    sql = sql & "               AND YZD_Sid = ?"
                    sql = sql & "   		    AND YZD_Uid = ?"
                    sql = sql & "   		    AND YZD_Mcd = ?"
                Case 2
                    sql = ""
                    sql = sql & " DELETE		"
                    sql = sql & " FROM   		[読上暗算進捗ﾃﾞｰﾀ]"
                    sql = sql & " WHERE      	YAD_Hid = ?"
                    sql = sql & "               AND YAD_Sid = ?"
                    sql = sql & "   		    AND YAD_Uid = ?"
                    sql = sql & "   		    AND YAD_Mcd = ?"
                Case 3
                    sql = ""
                    sql = sql & " DELETE		"
                    sql = sql & " FROM   		[ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]"
                    sql = sql & " WHERE      	FAD_Hid = ?"
                    sql = sql & "               AND FAD_Sid = ?"
                    sql = sql & "   		    AND FAD_Uid = ?"
                    sql = sql & "   		    AND FAD_Mcd = ?"
            End Select
            Connect_Data()
            Cmd = DbConnection.CreateCommand
            ' The delete and the insert share this transaction and are committed together, before
            ' Close_Data.
            wTrn = DbConnection.BeginTransaction

            With Cmd
                .Connection = DbConnection
                .Transaction = wTrn
                .CommandText = sql
                ' Null ids are sent as empty strings. The parameters are positional and must match
                ' the four ? in order.
                .Parameters.AddWithValue("?", If(gHId, ""))
                .Parameters.AddWithValue("?", If(gSId, ""))
                .Parameters.AddWithValue("?", If(gUId, ""))
                .Parameters.AddWithValue("?", gMonLv)
                .ExecuteNonQuery()
            End With

            Select Case gGakuKbn
                Case 1
                    ' Each wParam row pairs a column name with its value; TB_Insert receives the
                    ' table name, this array and the open transaction.
                    wParam(0, 0) = "YZD_Hid"
                    wParam(0, 1) = gHId
                    wParam(1, 0) = "YZD_Sid"
                    wParam(1, 1) = gSId
                    wParam(2, 0) = "YZD_Uid"
                    wParam(2, 1) = gUId
                    wParam(3, 0) = "YZD_Mcd"
                    wParam(3, 1) = gMonLv
                    wParam(4, 0) = "YZD_Okbn"
                    wParam(4, 1) = gOkbn(1)
                    TB_Insert(DbConnection, "[読上算進捗ﾃﾞｰﾀ]", wParam, wTrn)
                Case 2
                    wParam(0, 0) = "YAD_Hid"
                    wParam(0, 1) = gHId
                    wParam(1, 0) = "YAD_Sid"
                    wParam(1, 1) = gSId
                    wParam(2, 0) = "YAD_Uid"
                    wParam(2, 1) = gUId
                    wParam(3, 0) = "YAD_Mcd"
                    wParam(3, 1) = gMonLv
                    wParam(4, 0) = "YAD_Okbn"
                    wParam(4, 1) = gOkbn(1)
                    TB_Insert(DbConnection, "[読上暗算進捗ﾃﾞｰﾀ]", wParam, wTrn)
                Case 3
                    wParam(0, 0) = "FAD_Hid"
                    wParam(0, 1) = gHId
                    wParam(1, 0) = "FAD_Sid"
                    wParam(1, 1) = gSId
                    wParam(2, 0) = "FAD_Uid"
                    wParam(2, 1) = gUId
                    wParam(3, 0) = "FAD_Mcd"
                    wParam(3, 1) = gMonLv
                    wParam(4, 0) = "FAD_Okbn"
                    wParam(4, 1) = gOkbn(1)
                    TB_Insert(DbConnection, "[ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]", wParam, wTrn)
            End Select
            wTrn.Commit()
            Close_Data()
        End If

    End Sub

    ''' <summary>
    ''' Reads the stored progress value for the current learner and level into gOkbn(0), from the
    ''' table chosen by gGakuKbn. The column is aliased E_Okbn so one reader line serves all three
    ''' tables.
    ''' </summary>
    Public Sub Get進捗()

        Dim sql As String
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim dr As System.Data.OleDb.OleDbDataReader

        Connect_Data()
        ' gOkbn(0) stays 0 when no row exists; with several rows the last one read wins.
        gOkbn(0) = 0
        m進捗読込失敗 = False

        Select Case gGakuKbn
            Case 1
                sql = ""
                sql = sql & " SELECT        YZD_Okbn AS E_Okbn"
                sql = sql & " FROM   		[読上算進捗ﾃﾞｰﾀ]"
                sql = sql & " WHERE      	YZD_Hid = ?"
                sql = sql & "        	    AND YZD_Sid = ?"
                sql = sql & "   		    AND YZD_Uid = ?"
                sql = sql & "   		    AND YZD_Mcd = ?"
            Case 2
                sql = ""
                sql = sql & " SELECT        YAD_Okbn AS E_Okbn"
                sql = sql & " FROM   		[読上暗算進捗ﾃﾞｰﾀ]"
                sql = sql & " WHERE      	YAD_Hid = ?"
                sql = sql & "        	    AND YAD_Sid = ?"
                sql = sql & "   		    AND YAD_Uid = ?"
                sql = sql & "   		    AND YAD_Mcd = ?"
            Case 3
                sql = ""
                sql = sql & " SELECT        FAD_Okbn AS E_Okbn"
                sql = sql & " FROM   		[ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]"
                sql = sql & " WHERE      	FAD_Hid = ?"
                sql = sql & "           	AND FAD_Sid = ?"
                sql = sql & "   		    AND FAD_Uid = ?"
                sql = sql & "   		    AND FAD_Mcd = ?"
        End Select

        cmd = New System.Data.OleDb.OleDbCommand(sql, DbConnection)
        cmd.Parameters.AddWithValue("?", If(gHId, ""))
        cmd.Parameters.AddWithValue("?", If(gSId, ""))
        cmd.Parameters.AddWithValue("?", If(gUId, ""))
        cmd.Parameters.AddWithValue("?", gMonLv)

        Try
            dr = cmd.ExecuteReader()
            While dr.Read = True
                gOkbn(0) = dr("E_Okbn")
            End While

        Catch ex As Exception
            ' The failure flag lets Set_進捗 stop before writing anything.
            m進捗読込失敗 = True
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Close_Data()

    End Sub
    ''' <summary>
    ''' Replaces the learner's 演習進捗ﾃﾞｰﾀ row for the current level and content with one whose
    ''' END_Mkbn is 1. When wCendFlg is 0 it also sets END_Okbn to 1, all within one transaction.
    ''' </summary>
    Public Sub Set_進捗演習(wCendFlg As Integer)

        Dim sql As String
        Dim wcnt As Integer
        Dim wTrn As System.Data.OleDb.OleDbTransaction
        Dim Cmd As System.Data.OleDb.OleDbCommand
        Dim wParam(5, 1) As Object

        ' A gCkbn of 1 skips every write, and no connection is opened.
        If gCkbn = 1 Then
            Exit Sub
        End If

        sql = ""
        sql = sql & " DELETE		"
        sql = sql & " FROM   		[演習進捗ﾃﾞｰﾀ]"
        sql = sql & " WHERE      	END_Hid = ?"
        sql = sql & "        	    AND END_Sid = ?"
        sql = sql & "   		    AND END_Uid = ?"
        sql = sql & "   		    AND END_Ecd = ?"
        sql = sql & "   		    AND END_Contentscd = ?"

        Connect_Data()
        Cmd = DbConnection.CreateCommand
        ' The delete, the insert and the optional update all run in this transaction and commit
        ' together.
        wTrn = DbConnection.BeginTransaction

        With Cmd
            .Connection = DbConnection
            .Transaction = wTrn
            .CommandText = sql
            .Parameters.AddWithValue("?", If(gHId, ""))
            .Parameters.AddWithValue("?", If(gSId, ""))
            .Parameters.AddWithValue("?", If(gUId, ""))
            .Parameters.AddWithValue("?", gMonLv)
            .Parameters.AddWithValue("?", gContents)
            .ExecuteNonQuery()
        End With

        wParam(0, 0) = "END_Hid"
        wParam(0, 1) = gHId
        wParam(1, 0) = "END_Sid"
        wParam(1, 1) = gSId
        wParam(2, 0) = "END_Uid"
        wParam(2, 1) = gUId
        wParam(3, 0) = "END_Ecd"
        wParam(3, 1) = gMonLv
        wParam(4, 0) = "END_Contentscd"
        wParam(4, 1) = gContents
        wParam(5, 0) = "END_Mkbn"
        wParam(5, 1) = 1
        TB_Insert(DbConnection, "[演習進捗ﾃﾞｰﾀ]", wParam, wTrn)

        If wCendFlg = 0 Then


            sql = ""
            ' This update has no END_Contentscd condition, so it sets END_Okbn on every row of
            ' this learner at this level, whatever its content code.
            sql = sql & " UPDATE        [演習進捗ﾃﾞｰﾀ]"
            sql = sql & " SET           END_Okbn = 1"
            sql = sql & " WHERE      	END_Hid = ?"
            sql = sql & "        	    AND END_Sid = ?"
            sql = sql & "   		    AND END_Uid = ?"
            sql = sql & "   		    AND END_Ecd = ?"

            ' The second statement needs a fresh command, enlisted in the same transaction so it
            ' sees the insert and commits with it.
            Cmd = DbConnection.CreateCommand

            With Cmd
                .Connection = DbConnection
                .Transaction = wTrn
                .CommandText = sql
                .Parameters.AddWithValue("?", If(gHId, ""))
                .Parameters.AddWithValue("?", If(gSId, ""))
                .Parameters.AddWithValue("?", If(gUId, ""))
                .Parameters.AddWithValue("?", gMonLv)
                .ExecuteNonQuery()
            End With
        End If
        wTrn.Commit()
        Close_Data()

    End Sub

    ''' <summary>
    ''' Replaces the learner's すうﾄﾚ進捗ﾃﾞｰﾀ row for category gMkbn with the time gBTime, the result
    ''' gOkbn(1) and the data gRData, in one transaction.
    ''' </summary>
    Public Sub Set_進捗すうトレ()

        Dim sql As String
        Dim wcnt As Integer
        Dim wTrn As System.Data.OleDb.OleDbTransaction
        Dim Cmd As System.Data.OleDb.OleDbCommand
        Dim wParam(6, 1) As Object

        sql = ""
        sql = sql & " DELETE		"
        sql = sql & " FROM   		[すうﾄﾚ進捗ﾃﾞｰﾀ]"
        sql = sql & " WHERE      	SUD_Hid = ?"
        sql = sql & "        	    AND SUD_Sid = ?"
        sql = sql & "   		    AND SUD_Uid = ?"
        sql = sql & "   		    AND SUD_Kbn = ?"

        Connect_Data()
        Cmd = DbConnection.CreateCommand
        wTrn = DbConnection.BeginTransaction

        With Cmd
            .Connection = DbConnection
            .Transaction = wTrn
            .CommandText = sql
            .Parameters.AddWithValue("?", If(gHId, ""))
            .Parameters.AddWithValue("?", If(gSId, ""))
            .Parameters.AddWithValue("?", If(gUId, ""))
            .Parameters.AddWithValue("?", gMkbn)
            .ExecuteNonQuery()
        End With

        wParam(0, 0) = "SUD_Hid"
        wParam(0, 1) = gHId
        wParam(1, 0) = "SUD_Sid"
        wParam(1, 1) = gSId
        wParam(2, 0) = "SUD_Uid"
        wParam(2, 1) = gUId
        wParam(3, 0) = "SUD_Kbn"
        wParam(3, 1) = gMkbn
        wParam(4, 0) = "SUD_Time"
        wParam(4, 1) = gBTime
        wParam(5, 0) = "SUD_Okbn"
        wParam(5, 1) = gOkbn(1)
        wParam(6, 0) = "SUD_Data"
        wParam(6, 1) = gRData
        ' gRData is cleared once its value is stored in wParam, before the insert runs, so it is
        ' empty afterwards even if the insert throws.
        gRData = ""
        TB_Insert(DbConnection, "[すうﾄﾚ進捗ﾃﾞｰﾀ]", wParam, wTrn)

        wTrn.Commit()
        Close_Data()

    End Sub
    ''' <summary>
    ''' Selects the first item whose Tag equals Data, falling back to index 0 when none matches.
    ''' wConb is late-bound and must expose Items, SelectedIndex and SelectedItem, and each item
    ''' must expose a Tag.
    ''' </summary>
    Public Sub ConbIndexSet(wConb As Object, Data As String)

        Dim i As Integer

        For i = 0 To wConb.Items.Count - 1
            ' The selection moves to each item in turn while searching, so a control that raises
            ' selection-change events does so for every item visited.
            wConb.SelectedIndex = i
            If wConb.SelectedItem.Tag = Data Then
                Exit Sub
            End If
        Next
        wConb.SelectedIndex = 0

    End Sub
    ''' <summary>Disposes the images that a drawing call loaded; Nothing entries are skipped.</summary>
    Public Sub DisposeImages(ByVal ParamArray imgs As Image())
        For Each im As Image In imgs
            If im IsNot Nothing Then im.Dispose()
        Next
    End Sub

End Module
