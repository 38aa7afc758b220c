' Draws the highlighted exercise image for one problem row, and handles the form's on-screen
' keypad and home button. Get_演習問題Himg scales the 演習問題枠 resource to the PictureBox width. It picks
' a 5-, 10- or 15-row layout from how many comma-separated items the current ContentsData row
' holds, highlights one row, overlays wkMimg and can outline a column band. The keypad buttons
' share gCalculatorFlg for visibility and fill NumberInput either by setting its Value or by
' focusing it and sending keystrokes. The home button's hover, leave and click handlers work
' together through HomeHover, _messageFlag and MoveFlg(4), so AnimationMove is not started while
' the click's confirmation dialog is open.
Option Explicit On
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Media

Partial Public Class f演習
    Inherits System.Windows.Forms.Form

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 演習問題問題各行枠の画像に枠を付ける
    ''' </summary>
    ''' -------------------------------------------------------------------------------
    Private Function Get_演習問題Himg(ByVal OBpic As PictureBox, ByVal Hgyo As Integer, ByVal Wkbn As Integer) As Image
        ' The bitmap is the PictureBox's size and is returned to the caller undisposed; everything
        ' below is drawn into it through gra.
        Dim wImage As Bitmap = New Bitmap(OBpic.Width, OBpic.Height)    '返却値に使用するBitmap
        Dim gra As Graphics                     '描画先とするImageオブジェクトを作成する
        Dim wImg As Image                       '背景画像
        Dim wAllWidth As Double                 '既定値に拡大する場合の倍率
        Dim wPx As Integer, wPy As Integer
        Dim wpicWidth As Integer, wpicHeight As Integer
        Dim ia As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()

        Dim orgX As Integer
        Dim orgY As Integer
        Dim wMonData As String

        ' The Split below needs wMonData, so CurrentRow must index an existing entry of
        ' arContentsData when this is called.
        If arContentsData.Count > CurrentRow Then
            Dim wTyu As ContentsData = arContentsData(CurrentRow)
            wMonData = wTyu.ENS_Mon
        End If
        '----------------------------------------
        '倍率算出
        'ベース画像にピクチャボックスのサイズで書込む
        '----------------------------------------
        wImg = My.Resources.Resources.演習問題枠
        ' wAllWidth converts resource coordinates to screen pixels from the widths alone and is
        ' applied to heights too, so the frame keeps its proportions; a PictureBox twice the
        ' resource width gives 2.0. Assigning the Double products to Integer variables rounds them
        ' to whole pixels.
        wAllWidth = OBpic.Width / wImg.Size.Width

        Dim brush = New SolidBrush(Color.FromArgb(255, 0, 0, 0))
        Dim brush2 = New SolidBrush(Color.FromArgb(255, 255, 250, 105))
        Dim brush3 = New SolidBrush(Color.FromArgb(255, 255, 250, 105))
        '描画先とするImageオブジェクトを作成する
        gra = Graphics.FromImage(wImage)

        '画像を作成する
        wpicWidth = wImg.Size.Width * wAllWidth
        wpicHeight = wImg.Size.Height * wAllWidth

        Dim wArray() As String
        Dim wGyomax As Integer
        Dim wGyoStr As String

        ' The item count picks the layout: up to 5 items gives 1 (five 75-unit rows), 6 to 10
        ' gives 2 (ten 60-unit rows), 11 or more gives 3 (fifteen 49-unit rows).
        wArray = wMonData.Split(","c)

        If Not 5 < wArray.Count() Then
            wGyomax = 1
        ElseIf Not 10 < wArray.Count() Then
            wGyomax = 2
        Else
            wGyomax = 3
        End If

        ' i counts from 1 to the layout's row count, and only row Hgyo is filled with the pale
        ' yellow brush2, with rows starting 51 units down. E.g. layout 2, Hgyo 3, wAllWidth 2: wPy
        ' = (51 + 60*2)*2 = 342 and the height is 120. An Hgyo outside 1 to the row count draws no
        ' highlight.
        Dim i As Integer = 0
        Do
            i += 1
            wGyoStr = CStr(i)
            Select Case wGyomax
                Case 1
                    If i = Hgyo Then
                        wpicWidth = wImg.Size.Width * wAllWidth
                        wpicHeight = 75 * wAllWidth
                        wPy = (51 + 75 * (i - 1)) * wAllWidth
                        gra.FillRectangle(brush2, 0, wPy, wpicWidth, wpicHeight)
                    End If
                    If i = 5 Then
                        Exit Do
                    End If
                Case 2
                    If i = Hgyo Then
                        wpicWidth = wImg.Size.Width * wAllWidth
                        wpicHeight = 60 * wAllWidth
                        wPy = (51 + 60 * (i - 1)) * wAllWidth
                        gra.FillRectangle(brush2, 0, wPy, wpicWidth, wpicHeight)
                    End If
                    If i = 10 Then
                        Exit Do
                    End If
                Case 3
                    If i = Hgyo Then
                        wpicWidth = wImg.Size.Width * wAllWidth
                        wpicHeight = 49 * wAllWidth
                        wPy = (51 + 49 * (i - 1)) * wAllWidth
                        gra.FillRectangle(brush2, 0, wPy, wpicWidth, wpicHeight)
                    End If
                    If i = 15 Then
                        Exit Do
                    End If
            End Select

        Loop

        ' wkMimg is drawn after the highlight, at its own pixel size and not scaled by wAllWidth,
        ' so it lies on top of the filled row.
        wpicWidth = wkMimg.Size.Width
        wpicHeight = wkMimg.Size.Height
        gra.DrawImage(wkMimg, 0, 0, wpicWidth, wpicHeight)                                      '下地の絵を書く

        '左辺、上辺の表示
        If Wkbn <> 0 Then
            Select Case wGyomax
                Case 1
                    ' Layouts 1 and 2 outline a band three cells of width x wide, starting 50
                    ' units down. With Wkbn 1 the band is blue and starts six cells left of 388;
                    ' otherwise it is red and starts three cells left. E.g. x = 42 and Wkbn 1:
                    ' left = 388 - 252 = 136 and width = 126, both then times wAllWidth.
                    Dim x As Decimal = 42
                    wpicWidth = x * 3 * wAllWidth
                    wpicHeight = (wImg.Size.Height - 52) * wAllWidth
                    If Wkbn = 1 Then
                        wPx = (388 - x * 6) * wAllWidth
                    Else
                        wPx = (388 - x * 3) * wAllWidth
                    End If
                    wPy = (50) * wAllWidth
                    If Wkbn = 1 Then
                        Using wPen As New Pen(Color.Blue, 4 * wAllWidth)
                            gra.DrawRectangle(wPen, wPx, wPy, wpicWidth, wpicHeight)
                        End Using
                    Else
                        Using wPen As New Pen(Color.Red, 4 * wAllWidth)
                            gra.DrawRectangle(wPen, wPx, wPy, wpicWidth, wpicHeight)
                        End Using
                    End If

                Case 2
                    ' Same band as layout 1 with narrower 34-unit cells: the left edge is 184 for
                    ' Wkbn 1 or 286 otherwise, and the width is 102.
                    Dim x As Decimal = 34
                    wpicWidth = x * 3 * wAllWidth
                    wpicHeight = (wImg.Size.Height - 52) * wAllWidth
                    If Wkbn = 1 Then
                        wPx = (388 - x * 6) * wAllWidth
                    Else
                        wPx = (388 - x * 3) * wAllWidth
                    End If
                    wPy = (50) * wAllWidth
                    If Wkbn = 1 Then
                        Using wPen As New Pen(Color.Blue, 4 * wAllWidth)
                            gra.DrawRectangle(wPen, wPx, wPy, wpicWidth, wpicHeight)
                        End Using
                    Else
                        Using wPen As New Pen(Color.Red, 4 * wAllWidth)
                            gra.DrawRectangle(wPen, wPx, wPy, wpicWidth, wpicHeight)
                        End Using
                    End If

                Case 3
                    ' Layout 3 outlines a full-height gray band from the top that ends at 388. It
                    ' is 26 units wide, or 52 when Wkbn is 1, so its left edge is 362 or 336.
                    Dim x As Decimal = 26
                    If Wkbn = 1 Then
                        x = x + x
                    End If
                    wpicWidth = x * wAllWidth
                    wpicHeight = wImg.Size.Height * wAllWidth
                    wPx = (388 - x) * wAllWidth
                    wPy = 0
                    Using wPen As New Pen(Color.Gray, 4 * wAllWidth)
                        gra.DrawRectangle(wPen, wPx, wPy, wpicWidth, wpicHeight)
                    End Using

            End Select

        End If

        ' The graphics object, brushes and resource image are released here, while wImage is
        ' passed back to the caller.
        gra.Dispose()
        brush.Dispose()
        brush2.Dispose()
        brush3.Dispose()
        wImg.Dispose()
        Get_演習問題Himg = wImage
    End Function

    Private Sub PicSorobanB_Click(sender As Object, e As EventArgs) Handles PicSorobanB.Click

    End Sub

    ''' <summary>
    ''' Visibility of all thirteen keypad buttons follows gCalculatorFlg, and wEnabled only sets
    ''' whether they respond, so hidden buttons stay hidden whatever wEnabled is.
    ''' </summary>
    Private Sub 電卓表示処理(wEnabled As Boolean)
        GcButtonCalculatorDel.Visible = gCalculatorFlg
        GcButtonCalculatorMminus.Visible = gCalculatorFlg
        GcButtonCalculatorPoint.Visible = gCalculatorFlg
        GcButtonCalculator0.Visible = gCalculatorFlg
        GcButtonCalculator1.Visible = gCalculatorFlg
        GcButtonCalculator2.Visible = gCalculatorFlg
        GcButtonCalculator3.Visible = gCalculatorFlg
        GcButtonCalculator4.Visible = gCalculatorFlg
        GcButtonCalculator5.Visible = gCalculatorFlg
        GcButtonCalculator6.Visible = gCalculatorFlg
        GcButtonCalculator7.Visible = gCalculatorFlg
        GcButtonCalculator8.Visible = gCalculatorFlg
        GcButtonCalculator9.Visible = gCalculatorFlg
        GcButtonCalculatorDel.Enabled = wEnabled
        GcButtonCalculatorMminus.Enabled = wEnabled
        GcButtonCalculatorPoint.Enabled = wEnabled
        GcButtonCalculator0.Enabled = wEnabled
        GcButtonCalculator1.Enabled = wEnabled
        GcButtonCalculator2.Enabled = wEnabled
        GcButtonCalculator3.Enabled = wEnabled
        GcButtonCalculator4.Enabled = wEnabled
        GcButtonCalculator5.Enabled = wEnabled
        GcButtonCalculator6.Enabled = wEnabled
        GcButtonCalculator7.Enabled = wEnabled
        GcButtonCalculator8.Enabled = wEnabled
        GcButtonCalculator9.Enabled = wEnabled
    End Sub

    ''' <summary>
    ''' Toggles the keypad between shown and hidden, always re-enables it, and returns focus to
    ''' NumberInput so typed keys keep going there.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator.Click

        PlaySound(My.Resources.sousa)
        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        NumberInput.Select()
    End Sub

    ''' <summary>
    ''' Clears the entry by setting NumberInput's Value to 0 directly instead of sending keystrokes.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Value = 0
        NumberInput.Select()
    End Sub

    ''' <summary>
    ''' Flips the sign of the current value; a value of 0 stays 0.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Value = NumberInput.Value * (-1)
        NumberInput.Select()
    End Sub

    ''' <summary>
    ''' NumberInput must be focused before SendWait, because SendKeys delivers the keystroke to
    ''' whichever control has focus; the decimal point therefore arrives as if typed.
    ''' </summary>
    Private Sub GcButtonCalculatorPoint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(".")
    End Sub

    ''' <summary>
    ''' Each digit button follows the same focus-then-send order; the Integer argument reaches
    ''' SendWait in its string form, so 0 is sent as the key "0".
    ''' </summary>
    Private Sub GcButtonCalculator0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(0)
    End Sub
    Private Sub GcButtonCalculator1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(1)
    End Sub
    Private Sub GcButtonCalculator2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(2)
    End Sub
    Private Sub GcButtonCalculator3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(3)
    End Sub
    Private Sub GcButtonCalculator4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(4)
    End Sub
    Private Sub GcButtonCalculator5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(5)
    End Sub
    Private Sub GcButtonCalculator6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(6)
    End Sub
    Private Sub GcButtonCalculator7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(7)
    End Sub
    Private Sub GcButtonCalculator8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(8)
    End Sub
    Private Sub GcButtonCalculator9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        NumberInput.Select()
        SendKeys.SendWait(9)
    End Sub

    ''' <summary>
    ''' Clicking the debug label has no effect.
    ''' </summary>
    Private Sub GcLabelDebug_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcLabelDebug.Click

    End Sub
    Private Sub CircleMarkPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CircleMarkPicture.Click


    End Sub

    ''' <summary>
    ''' Has no Handles clause and an empty body.
    ''' </summary>
    Private Sub GcTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Only raises AniNextFlg; the home dialog's confirm path sets the same flag before leaving the
    ''' form.
    ''' </summary>
    Private Sub GcButtonneAniNext_Click(sender As Object, e As EventArgs) Handles GcButtonneAniNext.Click
        AniNextFlg = True
    End Sub

    ''' <summary>
    ''' HomeHover becomes True only when MoveFlg(4) is the sole flag on among 1 to 5, and that flag
    ''' is then cleared so the leave handler can raise it again. Any other combination leaves
    ''' HomeHover False.
    ''' </summary>
    Private Sub GcShapeHome_MouseHover(sender As Object, e As System.EventArgs) Handles GcShapeHome.MouseHover
        HomeHover = False
        If MoveFlg(1) = False And MoveFlg(2) = False And MoveFlg(3) = False And MoveFlg(4) = True And MoveFlg(5) = False Then
            HomeHover = True
            MoveFlg(4) = False
        End If
    End Sub

    ''' <summary>
    ''' Restarts the home button animation on leave, but only after a qualifying hover and only
    ''' while no confirmation dialog from the click handler is open.
    ''' </summary>
    Private Sub GcShapeHome_MouseLeave(sender As Object, e As System.EventArgs) Handles GcShapeHome.MouseLeave
        If HomeHover = True And _messageFlag = False Then
            MoveFlg(4) = True                                                                   'アニメーション開始
            AnimationMove()
            HomeHover = False
        End If
    End Sub

    ''' <summary>
    ''' _messageFlag stays True for the modal dialog so mouse-leave events raised meanwhile do not
    ''' start the animation. gMsgFlg from fMsgbox decides the outcome: 0 keeps this form and closes
    ''' the home button if it was hovered; 1 sets AniNextFlg and wEndFlg, shows the menu form and
    ''' closes this one.
    ''' </summary>
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        _messageFlag = True
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
                If HomeHover = True Then
                    MoveFlg(4) = True                                                            'ホームボタンにマウスが有ったらホームボタンを閉じる(マウスが無いときはホームボタンが閉じる動きをしているため)
                    AnimationMove()
                    HomeHover = False
                End If
            Case 1
                AniNextFlg = True
                wEndFlg = True
                fそろばんメニュー.Show()
                Me.Close()
        End Select
        ' Cleared after both outcomes, including after Me.Close has been called.
        _messageFlag = False
    End Sub

    ''' <summary>
    ''' Clicks on the problem picture, message label and title label, and IME changes on the home
    ''' shape, all go to empty handlers.
    ''' </summary>
    Private Sub PictureMon_Click(sender As Object, e As EventArgs) Handles PictureMon.Click

    End Sub

    Private Sub GcLabelMsg1_Click(sender As Object, e As EventArgs) Handles GcLabelMsg1.Click

    End Sub

    Private Sub GcLabelTitle_Click(sender As Object, e As EventArgs) Handles GcLabelTitle.Click

    End Sub

    Private Sub GcShapeHome_ImeModeChanged(sender As Object, e As EventArgs) Handles GcShapeHome.ImeModeChanged

    End Sub

End Class
