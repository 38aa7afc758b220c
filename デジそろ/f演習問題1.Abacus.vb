' Draws the 15-column abacus used by this multiplication drill and drives it. Get_Soroban演習 paints
' a new bitmap scaled to a PictureBox: the frame image, each column's beads set from a
' right-aligned digit string, green beads wherever the shared gTama and gTamaB arrays differ, and
' at most one finger or hand overlay. 演習ご破算処理 animates clearing the board straight into the
' PictureBox, with sounds and short sleeps on the calling thread. 掛け算処理 feeds a multiplication
' step by step to 演習そろばん処理, tracking the running board value in kaijoDec. It then redraws the
' result and copies gTama into gTamaB so no bead stays highlighted.
Option Strict On

Imports mSoroban
Imports mデジそろ
Imports System.Threading

Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a new bitmap the size of OBpic, which the caller owns; OBpic itself is left
    ''' unchanged. wsu is the digit string to show, and wkGcd = 0 turns on the gTama/gTamaB
    ''' comparison. wYkbn picks the overlay, while wYi and wYsu move it by whole columns (64 units)
    ''' and bead rows (36 units).
    ''' </summary>
    Public Function Get_Soroban演習(OBpic As PictureBox, wsu As String, wkGcd As Integer, wYkbn As Integer, wYi As Integer, wYsu As Integer) As Image


        Dim ScaleKei As Double
        Dim w_i, w_j As Integer
        Dim nakayubi As Integer
        Dim yubi As Integer
        Dim soutoU As Integer
        Dim gx As Integer
        Dim gy As Integer
        Dim OBbmp As New Bitmap(OBpic.Width, OBpic.Height)
        Dim OBg As Graphics

        Dim ys As Integer
        Dim ye As Integer
        ' Each My.Resources access builds a new image, so disposing these at the end does not
        ' affect later calls.
        Dim Soroban As Image = My.Resources.ソロバン小
        Dim yubibmp(2) As Image
        ' Only slots 6 to 9 are filled; the Select Case below reaches komokubmp only for wYkbn 16
        ' to 19, that is, indices 6 to 9.
        Dim komokubmp(9) As Image
        Dim uekomokubmp(9) As Image
        Dim tamabmp(2) As Image

        Dim wwWidth As Integer
        Dim wwHeight As Integer
        Dim IA As New System.Drawing.Imaging.ImageAttributes
        Dim CM As New System.Drawing.Imaging.ColorMatrix
        Dim 開始Xoffset As Integer = 0
        ' All coordinates below are in units of the unscaled frame image, measured from a frame
        ' drawn 50 units down.
        Dim 開始Yoffset As Integer = 0 + 50

        tamabmp(1) = My.Resources.珠小_通常
        tamabmp(2) = My.Resources.珠小_グリーン

        yubibmp(1) = My.Resources.人差指
        yubibmp(2) = My.Resources.親指

        komokubmp(6) = My.Resources._6開く
        komokubmp(7) = My.Resources._7開く
        komokubmp(8) = My.Resources._8開く
        komokubmp(9) = My.Resources._9開く

        uekomokubmp(6) = My.Resources._6閉じる
        uekomokubmp(7) = My.Resources._7閉じる
        uekomokubmp(8) = My.Resources._8閉じる
        uekomokubmp(9) = My.Resources._9閉じる

        ' The scale maps design units to pixels so that the frame width plus 100 fits OBpic's
        ' width. For example, a 1000-unit frame in a 550-pixel box gives 0.5, so the 64-unit
        ' column step becomes 32 pixels.
        ScaleKei = OBpic.Width / (Soroban.Size.Width + 100)

        OBg = Graphics.FromImage(OBbmp)

        wwWidth = CInt(Soroban.Size.Width * ScaleKei)
        wwHeight = CInt(Soroban.Size.Height * ScaleKei)
        gx = CInt(開始Xoffset * ScaleKei)
        gy = CInt(開始Yoffset * ScaleKei)

        ys = 1
        ' With both at 1, a nonzero wkGcd draws every bead with the normal image.
        ye = 1

        OBg.DrawImage(Soroban, gx, gy, wwWidth, wwHeight)

        wwWidth = CInt(tamabmp(1).Size.Width * ScaleKei)
        wwHeight = CInt(tamabmp(1).Size.Height * ScaleKei)
        ' w_i counts the digits of wsu not yet placed, and the digits are right-aligned to end in
        ' column 15. For "9200000" the first digit lands in column 16 - 7 = 9, and columns 9 to 15
        ' take the digits in order. An empty string places nothing; with more than 15 characters
        ' no column ever matches, so every column shows zero.
        w_i = Len(wsu)

        For w_j = 1 To 15 'start:1

            nakayubi = 0 : yubi = 0
            ' Only the column holding the current digit gets nonzero values. Digit 7, for example,
            ' gives nakayubi 7 and yubi 2: the five-bead plus two one-beads. Each character goes
            ' through CInt, so wsu must hold digits only.
            If w_j = 16 - w_i And w_i <> 0 Then
                nakayubi = CInt(Mid(wsu, Len(wsu) - w_i + 1, 1))
                If nakayubi > 4 Then
                    yubi = nakayubi - 5
                Else
                    yubi = nakayubi
                End If
            End If

            gx = CInt((開始Xoffset + 88 - 30 - 2 + (76 * (w_j - 1))) * ScaleKei)
            gx = CInt((開始Xoffset + 77 - 27 + (64 * (w_j - 1))) * ScaleKei)
            ' The five-bead sits at 43 units when the digit is 5 or more, and otherwise at the
            ' resting 20.
            If nakayubi >= 5 And w_j = 16 - w_i Then
                gy = CInt((開始Yoffset + 79 - 36) * ScaleKei)
            Else
                gy = CInt((開始Yoffset + 20) * ScaleKei)
            End If
            ' With wkGcd = 0, a bead is green where gTama and gTamaB disagree for column w_j.
            ' Index 5 is the five-bead and 1 to 4 are the one-beads, so both arrays must cover
            ' columns 1 to 15.
            If wkGcd = 0 Then
                If gTama(w_j, 5) = gTamaB(w_j, 5) Then
                    OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)
                Else
                    OBg.DrawImage(tamabmp(2), gx, gy, wwWidth, wwHeight)
                End If
            Else
                OBg.DrawImage(tamabmp(ye), gx, gy, wwWidth, wwHeight)
            End If

            For soutoU = 1 To 4
                ' Counted one-beads stack from 93 in 36-unit steps, while uncounted ones rest at
                ' 269 minus 36 per bead above them. With yubi = 2, beads 1 and 2 go to 93 and 129,
                ' and beads 3 and 4 stay at 197 and 233.
                If yubi >= soutoU And w_j = 16 - w_i Then
                    gy = CInt((開始Yoffset + 93 + (36 * (soutoU - 1))) * ScaleKei)
                Else
                    gy = CInt((開始Yoffset + 269 - (36 * (5 - soutoU))) * ScaleKei)
                End If
                If wkGcd = 0 Then
                    If gTama(w_j, soutoU) = gTamaB(w_j, soutoU) Then
                        OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)
                    Else
                        OBg.DrawImage(tamabmp(2), gx, gy, wwWidth, wwHeight)
                    End If
                Else
                    OBg.DrawImage(tamabmp(ys), gx, gy, wwWidth, wwHeight)
                End If
            Next soutoU

            ' Advancing w_i only on the matched column moves the next digit one column to the
            ' right.
            If w_j = 16 - w_i And w_i <> 0 Then
                w_i = w_i - 1
            End If
        Next w_j

        ' Only the last SetColorMatrix call counts, so overlays are drawn with alpha scaled by
        ' 1.0, which keeps each image's own alpha.
        CM.Matrix33 = 0.01F
        IA.SetColorMatrix(CM)
        CM.Matrix33 = 1.0F
        IA.SetColorMatrix(CM)


        ' This one size, taken from the index finger image and shrunk to 84.3%, is used for every
        ' overlay, so the thumb and the 6 to 9 images are stretched to it.
        wwWidth = CInt(yubibmp(1).Size.Width * ScaleKei * 0.843)
        wwHeight = CInt(yubibmp(1).Size.Height * ScaleKei * 0.843)


        ' wYkbn picks the overlay: 1 and 11 draw the thumb, 2 to 4 and 12 to 14 the index finger,
        ' 6 to 9 the 閉じる images and 16 to 19 the 開く images. Any other value, such as 0, draws
        ' nothing. x moves 64 units per wYi, and for 1, 2, 11 and 12 y moves 36 units per wYsu.
        Select Case wYkbn
            Case 1
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 138 + (wYsu * 36)) * ScaleKei)
                OBg.DrawImage(yubibmp(2), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(2).Size.Width, yubibmp(2).Size.Height, GraphicsUnit.Pixel, IA)
            Case 2
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset + 50 + (wYsu * 36)) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 3
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - (115 - 82)) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 4
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt(((開始Yoffset - (75 - 50))) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 6
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 25) * ScaleKei)
                OBg.DrawImage(uekomokubmp(wYkbn), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, uekomokubmp(wYkbn).Size.Width, uekomokubmp(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 7
                gx = CInt((開始Xoffset + 49 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 19) * ScaleKei)
                OBg.DrawImage(uekomokubmp(wYkbn), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, uekomokubmp(wYkbn).Size.Width, uekomokubmp(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 8
                gx = CInt((開始Xoffset + 45 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 20) * ScaleKei)
                OBg.DrawImage(uekomokubmp(wYkbn), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, uekomokubmp(wYkbn).Size.Width, uekomokubmp(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 9
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 25) * ScaleKei)
                OBg.DrawImage(uekomokubmp(wYkbn), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, uekomokubmp(wYkbn).Size.Width, uekomokubmp(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 11
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 113 - 13 + (wYsu * 36)) * ScaleKei)
                OBg.DrawImage(yubibmp(2), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(2).Size.Width, yubibmp(2).Size.Height, GraphicsUnit.Pixel, IA)

            Case 12
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset + 16 + (wYsu * 36)) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 13
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - (96 - 33)) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 14
                gx = CInt((開始Xoffset + 64 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset + 0) * ScaleKei)
                OBg.DrawImage(yubibmp(1), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, yubibmp(1).Size.Width, yubibmp(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 16
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 25) * ScaleKei)
                OBg.DrawImage(komokubmp(wYkbn - 10), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, komokubmp(wYkbn - 10).Size.Width, komokubmp(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 17
                gx = CInt((開始Xoffset + 52 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 25) * ScaleKei)
                OBg.DrawImage(komokubmp(wYkbn - 10), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, komokubmp(wYkbn - 10).Size.Width, komokubmp(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 18
                gx = CInt((開始Xoffset + 41 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 8) * ScaleKei)
                OBg.DrawImage(komokubmp(wYkbn - 10), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, komokubmp(wYkbn - 10).Size.Width, komokubmp(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 19
                gx = CInt((開始Xoffset + 41 + (wYi * 64)) * ScaleKei)
                gy = CInt((開始Yoffset - 16) * ScaleKei)
                OBg.DrawImage(komokubmp(wYkbn - 10), New Rectangle(New Point(gx, gy), New Size(wwWidth, wwHeight)), 0, 0, komokubmp(wYkbn - 10).Size.Width, komokubmp(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

        End Select
        ' Only the returned bitmap survives; the graphics object, resource images and attributes
        ' are released here.
        OBg.Dispose()
        Soroban.Dispose()
        DisposeImages(yubibmp) : DisposeImages(komokubmp) : DisposeImages(uekomokubmp) : DisposeImages(tamabmp)
        IA.Dispose()
        Return OBbmp

    End Function

    ''' <summary>
    ''' Animates clearing the board directly into OBpic. The first frame shows every five-bead at 43
    ''' and every one-bead at rest; then 16 frames, 25 ms apart, lift the five-beads of columns 1 to
    ''' cnt to 20, sweeping left to right. It blocks the calling thread for about 600 ms and ignores
    ''' gTama.
    ''' </summary>
    Public Sub 演習ご破算処理(OBpic As PictureBox)

        Dim ScaleKei As Double
        Dim w_j As Integer
        Dim cnt As Integer
        Dim soutoDNasi As Integer
        Dim soutoU As Integer
        Dim gx As Integer
        Dim gy As Integer
        Dim OBbmp As New Bitmap(OBpic.Width, OBpic.Height)
        Dim OBg As Graphics

        Dim Soroban As Image = My.Resources.ソロバン小
        Dim tamabmp(2) As Image

        Dim wwWidth As Integer
        Dim wwHeight As Integer
        Dim IA As New Imaging.ImageAttributes
        Dim CM As New Imaging.ColorMatrix
        Dim 開始Xoffset As Integer = 176
        Dim 開始Yoffset As Integer = 334
        開始Xoffset = 0
        開始Yoffset = 0 + 50

        tamabmp(1) = My.Resources.珠小_通常
        tamabmp(2) = My.Resources.珠小_グリーン

        ' Uses the same scale and offsets as Get_Soroban演習, so the beads line up with the drill
        ' drawings.
        ScaleKei = OBpic.Width / (Soroban.Size.Width + 100)

        OBg = Graphics.FromImage(OBbmp)

        wwWidth = CInt(Soroban.Size.Width * ScaleKei)
        wwHeight = CInt(Soroban.Size.Height * ScaleKei)
        gx = CInt(開始Xoffset * ScaleKei)
        gy = CInt(開始Yoffset * ScaleKei)

        OBg.DrawImage(Soroban, gx, gy, wwWidth, wwHeight)

        wwWidth = CInt(tamabmp(1).Size.Width * ScaleKei)
        wwHeight = CInt(tamabmp(1).Size.Height * ScaleKei)

        For w_j = 1 To 15 'start:1
            gx = CInt((開始Xoffset + 77 - 27 + (64 * (w_j - 1))) * ScaleKei)
            gy = CInt((開始Yoffset + 79 - 36) * ScaleKei)
            OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)

            For soutoU = 1 To 4
                gy = CInt((開始Yoffset + 269 - (36 * (5 - soutoU))) * ScaleKei)
                OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)
            Next soutoU

            If w_j = 12 - soutoDNasi And soutoDNasi <> 0 Then
                soutoDNasi = soutoDNasi - 1
            End If
        Next w_j

        PlaySound(My.Resources._2_そろばんの珠を揃える)

        OBg.Dispose()
        OBpic.Image = OBbmp
        ' Refresh paints immediately. The Thread.Sleep calls that follow stop the thread from
        ' handling queued paint messages, so Invalidate alone would show no frame.
        OBpic.Refresh()

        Thread.Sleep(200)

        PlaySound(My.Resources._3_すべての５珠を上げる)

        ' The same OBbmp is redrawn each frame, frame image first and then beads. cnt = 15 already
        ' lifts all columns, so cnt = 16 repeats that last frame.
        For cnt = 1 To 16
            OBg = Graphics.FromImage(OBbmp)

            wwWidth = CInt(Soroban.Size.Width * ScaleKei)
            wwHeight = CInt(Soroban.Size.Height * ScaleKei)
            gx = CInt(開始Xoffset * ScaleKei)
            gy = CInt(開始Yoffset * ScaleKei)
            OBg.DrawImage(Soroban, gx, gy, wwWidth, wwHeight)

            wwWidth = CInt(tamabmp(1).Size.Width * ScaleKei)
            wwHeight = CInt(tamabmp(1).Size.Height * ScaleKei)

            For w_j = 1 To 15 'start:1
                gx = CInt((0 + 77 - 27 + (64 * (w_j - 1))) * ScaleKei)
                gy = CInt((開始Yoffset + 79 - 36) * ScaleKei)
                If cnt >= w_j Then gy = CInt((開始Yoffset + 20) * ScaleKei)

                OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)

                For soutoU = 1 To 4
                    gy = CInt((開始Yoffset + 269 - (36 * (5 - soutoU))) * ScaleKei)
                    OBg.DrawImage(tamabmp(1), gx, gy, wwWidth, wwHeight)
                Next soutoU
            Next w_j

            OBg.Dispose()
            OBpic.Image = OBbmp
            OBpic.Refresh()
            Thread.Sleep(25)
        Next cnt

    End Sub

    Private Sub GcLabelDebug_Click(sender As Object, e As EventArgs) Handles GcLabelDebug.Click

    End Sub

    ''' <summary>
    ''' Plays a multiplication by the abacus method. Su1 is set on the board first; then each Su1
    ''' digit from the right is multiplied by each Su2 digit from the left, each product is added at
    ''' its place, and the Su1 digit is removed. Every step goes to 演習そろばん処理 with the board value
    ''' before it, the amount to add, and waits.
    ''' </summary>
    Private Sub 掛け算処理(ByVal Su1 As Decimal, ByVal Su2 As Decimal, waits As Integer)
        Dim su1str As String = CStr(Su1)
        Dim su2str As String = CStr(Su2)
        Dim wsu1, wsu2, wKsu, wcnt As Integer
        Dim w1kil As Integer = 0
        Dim w0_4keta As Decimal
        Dim wsu1Dec As Decimal
        Dim wsu2Dec As Decimal
        Dim kaijoDec As Decimal

        '演習問題の桁数を求める
        If Len(su2str) + 2 < 2 Then
            w1kil = CInt(4 - (Fix((Len(su1str) + 2) / 4 + 0.99999) + Fix((Len(su2str) + 2) / 4 + 0.99999)))
        Else
            ' Fix(x + 0.99999) rounds these quotients up. For 23 × 4, (2+2)/4 = 1 and (1+2)/4 =
            ' 0.75 both become 1, so w1kil = 5 - 2 = 3, which is clamped to 2 below.
            w1kil = CInt(5 - (Fix((Len(su1str) + 2) / 4 + 0.99999) + Fix((Len(su2str) + 2) / 4 + 0.99999)))
        End If

        If w1kil >= 3 Then
            w1kil = 2
        End If
        ' wcnt is the power of ten where Su1's last digit sits; 23 × 4 gives wcnt = 7.
        wcnt = w1kil * 3 + 1
        w1kil = CInt(Fix((Len(su1str) + 2) / 4 + 0.99999))
        wKsu = (w1kil * 3) + wcnt
        ' For 23 × 4, w1kil becomes 7 - 2 = 5, the power applied to the product with Su2's first
        ' digit.
        w1kil = wcnt - 2

        '掛け算割り算用被乗数の出力処理 start
        kaijoDec = 0
        ' For 23 × 4 this puts 230000000 on the board, starting from 0.
        w0_4keta = CDec(Su1 * (10 ^ wcnt))
        演習そろばん処理(PicSoroban, CDec(0 * (10 ^ wcnt)), w0_4keta, waits)
        kaijoDec = kaijoDec + w0_4keta

        For wsu1 = 1 To Len(su1str)
            ' wsu1Dec is the current Su1 digit counted from the right, weighted by its place: 3,
            ' then 20, for 23.
            wsu1Dec = CDec(CDbl(Mid(su1str, Len(su1str) - wsu1 + 1, 1)) * (10 ^ (wsu1 - 1)))
            For wsu2 = 1 To Len(su2str)
                wsu2Dec = CDec(Mid(su2str, wsu2, 1))

                ' The digit product is shifted down one place for each later Su2 digit: 3 × 4 ×
                ' 10^5 = 1200000, taking the board to 231200000.
                w0_4keta = CDec(CDec(CDec(wsu1Dec) * CDec(wsu2Dec)) * 10 ^ (w1kil - wsu2 + 1))

                '掛け算用 処理
                演習そろばん処理(PicSoroban, kaijoDec, w0_4keta, waits)
                kaijoDec = kaijoDec + w0_4keta
            Next wsu2

            ' Removes the Su1 digit just used: -3 × 10^7 leaves 201200000. The next pass adds 20 ×
            ' 4 × 10^5 and removes 2 × 10^8, ending at 9200000, which is 92 × 10^5.
            w0_4keta = CDec(CDbl(Mid(su1str, Len(su1str) - wsu1 + 1, 1)) * (10 ^ (wcnt + wsu1 - 1)) * -1)
            演習そろばん処理(PicSoroban, kaijoDec, w0_4keta, waits)
            kaijoDec = kaijoDec + w0_4keta
        Next wsu1
        ' This render compares against whatever gTama and gTamaB hold, so any differing beads show
        ' green.
        PicSoroban.Image = Get_Soroban演習(PicSoroban, CStr(kaijoDec), 0, 0, 0, 0)
        PicSoroban.Refresh()
        ' Set_gTama receives kaijoDec / 10000, which is 920 for 23 × 4.
        Set_gTama(CDec(kaijoDec / 10000))
        ' Clone copies the Decimal values, so gTamaB now matches gTama entry for entry. The next
        ' render therefore shows every bead plain.
        gTamaB = CType(gTama.Clone, Decimal(,))
        PicSoroban.Image = Get_Soroban演習(PicSoroban, CStr(kaijoDec), 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub

End Class
