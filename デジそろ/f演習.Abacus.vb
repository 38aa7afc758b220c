' Draws the practice soroban for f演習 into bitmaps scaled to a PictureBox. Get_Soroban演習 builds and
' returns a picture: first the base, then fifteen bead columns set from a digit string or coloured
' by comparing gTama with gTamaB, then an optional finger or circle overlay, and finally the frame
' image on top. 演習ご破算処理 draws straight into the PictureBox as a short animation with sounds,
' raising the upper beads column by column while a finger follows. Both read arContentsData at
' CurrentRow and hand off to their S-suffixed counterparts for some ENS_Kbn values. All positions
' are written in frame-image units and multiplied by a shared width ratio.
Partial Public Class f演習
    Inherits Form

    ''' <summary>
    ''' wsu is a digit string right-aligned so its last digit lands in column 15. wkGcd picks the
    ''' base image and bead colouring. wYkbn, wYi and wYsu pick and place at most one overlay.
    ''' </summary>
    Public Function Get_Soroban演習(ByVal OBpic As PictureBox, ByVal wsu As String, ByVal wkGcd As Integer, ByVal wYkbn As Integer, ByVal wYi As Integer, ByVal wYsu As Integer) As Image
        Dim bmpIMG As New System.Drawing.Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim imgW As Image = My.Resources.演習枠
        Dim img大 As Image = My.Resources.ソロバン大_通常
        Dim img大G As Image = My.Resources.ソロバン大_わくグリーン
        Dim img大T As Image = My.Resources.ソロバン大_てんグリーン
        Dim img大C As Image = My.Resources.ソロバン大_中央てんグリーン
        Dim img人 As Image() = New Image(2) {}
        Dim img丸開く As Image() = New Image(9) {}
        Dim img丸閉じる As Image() = New Image(9) {}
        Dim img珠 As Image() = New Image(2) {}
        Dim img珠L As Image() = New Image(2) {}
        Dim dblH As Double
        Dim i, j As Integer
        Dim X, Y As Integer
        Dim iwkL, iwkS, iwkK As Integer
        Dim iwkM, iwkN As Integer
        Dim wFC, wSC As Integer
        Dim imageAtt As New System.Drawing.Imaging.ImageAttributes()
        Dim colorMatrix As New System.Drawing.Imaging.ColorMatrix()
        Dim wSokoX, wSokoY As Integer

        ' Only the upper bound of CurrentRow is checked. When the current row's ENS_Kbn is 3 or 4,
        ' the images loaded so far, the attributes and this method's bitmap are disposed, because
        ' Get_Soroban演習S builds and returns its own image.
        If arContentsData.Count > CurrentRow Then
            With CType(arContentsData.Item(CurrentRow), ContentsData)
                If .ENS_Kbn = 3 Or .ENS_Kbn = 4 Then
                    DisposeImages(imgW, img大, img大G, img大T, img大C) : imageAtt.Dispose() : bmpIMG.Dispose()
                    Return Get_Soroban演習S(OBpic, wsu, wkGcd, wYkbn, wYi, wYsu)
                End If
            End With
        End If
        ' This is the abacus origin in unscaled frame-image units; every coordinate below adds
        ' offsets to it and is then multiplied by dblH.
        wSokoX = 176
        wSokoY = 334


        '''''''''' ソロバン画像ファイル指定
        img珠(1) = My.Resources.珠大_通常
        img珠(2) = My.Resources.珠大_グリーン

        img人(1) = My.Resources.人差指
        img人(2) = My.Resources.親指
        img丸開く(6) = My.Resources._6開く
        img丸開く(7) = My.Resources._7開く
        img丸開く(8) = My.Resources._8開く
        img丸開く(9) = My.Resources._9開く
        img丸閉じる(6) = My.Resources._6閉じる
        img丸閉じる(7) = My.Resources._7閉じる
        img丸閉じる(8) = My.Resources._8閉じる
        img丸閉じる(9) = My.Resources._9閉じる
        img珠L(1) = My.Resources.人差指L

        ' The ratio makes the frame exactly as wide as the PictureBox. For example, a 600-pixel
        ' box with a 1200-pixel frame gives 0.5, so column 1's beads at 232 units land at X 116.
        dblH = (OBpic.Width / imgW.Size.Width) ' 大きさ率
        g = Graphics.FromImage(bmpIMG)

        '''''''''' 初期設定の１２列目のそろばん土台貼る
        iwkM = CInt(img大G.Size.Width * dblH) : iwkN = CInt(img大G.Size.Height * dblH)
        X = CInt(wSokoX * dblH) : Y = CInt(wSokoY * dblH)
        ' wFC picks the image for the four lower beads and wSC picks it for the upper bead, where
        ' index 2 is the green bead. So case 3 greens the lower beads and case 4 greens the upper
        ' one. A wkGcd of 0 or over 100 falls to Case Else and gets the plain base.
        Select Case wkGcd
            Case 1  ' グリーン表示
                wFC = 1 : wSC = 1
                g.DrawImage(img大G, X, Y, iwkM, iwkN)
            Case 2  ' てん表示
                wFC = 1 : wSC = 1
                g.DrawImage(img大T, X, Y, iwkM, iwkN)
            Case 3  ' カラーそろばん
                wFC = 2 : wSC = 1
                g.DrawImage(img大, X, Y, iwkM, iwkN)
            Case 4  ' カラー（逆）そろばん
                wFC = 1 : wSC = 2
                g.DrawImage(img大, X, Y, iwkM, iwkN)
            Case 5  ' 中央てん表示
                wFC = 1 : wSC = 1
                g.DrawImage(img大C, X, Y, iwkM, iwkN)
            Case Else
                wFC = 1 : wSC = 1
                g.DrawImage(img大, X, Y, iwkM, iwkN)
        End Select

        '''''''''''''''''' 数字のそろばん土台貼る
        iwkM = CInt(img珠(1).Size.Width * dblH) : iwkN = CInt(img珠(1).Size.Height * dblH)
        ' iwkL counts the characters still to place. The column where i equals 16 - iwkL reads the
        ' next character from the left. For "37", column 14 reads 3, iwkL drops to 1, and column
        ' 15 reads 7.
        iwkL = Len(wsu)
        For i = 1 To 15
            iwkS = 0 : iwkK = 0
            If i = 16 - iwkL And iwkL <> 0 Then
                iwkS = CInt(Mid(wsu, Len(wsu) - iwkL + 1, 1))
                ' A digit splits into the upper bead (worth 5) and iwkK lower beads. For example,
                ' 7 gives the upper bead counted plus iwkK 2.
                If iwkS > 4 Then iwkK = iwkS - 5 Else iwkK = iwkS
            End If
            ' Columns are 76 units apart, starting at 232 units for column 1.
            X = CInt((wSokoX + 88 - 32 + 76 * (i - 1)) * dblH)
            ' A counted upper bead sits at +54, next to the beam; otherwise it rests at +25.
            If iwkS >= 5 And i = 16 - iwkL Then
                Y = CInt((wSokoY + 96 - 42) * dblH)
            Else
                Y = CInt((wSokoY + 25) * dblH)
            End If
            ' With wkGcd 0 or above 100, each bead is drawn green where gTama and gTamaB differ
            ' for that column. Index 5 is the upper bead and 1 to 4 are the lower beads. Both
            ' arrays are state shared with the rest of the form.
            If wkGcd = 0 Or wkGcd > 100 Then
                If gTama(i, 5) = gTamaB(i, 5) Then
                    g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
                Else
                    g.DrawImage(img珠(2), X, Y, iwkM, iwkN)
                End If
            Else
                g.DrawImage(img珠(wSC), X, Y, iwkM, iwkN)
            End If
            ' Lower beads are 42 units apart. Bead j sits raised at 112 + 42(j-1) when j is at
            ' most iwkK, and otherwise rests at 315 - 42(5-j). For example, bead 1 is at 112
            ' raised and 147 resting, and bead 4 is at 238 raised and 273 resting.
            For j = 1 To 4
                If (iwkK >= j) And i = 16 - iwkL Then
                    Y = CInt((wSokoY + 112 + 42 * (j - 1)) * dblH)
                Else
                    Y = CInt((wSokoY + 315 - 42 * (5 - j)) * dblH)
                End If
                If wkGcd = 0 Or wkGcd > 100 Then
                    If gTama(i, j) = gTamaB(i, j) Then
                        g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
                    Else
                        g.DrawImage(img珠(2), X, Y, iwkM, iwkN)
                    End If
                Else
                    g.DrawImage(img珠(wFC), X, Y, iwkM, iwkN)
                End If
            Next
            ' Moving on to the next character keeps the right alignment. An empty wsu leaves every
            ' column at zero. If wsu is longer than 15 characters, 16 - iwkL is never a column,
            ' nothing is read, and all columns also show zero.
            If i = 16 - iwkL And iwkL <> 0 Then
                iwkL = iwkL - 1
            End If
        Next i

        '''''''''''''''''''''''''''''''''''' ここから演習用Turaru Start
        '''  点滅開始
        colorMatrix.Matrix33 = 0.01
        imageAtt.SetColorMatrix(colorMatrix)
        '''  点滅終了
        colorMatrix.Matrix33 = 1.0
        imageAtt.SetColorMatrix(colorMatrix)

        ' Every overlay, including the thumb and the circles, is sized from the index-finger
        ' image.
        iwkM = CInt(img人(1).Size.Width * dblH) : iwkN = CInt(img人(1).Size.Height * dblH)
        ' Values 1 and 11 draw the thumb, and 2 and 12 the index finger, each lowered 42 units
        ' (one bead pitch) per step of wYsu. Values 3, 4, 13 and 14 draw the index finger at fixed
        ' heights. Values 6 to 9 draw the closed circle of that number, and 16 to 19 the open
        ' circle of wYkbn - 10. Any other value draws no overlay. Each step of wYi moves the
        ' overlay one 76-unit column right.
        Select Case wYkbn
            Case 1
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 164 + wYsu * 42) * dblH)
                g.DrawImage(img人(2), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(2).Size.Width, img人(2).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 2
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY + 60 + wYsu * 42) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 3
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 40) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 4
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 30) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 6
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 30) * dblH)
                g.DrawImage(img丸閉じる(wYkbn), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸閉じる(wYkbn).Size.Width, img丸閉じる(wYkbn).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 7
                X = CInt((wSokoX + 59 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 23) * dblH)
                g.DrawImage(img丸閉じる(wYkbn), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸閉じる(wYkbn).Size.Width, img丸閉じる(wYkbn).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 8
                X = CInt((wSokoX + 54 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 24) * dblH)
                g.DrawImage(img丸閉じる(wYkbn), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸閉じる(wYkbn).Size.Width, img丸閉じる(wYkbn).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 9
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 30) * dblH)
                g.DrawImage(img丸閉じる(wYkbn), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸閉じる(wYkbn).Size.Width, img丸閉じる(wYkbn).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 11
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 150 + wYsu * 42) * dblH)
                g.DrawImage(img人(2), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(2).Size.Width, img人(2).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 12
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY + 20 + wYsu * 42) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 13
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 75) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 14
                X = CInt((wSokoX + 77 + wYi * 76) * dblH)
                Y = CInt((wSokoY) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 16
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 30) * dblH)
                ' The open-circle array is indexed 6 to 9, so for example 16 draws img丸開く(6).
                g.DrawImage(img丸開く(wYkbn - 10), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸開く(wYkbn - 10).Size.Width, img丸開く(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 17
                X = CInt((wSokoX + 62 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 30) * dblH)
                g.DrawImage(img丸開く(wYkbn - 10), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸開く(wYkbn - 10).Size.Width, img丸開く(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 18
                X = CInt((wSokoX + 49 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 10) * dblH)
                g.DrawImage(img丸開く(wYkbn - 10), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸開く(wYkbn - 10).Size.Width, img丸開く(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 19
                X = CInt((wSokoX + 49 + wYi * 76) * dblH)
                Y = CInt((wSokoY - 20) * dblH)
                g.DrawImage(img丸開く(wYkbn - 10), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img丸開く(wYkbn - 10).Size.Width, img丸開く(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, imageAtt)
        End Select
        ' Codes 101 to 115 add an index finger 240 units below the origin, 115 - wkGcd columns
        ' right: 115 gives offset 0 and 101 gives 14 columns. Codes 201 to 215 draw the 人差指L image
        ' a further 266 units (three and a half columns) left. For 215 that puts X at -28 units,
        ' partly left of the bitmap.
        Select Case wkGcd
            Case 101, 102, 103, 104, 105, 106, 107,
                 108, 109, 110, 111, 112, 113, 114, 115
                X = CInt((wSokoX + 62 + (115 - wkGcd) * 76) * dblH) : Y = CInt((wSokoY + 240) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            Case 201, 202, 203, 204, 205, 206, 207,
                 208, 209, 210, 211, 212, 213, 214, 215
                X = CInt((wSokoX + 62 - 266 + (215 - wkGcd) * 76) * dblH) : Y = CInt((wSokoY + 240) * dblH)
                g.DrawImage(img珠L(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img珠L(1).Size.Width, img珠L(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
        End Select
        '''''''''''''''''''''''''''''''' 演習Turaru処理End


        iwkM = CInt(imgW.Size.Width * dblH) : iwkN = CInt(imgW.Size.Height * dblH)
        g.DrawImage(imgW, 0, 0, iwkM, iwkN)
        ' The Graphics and loaded images are released here; the caller owns the returned bitmap.
        g.Dispose()
        DisposeImages(imgW, img大, img大G, img大T, img大C, img珠L(1))
        DisposeImages(img人) : DisposeImages(img丸開く) : DisposeImages(img丸閉じる) : DisposeImages(img珠)
        imageAtt.Dispose()

        Return bmpIMG
    End Function

    ''' <summary>
    ''' Animates the reset: it shows every upper bead against the beam, plays sounds, then in
    ''' sixteen passes raises the upper beads left to right with a finger following. Instead of
    ''' returning a bitmap, it assigns one to OBpic.
    ''' </summary>
    Private Sub 演習ご破算処理(ByVal OBpic As PictureBox)
        Dim bmpIMG As New System.Drawing.Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim imgW As Image = My.Resources.演習枠
        Dim img大 As Image = My.Resources.ソロバン大_通常
        Dim img大G As Image = My.Resources.ソロバン大_わくグリーン
        Dim img大T As Image = My.Resources.ソロバン大_てんグリーン
        Dim img大C As Image = My.Resources.ソロバン大_中央てんグリーン
        Dim img人 As Image() = New Image(2) {}
        Dim img丸開く As Image() = New Image(9) {}
        Dim img丸閉じる As Image() = New Image(9) {}
        Dim img珠 As Image() = New Image(2) {}
        Dim dblH As Double
        Dim i, j, p As Integer
        Dim X, Y As Integer
        Dim iwkS, iwkK As Integer
        Dim iwkM, iwkN As Integer
        Dim imageAtt As New System.Drawing.Imaging.ImageAttributes()
        Dim colorMatrix As New System.Drawing.Imaging.ColorMatrix()
        Dim wSokoX, wSokoY As Integer

        ' Only ENS_Kbn 3 goes to 演習ご破算処理S here. Unlike Get_Soroban演習, kind 4 is handled by this
        ' routine.
        If arContentsData.Count > CurrentRow Then
            With CType(arContentsData.Item(CurrentRow), ContentsData)
                If .ENS_Kbn = 3 Then
                    Call 演習ご破算処理S(OBpic)
                    Exit Sub
                End If
            End With
        End If
        wSokoX = 176
        wSokoY = 334


        '''''''''' ソロバン画像ファイル指定
        img珠(1) = My.Resources.珠大_通常
        img珠(2) = My.Resources.珠大_グリーン

        img人(1) = My.Resources.人差指
        img人(2) = My.Resources.親指
        img丸開く(6) = My.Resources._6開く
        img丸開く(7) = My.Resources._7開く
        img丸開く(8) = My.Resources._8開く
        img丸開く(9) = My.Resources._9開く
        img丸閉じる(6) = My.Resources._6閉じる
        img丸閉じる(7) = My.Resources._7閉じる
        img丸閉じる(8) = My.Resources._8閉じる
        img丸閉じる(9) = My.Resources._9閉じる

        dblH = (OBpic.Width / imgW.Size.Width) ' 大きさ率
        g = Graphics.FromImage(bmpIMG)
        ' Here the frame is drawn first, under the base and beads, and the base is always the
        ' plain image whatever colour mode is in use.
        iwkM = CInt(imgW.Size.Width * dblH) : iwkN = CInt(imgW.Size.Height * dblH)
        g.DrawImage(imgW, 0, 0, iwkM, iwkN)

        '''''''''' 初期設定の１２列目のそろばん土台貼る
        iwkM = CInt(img大G.Size.Width * dblH) : iwkN = CInt(img大G.Size.Height * dblH)
        X = CInt(wSokoX * dblH) : Y = CInt(wSokoY * dblH)
        g.DrawImage(img大, X, Y, iwkM, iwkN)

        '''''''''''''''''' 数字のそろばん土台貼る
        iwkM = CInt(img珠(1).Size.Width * dblH) : iwkN = CInt(img珠(1).Size.Height * dblH)
        For i = 1 To 15
            X = CInt((wSokoX + 88 - 32 + 76 * (i - 1)) * dblH)
            ' The starting picture puts every upper bead at +54, the position a digit of 5 or more
            ' uses, with all lower beads resting.
            Y = CInt((wSokoY + 96 - 42) * dblH)
            g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
            For j = 1 To 4
                Y = CInt((wSokoY + 315 - 42 * (5 - j)) * dblH)
                g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
            Next
            If i = 12 - iwkS And iwkS <> 0 Then
                iwkS = iwkS - 1
            End If
        Next i
        ' Refresh forces the repaint before Sleep blocks the UI thread for 200 ms, so the starting
        ' picture stays visible.
        Call PlaySound(My.Resources._2_そろばんの珠を揃える)
        g.Dispose()
        OBpic.Image = bmpIMG : Me.Refresh()
        System.Threading.Thread.Sleep(200)
        Call PlaySound(My.Resources._3_すべての５珠を上げる)
        ' In pass p, columns 1 to p have their upper bead raised to +25, so each pass raises one
        ' more. Pass 16 raises all fifteen and draws no finger, which leaves the final picture.
        For p = 1 To 16
            ' Each pass redraws the whole scene into the same bitmap that OBpic already shows, so
            ' Refresh displays the new step. Apart from drawing time, nothing pauses between
            ' passes.
            g = Graphics.FromImage(bmpIMG)
            iwkM = CInt(imgW.Size.Width * dblH) : iwkN = CInt(imgW.Size.Height * dblH)
            g.DrawImage(imgW, 0, 0, iwkM, iwkN)
            iwkM = CInt(img大G.Size.Width * dblH) : iwkN = CInt(img大G.Size.Height * dblH)
            X = CInt(wSokoX * dblH) : Y = CInt(wSokoY * dblH)
            g.DrawImage(img大, X, Y, iwkM, iwkN)
            '''''''''''''''''' 数字のそろばん土台貼る
            iwkM = CInt(img珠(1).Size.Width * dblH) : iwkN = CInt(img珠(1).Size.Height * dblH)
            For i = 1 To 15
                X = CInt((wSokoX + 88 - 32 + 76 * (i - 1)) * dblH)
                Y = CInt((wSokoY + 96 - 42) * dblH)
                If p >= i Then
                    Y = CInt((wSokoY + 25) * dblH)
                End If
                g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
                For j = 1 To 4
                    Y = CInt((wSokoY + 315 - 42 * (5 - j)) * dblH)
                    g.DrawImage(img珠(1), X, Y, iwkM, iwkN)
                Next
            Next
            ''''''''''''''''''''''''''''''''''' ここから演習用Turaru Start
            '''  通常
            If p <= 15 Then
                colorMatrix.Matrix33 = 1.0 : imageAtt.SetColorMatrix(colorMatrix)
                iwkM = CInt(img人(1).Size.Width * dblH) : iwkN = CInt(img人(1).Size.Height * dblH)
                X = CInt((wSokoX + 88 - 32 + 76 * (p - 1)) * dblH)
                Y = CInt((wSokoY - 40) * dblH)
                ' The finger X follows the column just raised. For p = 1 it is 252 units, 20 units
                ' right of column 1's bead at 232.
                X = CInt((wSokoX + p * 76) * dblH) : Y = CInt((wSokoY - 30) * dblH)
                g.DrawImage(img人(1), New Rectangle(New Point(X, Y), New Size(iwkM, iwkN)), 0, 0, img人(1).Size.Width, img人(1).Size.Height, GraphicsUnit.Pixel, imageAtt)
            End If

            ' Only the Graphics is released each pass; the bitmap stays in use as OBpic.Image.
            g.Dispose()
            OBpic.Image = bmpIMG : Me.Refresh()
        Next p

    End Sub

End Class
