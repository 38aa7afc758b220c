' Renders and animates the practice abacus on this form. Get_Soroban演習 turns a number string into
' a bitmap of 15 rods, each with one upper bead and four lower beads, and can add a finger or
' panel hint; the other routines assign that bitmap to PicSoroban after each step. 演習ご破算処理 plays a
' clearing animation frame by frame, with sounds and short sleeps. 掛け算処理 and 割り算処理 perform
' multiplication and division as a series of additions through 演習そろばん処理, keeping lTama equal to
' the running total. They then pass lTama / 10000 to mSoroban.Set_gTama and copy mデジそろ.gTama into
' gTamaB, so the bead colouring returns to normal.
Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a new bitmap the size of OBpic and leaves assigning it to the caller. wsu is read
    ''' right-aligned onto rods 1 to 15. wkGcd selects the colouring mode and an optional
    ''' index-finger hint. wYkbn, wYi and wYsu select and place a second hint.
    ''' </summary>
    Public Function Get_Soroban演習(ByVal OBpic As PictureBox, ByVal wsu As String, ByVal wkGcd As Integer, ByVal wYkbn As Integer, ByVal wYi As Integer, ByVal wYsu As Integer) As Image

        'そろばん画像の設定
        Dim M As New Bitmap(OBpic.Width, OBpic.Height)
        Dim Snap As Graphics
        Dim Soroban As Image = My.Resources.ソロバン小
        Dim Jewel(2) As Image
        Dim KAI(9) As Image
        Dim TOJI(9) As Image
        Dim YOKO(2) As Image
        Dim YOKOB(2) As Image

        Dim ScaleSiz As Double

        Dim X As Integer
        Dim jY As Integer
        Dim sw As Integer
        Dim i As Integer
        Dim wi As Integer
        Dim ipnt As Integer
        Dim iNum As Integer
        Dim pnt As Integer
        Dim wp As Integer
        Dim iY As Integer
        Dim iX As Integer

        'そろばんカラーマトリックス設定
        Dim IA As New Imaging.ImageAttributes()
        Dim CM As New Imaging.ColorMatrix()

        Dim bY As Integer = 0
        Dim bX As Integer = 50

        ' Index 1 is the normal bead image and index 2 is the green one. Index 0 of every image
        ' array is left empty because all lookups are 1-based.
        YOKOB(1) = My.Resources.珠小_通常
        YOKOB(2) = My.Resources.珠小_グリーン
        Jewel(1) = My.Resources.人差指
        Jewel(2) = My.Resources.親指

        ' Only slots 6 to 9 are filled, matching the wYkbn cases 6–9 (TOJI) and 16–19 (KAI, read
        ' as wYkbn - 10).
        KAI(6) = My.Resources._6開く
        KAI(7) = My.Resources._7開く
        KAI(8) = My.Resources._8開く
        KAI(9) = My.Resources._9開く
        TOJI(6) = My.Resources._6閉じる
        TOJI(7) = My.Resources._7閉じる
        TOJI(8) = My.Resources._8閉じる
        TOJI(9) = My.Resources._9閉じる

        YOKO(1) = My.Resources.人差指L

        ' The picture width is matched to the abacus image plus 100 units of margin. For example,
        ' a 1100-unit total drawn into a 550-pixel box gives a scale of 0.5. Every layout constant
        ' below is multiplied by this scale.
        ScaleSiz = OBpic.Width / (Soroban.Size.Width + 100)

        Snap = Graphics.FromImage(M)


        wp = Soroban.Size.Width * ScaleSiz
        wi = Soroban.Size.Height * ScaleSiz
        ' bY feeds the X coordinates and bX feeds the Y coordinates throughout this routine. The
        ' board is therefore drawn 50 scaled units down from the top.
        iX = bY * ScaleSiz
        iY = bX * ScaleSiz

        jY = 1
        sw = 1

        Snap.DrawImage(Soroban, iX, iY, wp, wi)

        wp = YOKOB(1).Size.Width * ScaleSiz
        wi = YOKOB(1).Size.Height * ScaleSiz

        ' pnt counts the digits of wsu still to place. Each time rod i equals 16 - pnt, the next
        ' digit from the left is read and pnt is decremented. With wsu "37", rod 14 gets 3 and rod
        ' 15 gets 7. If wsu is longer than 15 characters, no rod matches and every bead stays at
        ' rest.
        pnt = Len(wsu)

        For i = 1 To 15

            iNum = 0
            ipnt = 0

            ' A digit of 5 or more lowers the upper bead and leaves digit - 5 for the lower beads.
            ' For example, 7 lowers the upper bead and raises two lower beads.
            If i = 16 - pnt And
                  pnt <> 0 Then
                iNum = Mid(wsu, Len(wsu) - pnt + 1, 1)
                If iNum > 4 Then
                    ipnt = iNum - 5
                Else
                    ipnt = iNum
                End If
            End If

            ' Rod i sits at 50 + 64·(i - 1) units, so rods are 64 units apart.
            iX = (bY + 77 - 27 + 64 * (i - 1)) * ScaleSiz

            ' The upper bead is drawn at bX + 43 when counted and at bX + 20 when at rest.
            If iNum >= 5 And
                    i = 16 - pnt Then
                iY = (bX + 79 - 36) * ScaleSiz
            Else
                iY = (bX + 20) * ScaleSiz
            End If

            ' In mode 0 or above 100, a bead is green wherever gTama and gTamaB disagree at that
            ' rod and position. Any other wkGcd draws the normal image, because sw and jY stay 1.
            If wkGcd = 0 Or wkGcd > 100 Then
                If mデジそろ.gTama(i, 5) = mデジそろ.gTamaB(i, 5) Then
                    '' デフォルトは「開いている」状態なので、mデジそろ.gTama(i,j) と  mデジそろ.gTamaB(i,j) がイコールならば、
                    '' それはデフォルト状態、もしくはユーザーの直接操作であってプログラムの処理ではない。
                    Call Snap.DrawImage(YOKOB(1), iX, iY, wp, wi)
                Else
                    Call Snap.DrawImage(YOKOB(2), iX, iY, wp, wi)
                End If
            Else
                Call Snap.DrawImage(YOKOB(sw), iX, iY, wp, wi)
            End If

            For X = 1 To 4

                ' The X-th lower bead rises to bX + 93 + 36·(X - 1) when X ≤ ipnt and otherwise
                ' rests at bX + 269 - 36·(5 - X). For bead 1 that means 93 when raised and 125 at
                ' rest.
                If ipnt >= X And
                        i = 16 - pnt Then

                    iY = (bX + 93 + 36 * (X - 1)) * ScaleSiz
                Else
                    iY = (bX + 269 - 36 * (5 - X)) * ScaleSiz
                End If

                If wkGcd = 0 Or wkGcd > 100 Then
                    If mデジそろ.gTama(i, X) = mデジそろ.gTamaB(i, X) Then
                        '' デフォルトは「開いている」状態なので、mデジそろ.gTama(i,j) と  mデジそろ.gTamaB(i,j) がイコールならば、
                        '' それはデフォルト状態、もしくはユーザーの直接操作であってプログラムの処理ではない。
                        Call Snap.DrawImage(YOKOB(1), iX, iY, wp, wi)
                    Else
                        Call Snap.DrawImage(YOKOB(2), iX, iY, wp, wi)
                    End If
                Else
                    Call Snap.DrawImage(YOKOB(jY), iX, iY, wp, wi)
                End If
            Next X

            ' pnt only advances after the matching rod, so the next digit lands on the next rod to
            ' the right.
            If i = 16 - pnt And
                   pnt <> 0 Then
                pnt -= 1
            End If

        Next i

        ' SetColorMatrixを呼び出し（引き数は色濃度行列作成元）
        CM.Matrix33 = 0.01    '0 - 0.05 でも OK / 0 は完全透過
        ' IAにCMの値を設定
        IA.SetColorMatrix(CM)

        ' SetColorMatrixを呼び出し（引き数は色濃度行列作成元）
        CM.Matrix33 = 1
        ' IAにCMの値を設定
        IA.SetColorMatrix(CM)

        ' The 0.843-scaled finger size is shared by every hint image, including the KAI and TOJI
        ' panels.
        wp = Jewel(1).Size.Width * ScaleSiz * 0.843
        wi = Jewel(1).Size.Height * ScaleSiz * 0.843

        Select Case wkGcd

            ' The range is 101 to 115. The finger's x is 52 + (115 - wkGcd)·64, so 115 points at
            ' rod 1 and 101 at rod 15.
            Case 101 To 110 + 5
                iX = (bY + 52 + (115 - wkGcd) * 64) * ScaleSiz
                iY = (bX + 200) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 201 To 210 + 5
                ' Codes 201 to 215 use the left-hand image, shifted 216 units left of where the
                ' same code offset would put the 1xx finger.
                iX = (bY + 52 - 216 + (215 - wkGcd) * 64) * ScaleSiz
                iY = (bX + 200) * ScaleSiz
                Snap.DrawImage(YOKO(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, YOKO(1).Size.Width, YOKO(1).Size.Height, GraphicsUnit.Pixel, IA)

        End Select

        ' wYi moves the hint by whole rods (64 units) and wYsu by bead rows (36 units). Values
        ' without a case here, such as 0, 5, 10 and 15, draw no hint.
        Select Case wYkbn

            Case 1
                'スライド位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 138 + wYsu * 36) * ScaleSiz
                Snap.DrawImage(Jewel(2), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(2).Size.Width, Jewel(2).Size.Height, GraphicsUnit.Pixel, IA)

            Case 2
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = (bX + 50 + wYsu * 36) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 3
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = (bX - 33) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 4
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = (bX - 25) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 6
                'パネル下段開く位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 25) * ScaleSiz
                ' Cases 6 to 9 draw the TOJI image of the same number. Only their offsets differ.
                Snap.DrawImage(TOJI(wYkbn), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, TOJI(wYkbn).Size.Width, TOJI(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 7
                'パネル下段開く位置表示
                iX = (bY + 49 + wYi * 64) * ScaleSiz
                iY = (bX - 19) * ScaleSiz
                Snap.DrawImage(TOJI(wYkbn), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, TOJI(wYkbn).Size.Width, TOJI(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 8
                'パネル下段開く位置表示
                iX = (bY + 45 + wYi * 64) * ScaleSiz
                iY = (bX - 20) * ScaleSiz
                Snap.DrawImage(TOJI(wYkbn), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, TOJI(wYkbn).Size.Width, TOJI(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 9
                'パネル下段開く位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 25) * ScaleSiz
                Snap.DrawImage(TOJI(wYkbn), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, TOJI(wYkbn).Size.Width, TOJI(wYkbn).Size.Height, GraphicsUnit.Pixel, IA)

            Case 11
                'ご破算位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 126 + wYsu * 36) * ScaleSiz
                Snap.DrawImage(Jewel(2), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(2).Size.Width, Jewel(2).Size.Height, GraphicsUnit.Pixel, IA)

            Case 12
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = (bX + 16 + wYsu * 36) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 13
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = (bX - 63) * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 14
                'ご破算位置表示
                iX = (bY + 64 + wYi * 64) * ScaleSiz
                iY = bX * ScaleSiz
                Snap.DrawImage(Jewel(1), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, Jewel(1).Size.Width, Jewel(1).Size.Height, GraphicsUnit.Pixel, IA)

            Case 16
                'パネル下段開く位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 25) * ScaleSiz
                ' Cases 16 to 19 subtract 10 to reach KAI slots 6 to 9.
                Snap.DrawImage(KAI(wYkbn - 10), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, KAI(wYkbn - 10).Size.Width, KAI(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 17
                'パネル下段開く位置表示
                iX = (bY + 52 + wYi * 64) * ScaleSiz
                iY = (bX - 25) * ScaleSiz
                Snap.DrawImage(KAI(wYkbn - 10), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, KAI(wYkbn - 10).Size.Width, KAI(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 18
                'パネル下段開く位置表示
                iX = (bY + 41 + wYi * 64) * ScaleSiz
                iY = (bX - 8) * ScaleSiz
                Snap.DrawImage(KAI(wYkbn - 10), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, KAI(wYkbn - 10).Size.Width, KAI(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

            Case 19
                'パネル下段開く位置表示
                iX = (bY + 41 + wYi * 64) * ScaleSiz
                iY = (bX - 16) * ScaleSiz
                Snap.DrawImage(KAI(wYkbn - 10), New Rectangle(New Point(iX, iY), New Size(wp, wi)), 0, 0, KAI(wYkbn - 10).Size.Width, KAI(wYkbn - 10).Size.Height, GraphicsUnit.Pixel, IA)

        End Select

        ' M is not disposed here because it is the return value.
        Snap.Dispose()
        Soroban.Dispose()
        DisposeImages(YOKOB) : DisposeImages(Jewel) : DisposeImages(KAI) : DisposeImages(TOJI) : DisposeImages(YOKO)
        IA.Dispose()

        Return M

    End Function

    ''' <summary>
    ''' Shows one frame with every upper bead counted and every lower bead at rest. It then lifts
    ''' the upper beads rod by rod from left to right, one frame every 25 ms, drawing into the same
    ''' bitmap each time.
    ''' </summary>
    Public Sub 演習ご破算処理(ByVal OBpic As PictureBox)

        'そろばん画像の設定
        Dim M As New Bitmap(OBpic.Width, OBpic.Height)
        Dim Snap As Graphics
        Dim Soroban As Image = My.Resources.ソロバン小
        Dim Jewel(2) As Image

        Dim ScaleSiz As Double
        Dim X As Integer
        Dim jY As Integer
        Dim i As Integer
        Dim wi As Integer
        Dim wp As Integer
        Dim iY As Integer
        Dim iX As Integer

        'そろばんカラーマトリックス設定
        Dim IA As New Imaging.ImageAttributes()
        Dim CM As New Imaging.ColorMatrix()

        Dim bY As Integer = 176
        Dim bX As Integer = 334
        ' These assignments replace the starting values, so the layout matches Get_Soroban演習 (X
        ' from bY = 0, Y from bX = 50).
        bY = 0
        bX = 50

        Jewel(1) = My.Resources.珠小_通常
        Jewel(2) = My.Resources.珠小_グリーン

        ScaleSiz = OBpic.Width / (Soroban.Size.Width + 100)

        Snap = Graphics.FromImage(M)

        wp = Soroban.Size.Width * ScaleSiz
        wi = Soroban.Size.Height * ScaleSiz
        iX = bY * ScaleSiz
        iY = bX * ScaleSiz

        Snap.DrawImage(Soroban, iX, iY, wp, wi)

        wp = Jewel(1).Size.Width * ScaleSiz
        wi = Jewel(1).Size.Height * ScaleSiz


        For i = 1 To 15

            iX = (bY + 77 - 27 + 64 * (i - 1)) * ScaleSiz
            iY = (bX + 79 - 36) * ScaleSiz

            Snap.DrawImage(Jewel(1), iX, iY, wp, wi)

            For X = 1 To 4

                iY = (bX + 269 - 36 * (5 - X)) * ScaleSiz
                Snap.DrawImage(Jewel(1), iX, iY, wp, wi)

            Next X

        Next i

        ' The first frame is shown after this sound starts and then held for 200 ms.
        mデジそろ.PlaySound(My.Resources._2_そろばんの珠を揃える)

        Snap.Dispose()

        ' Refresh paints immediately. This is needed because Thread.Sleep holds the UI thread, and
        ' the frame would not otherwise appear before the next one.
        OBpic.Image = M
        OBpic.Refresh()
        System.Threading.Thread.Sleep(200)
        mデジそろ.PlaySound(My.Resources._3_すべての５珠を上げる)

        ' jY runs one step past the rod count, so the last frame, with all 15 rods lifted, is
        ' drawn twice.
        For jY = 1 To 15 + 1

            Snap = Graphics.FromImage(M)

            wp = Soroban.Size.Width * ScaleSiz
            wi = Soroban.Size.Height * ScaleSiz
            iX = bY * ScaleSiz
            iY = bX * ScaleSiz

            Snap.DrawImage(Soroban, iX, iY, wp, wi)

            wp = Jewel(1).Size.Width * ScaleSiz
            wi = Jewel(1).Size.Height * ScaleSiz


            For i = 1 To 15

                ' Each frame repaints the board over the previous bitmap contents, so old bead
                ' positions are covered.
                iX = (50 + 64 * (i - 1)) * ScaleSiz
                iY = (bX + 79 - 36) * ScaleSiz

                ' Rods up to jY show the upper bead raised to bX + 20. The rest keep it at bX +
                ' 43.
                If jY >= i Then
                    iY = (bX + 20) * ScaleSiz
                End If
                Call Snap.DrawImage(Jewel(1), iX, iY, wp, wi)

                For X = 1 To 4

                    iY = (bX + 269 - 36 * (5 - X)) * ScaleSiz
                    Call Snap.DrawImage(Jewel(1), iX, iY, wp, wi)

                Next X

            Next i

            Snap.Dispose()

            OBpic.Image = M
            OBpic.Refresh()
            System.Threading.Thread.Sleep(25)
        Next jY

    End Sub

    Private Sub GcLabelDebug_Click(sender As Object, e As EventArgs) Handles GcLabelDebug.Click
    End Sub

    ''' <summary>
    ''' The multiplicand is placed high on the board. Each digit, taken from the units up, adds one
    ''' partial product per multiplier digit and is then subtracted away, leaving only the product
    ''' on the rods.
    ''' </summary>
    Private Sub 掛け算処理(Su1 As Decimal, Su2 As Decimal, waits As Integer)

        Dim lSuX, lSu1, lSu2, lSub, lTama As Decimal
        Dim sSu1, sSu2 As String
        Dim ipls, ipX, ips2 As Integer
        Dim ix As Integer = 0

        sSu1 = Su1
        sSu2 = Su2

        ' *解答部の段数を求める
        If Len(sSu2) + 2 < 2 Then
            ' A *解答の段数(２桁以下の場合)
            ix = 4 - (Fix((Len(sSu1) + 2) / 4 + 0.99999) + Fix((Len(sSu2) + 2) / 4 + 0.99999))
        Else
            ' B *解答の段数(３桁以上の場合)
            ix = 5 - (Fix((Len(sSu1) + 2) / 4 + 0.99999) + Fix((Len(sSu2) + 2) / 4 + 0.99999))
        End If

        ' Fix(n / 4 + 0.99999) rounds up the number of 4-digit groups. For 123 × 45, the else
        ' branch gives 5 - (2 + 1) = 2, so ips2 = 7. The result is capped at 2, which gives ips2 a
        ' maximum of 7.
        If ix >= 3 Then
            ix = 2
        End If

        ' C *開始(縦)位置(左上)を指定
        ips2 = ix * 3 + 1

        ix = Fix((Len(sSu1) + 2) / 4 + 0.99999)

        ' This final value of ix sets where partial products land. For 123 × 45, ix = 5.
        ix = ips2 - 2

        lTama = 0
        ' Su1 is placed scaled by 10^ips2. For example, 123 becomes 1,230,000,000. After every
        ' call, lTama is advanced by the same amount passed to 演習そろばん処理.
        lSuX = Su1 * 10 ^ (ips2)
        Call 演習そろばん処理(PicSoroban, 0 * (10 ^ ips2), lSuX, waits)
        lTama += lSuX

        For ipX = 1 To Len(sSu1)

            ' ipX = 1 takes the rightmost digit, so the multiplicand is worked from its units
            ' digit upward.
            lSu1 = CDbl(Mid(sSu1, Len(sSu1) - ipX + 1, 1)) * 10 ^ (ipX - 1)

            '--- 乗算動作
            For ipls = 1 To Len(sSu2)
                lSu2 = CDec(Mid(sSu2, ipls, 1))
                ' For 123 × 45, ipX = 1 and ipls = 1 give 3 · 4 · 10^5 = 1,200,000.
                lSub = lSu1 * lSu2 * 10 ^ (ix - ipls + 1)

                ' Zero partial products add nothing, so the animation call is skipped for them.
                If lSub <> 0 Then
                    Call 演習そろばん処理(PicSoroban, lTama, lSub, waits)
                End If
                lTama += lSub
                If ipls = Len(sSu2) Then
                Else
                    ' Between partial products, but not after the last one, a finger hint coded
                    ' 100 + ix - ipls + 1 + ipX points at the next rod. The first step of 123 × 45
                    ' gives 106.
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 100 + ix - ipls + 1 + ipX, 0, 0, 0)
                    PicSoroban.Refresh()
                End If
            Next

            '   2.１字上のセット部の処理
            lSub = CDbl(Mid(sSu1, Len(sSu1) - ipX + 1, 1)) * 10 ^ (ips2 + ipX - 1) * -1
            ' The digit just used sits at 10^(ips2 + ipX - 1) and is removed only after all of its
            ' partial products are in. For 123 × 45, the finished total is 5535 · 10^4, and
            ' dividing by 10000 gives 5535.
            If lSub <> 0 Then
                Call 演習そろばん処理(PicSoroban, lTama, lSub, waits)
            End If
            lTama += lSub

        Next
        PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 0, 0, 0, 0)
        PicSoroban.Refresh()
        '  珠暦マート更新

        Call mSoroban.Set_gTama(lTama / 10000)

        ' After this copy, gTama and gTamaB match at every position, so the redraw below shows
        ' every bead in the normal image.
        mデジそろ.gTamaB = mデジそろ.gTama.Clone

        PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub

    ''' <summary>
    ''' The dividend is placed at 10^7. For each digit of the integer quotient, the digit is added
    ''' high on the board and its products with every divisor digit are subtracted from the
    ''' dividend. A zero divisor throws in the Decimal division below.
    ''' </summary>
    Private Sub 割り算処理(Su1 As Decimal, Su2 As Decimal, waits As Integer)

        Dim lSu3, lSuX, lSu1, lSu2, lSub, lTama As Decimal
        Dim sSu1, sSu2, sSu3 As String

        Dim ipX, iplsX As Integer
        Dim Decpos1, Decpos3 As Decimal

        lTama = 0

        lSu1 = Su1
        lSu2 = Su2

        ' Only the integer part of the quotient is worked. For 157 / 12, this gives 13, and a
        ' remainder of 1 · 10^7 stays on the rods.
        lSu3 = Fix(Su1 / Su2)

        sSu1 = CStr(lSu1)
        sSu2 = CStr(lSu2)
        sSu3 = CStr(lSu3)

        '*解答小数点位置の算出
        Decpos3 = 5 + 2

        '   *商１桁目の１位に該当する小数点の位置を求める
        lSu1 = CDec(Mid(sSu1, 1, 1))
        ' Only the leading digits are compared, to decide whether the quotient starts one rod
        ' further right.
        lSu2 = CDec(Mid(sSu2, 1, 1))
        lSu3 = CDec(Mid(sSu3, 1, 1))

        '*解答部の小数点位置
        If Fix(lSu2 * lSu3) >= 10 Then
            '*商が２桁以上の場合
            Decpos1 = Decpos3 + Len(sSu1) + 1 - Len(sSu3)
        Else
            '*商が１桁の場合
            Decpos1 = Decpos3 + Len(sSu1) + 1 - Len(sSu3) + 1
        End If

        '*解答部の小数点 下位位置
        If Fix(lSu1 / lSu2) > 0 Then
            ' This result replaces the one above. For 156 / 12 the leading digits are 1 and 1, so
            ' the result is 7 + 3 + 1 - 2 + 1 = 10.
            Decpos1 = Decpos3 + Len(sSu1) + 1 - Len(sSu3) + 1
        Else
            Decpos1 = Decpos3 + Len(sSu1) + 1 - Len(sSu3)
        End If

        lSuX = CDec(Su1) * 10 ^ (Decpos3)
        Call 演習そろばん処理(PicSoroban, lTama, lSuX, waits)
        lTama += lSuX

        For ipX = 1 To Len(sSu3)

            ' Quotient digits are read from the left, each scaled to its place value. For 156 / 12
            ' with a quotient of 13, the first digit gives 10.
            lSu3 = CDbl(Mid(sSu3, ipX, 1)) * 10 ^ (Len(sSu3) - ipX)
            lSuX = lSu3 * 10 ^ Decpos1
            Call 演習そろばん処理(PicSoroban, lTama, lSuX, waits)
            lTama += lSuX

            For iplsX = 1 To Len(sSu2)

                lSu2 = CDbl(Mid(sSu2, iplsX, 1)) * 10 ^ (Len(sSu2) - iplsX)

                ' For 156 / 12 with a quotient digit of 10, the subtractions are 10 · 10 · 10^7
                ' and then 10 · 2 · 10^7, which leaves 360,000,000.
                lSub = lSu3 * lSu2 * 10 ^ Decpos3 * -1
                Call 演習そろばん処理(PicSoroban, lTama, lSub, waits)
                lTama += lSub
                If iplsX = Len(sSu2) Then
                Else
                    ' As in multiplication, a finger hint is shown between subtractions but not
                    ' after the last one. For 156 / 12, the first hint code is 110.
                    PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 100 + Decpos3 + Len(sSu3) - ipX + Len(sSu2) - iplsX + 1, 0, 0, 0)
                    PicSoroban.Refresh()
                End If

            Next iplsX
        Next ipX

        ' For 156 / 12, lTama ends at 13 · 10^10 with the dividend cleared.
        PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 0, 0, 0, 0)
        PicSoroban.Refresh()
        '  珠暦マート更新

        Call mSoroban.Set_gTama(lTama / 10000)

        ' Making gTamaB equal to the new gTama clears the green highlight in the final redraw.
        mデジそろ.gTamaB = mデジそろ.gTama.Clone

        PicSoroban.Image = Get_Soroban演習(PicSoroban, lTama, 0, 0, 0, 0)
        PicSoroban.Refresh()

    End Sub

End Class
