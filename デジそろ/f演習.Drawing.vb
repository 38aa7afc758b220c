' Renders the images for an abacus drill screen: a board that shows a digit string as bead
' positions with an optional hand overlay, an animated reset that sets every bead to a starting
' position and then raises the upper beads rod by rod, and a problem sheet listing the numbers to
' add. Each renderer builds a new Bitmap the size of its target PictureBox and multiplies every
' design-pixel constant by a ratio of that box to a frame resource. 問題作成 stores the sheet in
' wkMimg and places another image into PictureMon, which Get_Soroban演習S later copies onto the
' board. Bead colours come from comparing the shared arrays gTama and gTamaB, and the problem
' values go into alMondai with their total in wkAnswer.
Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors

Partial Public Class f演習
    Inherits System.Windows.Forms.Form

#Region " 演習の盤面作成 "
    ''' <summary>
    ''' Draws one board state: wsu is right-aligned across 15 rods, wkGcd 0 colours beads by
    ''' comparing gTama with gTamaB, wYkbn picks a hand overlay, wYi shifts that overlay by whole
    ''' rods and wYsu by bead steps. The returned Bitmap is new and belongs to the caller.
    ''' </summary>
    Public Function Get_Soroban演習S(ByVal OBpic As System.Windows.Forms.PictureBox, ByVal wsu As String, _
                                     ByVal wkGcd As Integer, _
                                     ByVal wYkbn As Integer, _
                                     ByVal wYi As Integer, _
                                     ByVal wYsu As Integer) _
                                      As System.Drawing.Image
        Dim pic1 As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics

        Dim imgS As System.Drawing.Image = My.Resources.ソロバン小
        Dim imgW As System.Drawing.Image = My.Resources.演習枠
        Dim img12(2) As System.Drawing.Image
        Dim img59(9) As System.Drawing.Image
        Dim img69(9) As System.Drawing.Image
        Dim imgTamaK(2) As System.Drawing.Image
        Dim ratio As Double
        Dim i, ii As Integer
        Dim wYi5 As Integer
        Dim wImgWidth, wImgHeight, wX, wY As Integer
        Dim wi, wj As Integer
        Dim wTamaKbn1, wTamaKbn2 As Integer
        Dim myIA As New System.Drawing.Imaging.ImageAttributes()
        Dim myCM As New System.Drawing.Imaging.ColorMatrix
        Dim wSoroX As Integer = 0
        Dim wSoroY As Integer = 50
        ' Design-pixel origin of the abacus inside the frame; every bead and hand offset below is
        ' added to it before scaling, which overrides the initial values above.
        wSoroX = 416
        wSoroY = 334
        imgTamaK(1) = My.Resources.珠小_通常
        imgTamaK(2) = My.Resources.珠小_グリーン

        img12(1) = My.Resources.人差指
        img12(2) = My.Resources.親指

        img59(6) = My.Resources._6開く
        img59(7) = My.Resources._7開く
        img59(8) = My.Resources._8開く
        img59(9) = My.Resources._9開く
        img69(6) = My.Resources._6閉じる
        img69(7) = My.Resources._7閉じる
        img69(8) = My.Resources._8閉じる
        img69(9) = My.Resources._9閉じる

        ' Scales by width against the frame resource; for a box half the frame's width, ratio is
        ' 0.5 and the abacus lands at (208, 167).
        ratio = OBpic.Width / imgW.Size.Width
        g = Graphics.FromImage(pic1)

        wImgWidth = CInt(imgS.Size.Width * ratio)   'CInt:小数点を整数化
        wImgHeight = CInt(imgS.Size.Height * ratio)
        wX = CInt(wSoroX * ratio)
        wY = CInt(wSoroY * ratio)
        wTamaKbn1 = 1
        wTamaKbn2 = 1
        ' The abacus is drawn before the beads so the beads appear on top of it.
        g.DrawImage(imgS, wX, wY, wImgWidth, wImgHeight)
        wImgWidth = CInt(imgTamaK(1).Size.Width * ratio)
        wImgHeight = CInt(imgTamaK(1).Size.Height * ratio)

        ' wi counts the digits of wsu still to place; it shrinks by one each time a rod takes a
        ' digit.
        wi = Len(wsu)
        ' Digits are right-aligned: for wsu "305", wi starts at 3, so rod 13 takes "3", rod 14 "0"
        ' and rod 15 "5", and rods 1 to 12 keep zero.
        For ii = 1 To 15
            wj = 0
            wYi5 = 0
            If (ii = 16 - wi) And (wi <> 0) Then
                ' The one-character string is converted to Integer implicitly, so a non-digit
                ' character in wsu fails here.
                wj = Mid(wsu, Len(wsu) - wi + 1, 1)
                ' A digit of 5 or more lowers the upper bead and raises wj-5 lower beads; for 7,
                ' wYi5 is 2.
                If wj > 4 Then
                    wYi5 = wj - 5
                Else
                    wYi5 = wj
                End If
            End If
            ' Rods are 64 design pixels apart: rod 1 sits at x 466, rod 15 at 466 + 14 * 64 =
            ' 1362.
            wX = CInt((wSoroX + 77 - 27 + (64 * (ii - 1))) * ratio)
            ' wi has not yet been decremented for this rod, so the test still identifies the rod
            ' holding the current digit; its upper bead moves from offset 20 down to 43.
            If (wj >= 5) And (ii = 16 - wi) Then
                wY = CInt((wSoroY + 79 - 36) * ratio)
            Else
                wY = CInt((wSoroY + 20) * ratio)
            End If
            ' With wkGcd 0, a bead whose gTama entry differs from gTamaB is drawn green; column 5
            ' holds the upper bead and columns 1 to 4 the lower beads.
            If wkGcd = 0 Then
                If gTama(ii, 5) = gTamaB(ii, 5) Then
                    g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
                Else
                    g.DrawImage(imgTamaK(2), wX, wY, wImgWidth, wImgHeight)
                End If
            Else
                ' wTamaKbn1 and wTamaKbn2 are both set to 1 above, so this branch draws the normal
                ' bead image.
                g.DrawImage(imgTamaK(wTamaKbn2), wX, wY, wImgWidth, wImgHeight)
            End If
            For i = 1 To 4
                ' Raised lower beads sit at offsets 93, 129, 165 and 201; resting ones at 125,
                ' 161, 197 and 233, so raising a bead moves it up 32 design pixels.
                If (wYi5 >= i) And (ii = 16 - wi) Then
                    wY = CInt((wSoroY + 93 + (36 * (i - 1))) * ratio)
                Else
                    wY = CInt((wSoroY + 269 - (36 * (5 - i))) * ratio)
                End If
                If wkGcd = 0 Then
                    If gTama(ii, i) = gTamaB(ii, i) Then
                        g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
                    Else
                        g.DrawImage(imgTamaK(2), wX, wY, wImgWidth, wImgHeight)
                    End If
                Else
                    g.DrawImage(imgTamaK(wTamaKbn1), wX, wY, wImgWidth, wImgHeight)
                End If
            Next
            ' Decrementing only after this rod is drawn makes the next rod match 16 - wi and take
            ' the next character.
            If (ii = 16 - wi) And (wi <> 0) Then
                wi = wi - 1
            End If
        Next
        ' The final SetColorMatrix call leaves the alpha scale at 1, so every overlay below is
        ' drawn fully opaque.
        myCM.Matrix33 = 0.01!
        myIA.SetColorMatrix(myCM)
        myCM.Matrix33 = 1!
        myIA.SetColorMatrix(myCM)
        ' All overlays, including the 6 to 9 images, are sized from the index-finger image at 84.3
        ' percent.
        wImgWidth = CInt(img12(1).Size.Width * ratio * 0.843)
        wImgHeight = CInt(img12(1).Size.Height * ratio * 0.843)
        ' Values 1 and 11 draw the thumb, 2 to 4 and 12 to 14 the index finger, 6 to 9 the closing
        ' images and 16 to 19 the opening images; any other value draws no overlay.
        Select Case wYkbn
            Case 1
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                ' wYsu steps 36 design pixels, the same pitch as the lower beads; case 11 places
                ' the thumb 12 pixels lower than case 1.
                wY = CInt((wSoroY - 138 + (wYsu * 36)) * ratio)
                g.DrawImage(img12(2), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(2).Size.Width, img12(2).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 2
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY + 50 + (wYsu * 36)) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 3
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 33) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 4
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 25) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)

            Case 6
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 25) * ratio)
                ' img69 is indexed directly by wYkbn, so only slots 6 to 9 are filled.
                g.DrawImage(img69(wYkbn), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img69(wYkbn).Size.Width, img69(wYkbn).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 7
                wX = CInt((wSoroX + 49 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 19) * ratio)
                g.DrawImage(img69(wYkbn), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img69(wYkbn).Size.Width, img69(wYkbn).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 8
                wX = CInt((wSoroX + 45 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 20) * ratio)
                g.DrawImage(img69(wYkbn), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img69(wYkbn).Size.Width, img69(wYkbn).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 9
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 25) * ratio)
                g.DrawImage(img69(wYkbn), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img69(wYkbn).Size.Width, img69(wYkbn).Size.Height, GraphicsUnit.Pixel, myIA)

            Case 11
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 126 + (wYsu * 36)) * ratio)
                g.DrawImage(img12(2), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(2).Size.Width, img12(2).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 12
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY + 16 + (wYsu * 36)) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 13
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 63) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 14
                wX = CInt((wSoroX + 64 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY) * ratio)
                g.DrawImage(img12(1), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img12(1).Size.Width, img12(1).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 16
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 25) * ratio)
                ' Subtracting 10 maps values 16 to 19 onto img59 slots 6 to 9.
                g.DrawImage(img59(wYkbn - 10), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img59(wYkbn - 10).Size.Width, img59(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 17
                wX = CInt((wSoroX + 52 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 25) * ratio)
                g.DrawImage(img59(wYkbn - 10), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img59(wYkbn - 10).Size.Width, img59(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 18
                wX = CInt((wSoroX + 41 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 8) * ratio)
                g.DrawImage(img59(wYkbn - 10), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img59(wYkbn - 10).Size.Width, img59(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, myIA)
            Case 19
                wX = CInt((wSoroX + 41 + (wYi * 64)) * ratio)
                wY = CInt((wSoroY - 16) * ratio)
                g.DrawImage(img59(wYkbn - 10), _
                            New Rectangle(New Point(wX, wY), _
                                          New Size(wImgWidth, wImgHeight)), _
                            0, 0, img59(wYkbn - 10).Size.Width, img59(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, myIA)
        End Select
        ' PictureMon.Image is set by 問題作成, which has not run yet when f演習_Load draws the first board.
        ' It is drawn at its own pixel size; only its offset is scaled by ratio.
        Dim Himg As System.Drawing.Image
        Himg = PictureMon.Image
        If Himg IsNot Nothing Then
            wImgWidth = Himg.Size.Width
            wImgHeight = Himg.Size.Height
            wX = CInt(10 * ratio)
            wY = CInt(7 * ratio)
            g.DrawImage(Himg, wX, wY, wImgWidth, wImgHeight)
        End If
        ' The frame is drawn last so it sits over the abacus, hand and copied PictureMon image.
        wImgWidth = CInt(imgW.Size.Width * ratio)
        wImgHeight = CInt(imgW.Size.Height * ratio)
        g.DrawImage(imgW, 0, 0, wImgWidth, wImgHeight)
        g.Dispose()
        imgS.Dispose()
        imgW.Dispose()
        ' Releases the image arrays loaded above; slot 0 and the unused low slots of img59 and
        ' img69 were never assigned.
        DisposeImages(img12) : DisposeImages(img59) : DisposeImages(img69) : DisposeImages(imgTamaK)
        myIA.Dispose()

        Return pic1
    End Function

    ''' <summary>
    ''' Animates a reset on OBpic: shows every bead in a starting layout, then raises the upper
    ''' beads one rod at a time, playing a sound for each phase.
    ''' </summary>
    Public Sub 演習ご破算処理S(ByVal OBpic As System.Windows.Forms.PictureBox)
        Dim pic1 As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics

        Dim i, ii As Integer
        Dim imgS As System.Drawing.Image = My.Resources.ソロバン小
        Dim imgW As System.Drawing.Image = My.Resources.演習枠
        Dim imgTamaK(2) As System.Drawing.Image
        Dim ratio As Double
        Dim wImgWidth, wImgHeight, wX, wY, ww As Integer
        Dim myIA As New System.Drawing.Imaging.ImageAttributes()
        Dim myCM As New System.Drawing.Imaging.ColorMatrix
        Dim wSoroX As Integer = 416
        Dim wSoroY As Integer = 334
        imgTamaK(1) = My.Resources.珠小_通常
        imgTamaK(2) = My.Resources.珠小_グリーン
        ratio = OBpic.Width / imgW.Size.Width
        g = Graphics.FromImage(pic1)

        wImgWidth = CInt(imgW.Size.Width * ratio)   'CInt:小数点を整数化
        wImgHeight = CInt(imgW.Size.Height * ratio)
        ' Unlike the board renderer, the frame is drawn first here, so the abacus and beads appear
        ' on top of it.
        g.DrawImage(imgW, 0, 0, wImgWidth, wImgHeight)

        wImgWidth = CInt(imgS.Size.Width * ratio)   'CInt:小数点を整数化
        wImgHeight = CInt(imgS.Size.Height * ratio)
        wX = CInt(wSoroX * ratio)
        wY = CInt(wSoroY * ratio)
        g.DrawImage(imgS, wX, wY, wImgWidth, wImgHeight)
        wImgWidth = CInt(imgTamaK(1).Size.Width * ratio)
        wImgHeight = CInt(imgTamaK(1).Size.Height * ratio)
        ' Starting layout: every upper bead at offset 43, the same spot a digit of 5 or more uses,
        ' and every lower bead at its resting position.
        For ii = 1 To 15
            wX = CInt((wSoroX + 77 - 27 + (64 * (ii - 1))) * ratio)
            wY = CInt((wSoroY + 79 - 36) * ratio)
            g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
            For i = 1 To 4
                wY = CInt((wSoroY + 269 - (36 * (5 - i))) * ratio)
                g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
            Next
        Next
        PlaySound(My.Resources._2_そろばんの珠を揃える)
        g.Dispose()
        ' Refresh paints immediately; the Sleep calls block this thread, so a deferred repaint
        ' would not show the step.
        OBpic.Image = pic1
        OBpic.Refresh()
        System.Threading.Thread.Sleep(200)

        PlaySound(My.Resources._3_すべての５珠を上げる)
        ' Each pass reuses pic1 and repaints the abacus and all beads, with rods 1 to ww raised;
        ' the sixteenth pass repeats the all-raised state.
        For ww = 1 To 16
            g = Graphics.FromImage(pic1)
            wImgWidth = CInt(imgS.Size.Width * ratio)   'CInt:小数点を整数化
            wImgHeight = CInt(imgS.Size.Height * ratio)
            wX = CInt(wSoroX * ratio)
            wY = CInt(wSoroY * ratio)
            g.DrawImage(imgS, wX, wY, wImgWidth, wImgHeight)

            wImgWidth = CInt(imgTamaK(1).Size.Width * ratio)
            wImgHeight = CInt(imgTamaK(1).Size.Height * ratio)
            For ii = 1 To 15
                wX = CInt((wSoroX + 77 - 27 + (64 * (ii - 1))) * ratio)
                wY = CInt((wSoroY + 79 - 36) * ratio)
                ' For example, on pass 3 the upper beads of rods 1, 2 and 3 move up to offset 20
                ' while rods 4 to 15 stay at 43.
                If ww >= ii Then
                    wY = CInt((wSoroY + 20) * ratio)
                End If
                g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
                For i = 1 To 4
                    wY = CInt((wSoroY + 269 - (36 * (5 - i))) * ratio)
                    g.DrawImage(imgTamaK(1), wX, wY, wImgWidth, wImgHeight)
                Next
            Next
            g.Dispose()
            OBpic.Image = pic1
            OBpic.Refresh()
            ' Sixteen passes at 25 ms give roughly 400 ms of animation plus drawing time.
            System.Threading.Thread.Sleep(25)
        Next
        Return
    End Sub
#End Region

    Private Sub 問題作成()

        wkMimg = Get_演習問題img(PictureMon)

        ' This is the image that Get_Soroban演習S copies onto the board, so boards drawn before this
        ' call show no such image.
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0, 0)
        PictureMon.Refresh()
    End Sub


    ''' <summary>
    ''' Draws the problem sheet for the row at CurrentRow: numbered rows, the comma-separated values
    ''' right-aligned, and the frame on top; as side effects it rebuilds alMondai, recomputes
    ''' wkAnswer and shows the total in GcLabelDebug.
    ''' </summary>
    Private Function Get_演習問題img(ByVal OBpic As System.Windows.Forms.PictureBox) _
                                                    As System.Drawing.Image
        Dim pic1 As New Bitmap(OBpic.Width, OBpic.Height)
        Dim g As Graphics
        Dim imgW As System.Drawing.Image = My.Resources.演習問題枠
        Dim ratio As Double
        Dim wX, wY, wImgWidth, wImgHeight As Integer
        Dim myIA As New System.Drawing.Imaging.ImageAttributes()
        Dim myCM As New System.Drawing.Imaging.ColorMatrix
        Dim s As String
        Dim ket As Integer
        Dim wam As Decimal
        Dim wProblem As Problem
        Dim mon As mデジそろ.ContentsData
        ' s is only assigned when CurrentRow lies within arContentsData; the Split below needs it
        ' set.
        If arContentsData.Count > CurrentRow Then '編集中の行が 一件以上か
            '２．編集中の行オブジェクトを、arContentsDataから、変数mon へ取得
            mon = CType(arContentsData.Item(CurrentRow), ContentsData)
            '３．入力されている、数値・助数詞を、変数にセット
            s = mon.ENS_Mon
        End If

        ' This sheet scales by height against its frame, whereas the board scales by width.
        ratio = OBpic.Height / imgW.Size.Height

        Dim wFontSize1 As Decimal = CDec(16.5 * ratio)
        Dim myFont1 As New Font("ＭＳ 明朝", wFontSize1, FontStyle.Regular)
        wFontSize1 = (21 * ratio)
        Dim myFont10 As New Font("メイリオ", wFontSize1, FontStyle.Regular)
        wFontSize1 = (31.5 * ratio)
        Dim sloFont31 As New Font("soloburn", wFontSize1, FontStyle.Regular)
        wFontSize1 = (25.5 * ratio)
        Dim sloFont25 As New Font("soloburn", wFontSize1, FontStyle.Regular)
        wFontSize1 = (19.5 * ratio)
        Dim sloFont19 As New Font("soloburn", wFontSize1, FontStyle.Regular)

        Dim brs As New SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim brs0 As New SolidBrush(Color.FromArgb(255, 255, 250, 105))
        Dim sr As New StringFormat()
        ' Right-to-left direction makes each drawn point act as the text's right edge, so amounts
        ' of different lengths line up on their last digit.
        sr.FormatFlags = StringFormatFlags.DirectionRightToLeft

        g = Graphics.FromImage(pic1)
        wImgWidth = CInt(imgW.Size.Width * ratio)
        wImgHeight = CInt(imgW.Size.Height * ratio)
        wX = CInt(5 * ratio)
        wY = CInt(14.5 * ratio)
        g.DrawString("No.", myFont1, brs, wX, wY)
        wX = CInt(164 * ratio)
        wY = CInt(6.5 * ratio)
        g.DrawString("もんだい", myFont10, brs, wX, wY)
        Dim SstringArray() As String
        SstringArray = s.Split(","c)
        '要素の数を配列後にカウント
        If System.Linq.Enumerable.Count(SstringArray) <= 5 Then
            ket = 1
        ElseIf System.Linq.Enumerable.Count(SstringArray) <= 10 Then
            ket = 2
        Else
            ket = 3
        End If
        Dim iM As Integer = 0
        Dim sM As String
        ' Row numbers are drawn for the whole layout, so 5, 10 or 15 numbers appear whatever the
        ' actual value count.
        Do
            iM = iM + 1
            sM = iM
            Select Case ket
                Case 1
                    ' Numbers are centred in a 47-pixel column: "1" lands at 3 + (47 - 11) / 2 - 5
                    ' = 16, while "10" lands at 10.5.
                    wX = CInt((3 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                    ' Row tops step by the row height: large rows start at 72.5 with a 75 pitch,
                    ' medium at 75 with 60, small at 65.5 with 49.
                    wY = CInt((46 + (75 * (iM - 1)) + 26.5) * ratio)
                    g.DrawString(iM, myFont1, brs, wX, wY)
                    If iM = 1 Then
                        wX = CInt((45 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                        wY = CInt((43 + (75 * (iM - 1)) + 26.5) * ratio)
                        ' The "\" string is drawn only beside row 1, in the same font as that
                        ' layout's amounts.
                        g.DrawString("\", sloFont31, brs, wX, wY)
                    End If
                    If iM = 5 Then
                        Exit Do
                    End If
                Case 2
                    wX = CInt((3 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                    wY = CInt((56 + (60 * (iM - 1)) + 19) * ratio)
                    g.DrawString(iM, myFont1, brs, wX, wY)
                    If iM = 1 Then
                        wX = CInt((46 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                        wY = CInt((52 + (60 * (iM - 1)) + 19) * ratio)
                        g.DrawString("\", sloFont25, brs, wX, wY)
                    End If
                    If iM = 10 Then
                        Exit Do
                    End If
                Case 3
                    wX = CInt((3 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                    wY = CInt((52 + (49 * (iM - 1)) + 13.5) * ratio)
                    g.DrawString(iM, myFont1, brs, wX, wY)
                    If iM = 1 Then
                        wX = CInt((46 + (47 - ((22 * Len(sM)) / 2)) / 2 - 5) * ratio)
                        wY = CInt((52 + (49 * (iM - 1)) + 13.5) * ratio)
                        g.DrawString("\", sloFont19, brs, wX, wY)
                    End If
                    If iM = 15 Then
                        Exit Do
                    End If
            End Select


        Loop
        ' iM restarts so the amounts fill the same rows the numbers were drawn on.
        iM = 0
        wkAnswer = 0
        Me.alMondai = New ArrayList
        For Each iSuzi In SstringArray
            ' Each piece must parse as a decimal; an empty piece, as from "12,,3", makes CDec
            ' throw.
            wam = CDec(iSuzi)
            wProblem.mondai = CStr(wam)
            Me.alMondai.Add(wProblem)
            wkAnswer = wkAnswer + wam
            iM = iM + 1
            ' Negatives are shown unsigned with a trailing minus: -1234 becomes "1,234-", and
            ' 1234567 becomes "1,234,567"; zero prints as "0".
            If wam < 0 Then
                s = Format(wam * (-1), "#,###,###,##0-")
            Else
                s = Format(wam, "#,###,###,##0")
            End If
            Select Case ket
                Case 1
                    ' This x is the right edge of the amounts because of the right-to-left format.
                    wX = CInt(390 * ratio)
                    wY = CInt((43 + (75 * (iM - 1)) + 26.5) * ratio)
                    g.DrawString(s, sloFont31, brs, wX, wY, sr)
                Case 2
                    wX = CInt(388 * ratio)
                    wY = CInt((52 + (60 * (iM - 1)) + 19) * ratio)
                    g.DrawString(s, sloFont25, brs, wX, wY, sr)
                Case 3
                    wX = CInt(388 * ratio)
                    wY = CInt((52 + (49 * (iM - 1)) + 13.5) * ratio)
                    g.DrawString(s, sloFont19, brs, wX, wY, sr)
            End Select
        Next
        Me.GcLabelDebug.Text = CStr(wkAnswer)
        wImgWidth = CInt(imgW.Size.Width * ratio)
        wImgHeight = CInt(imgW.Size.Height * ratio)
        ' The frame is drawn last, over the numbers and amounts.
        g.DrawImage(imgW, 0, 0, wImgWidth, wImgHeight)
        g.Dispose()
        myFont1.Dispose()
        myFont10.Dispose()
        sloFont31.Dispose()
        sloFont25.Dispose()
        sloFont19.Dispose()
        brs.Dispose()
        brs0.Dispose()
        sr.Dispose()
        imgW.Dispose()

        Return pic1
    End Function
End Class
