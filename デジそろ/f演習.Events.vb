' Handles the soroban exercise screen: it scales the layout to the window, sets up a question when
' the form loads, checks typed answers, and moves on to the next question or to a level-clear
' screen. Set_Resize fits every control in the form-level list all into the window, using a
' 960×540 design grid whose saved layout entries sit in alData. CurrentRow indexes arContentsData
' and decides which question is current. Load builds the initial button state, 入力処理 changes it
' after a correct answer, and 終了処理 either shows the clear screen or returns to f演習コンテンツ.
Imports GrapeCity.Win.Editors
Imports System.Windows.Forms
Imports System.Drawing
Partial Public Class f演習
    Inherits System.Windows.Forms.Form

    Private Sub Set_Resize()

        ' Entry 0 of alData holds the base layout of the whole form; entries 1 and up pair with
        ' the controls in all, in the same order.
        inCnt = 0
        Dim c As ControlLayout = If(alData.Item(inCnt) Is Nothing, New ControlLayout, alData.Item(inCnt))

        Dim wRitu1 As Double
        wRitu1 = (Me.Size.Width / 960)
        Dim wRitu2 As Double
        wRitu2 = (Me.Size.Height / 540)
        '高さ基準の場合はwRitu1を加味する
        Dim w0 As Double = 0
        Dim h0 As Double = 0
        ' Uses the smaller of the two ratios so the layout fits, then centres it on the other
        ' axis. Example: a 1920×1080 window gives 2.0 and 2.0, so there is no offset. A 2400×1080
        ' window gives 2.5 and 2.0, so wRitu is 2.0 and w0 is (2400 − baseWidth×2)/2.
        If wRitu1 > wRitu2 Then
            wRitu = wRitu2
            w0 = (Me.Size.Width - c.inSizet.Width * wRitu) / 2
        Else
            wRitu = wRitu1
            h0 = (Me.Size.Height - c.inSizet.Height * wRitu) / 2
        End If
        For Each ctl As System.Windows.Forms.Control In all
            inCnt = inCnt + 1

            Dim c1 As ControlLayout = If(alData.Item(inCnt) Is Nothing, New ControlLayout, alData.Item(inCnt))
            ctl.Location = New System.Drawing.Point(CInt(c1.inPoint.X * wRitu + w0), CInt(c1.inPoint.Y * wRitu + h0))
            ' Controls tagged "NoSize" keep their current size and are only moved and given a
            ' scaled font.
            If c1.inTag = "NoSize" Then
            Else
                ctl.Size = New System.Drawing.Size(CInt(c1.inSizet.Width * wRitu), CInt(c1.inSizet.Height * wRitu))
            End If
            ' The font is rebuilt in pixel units from the saved design size, so repeated resizes
            ' never compound scaling.
            ctl.Font = New System.Drawing.Font(c1.inFont.Name, CSng(c1.inFont.Size * wRitu), c1.inFont.Style, GraphicsUnit.Pixel)
            ctl.Visible = c1.inVisible
            ' ListMon keeps its scaled font size in Tag for use elsewhere.
            If ctl.Name = "ListMon" Then
                ctl.Tag = c1.inFont.Size * wRitu
            End If
        Next

        If arContentsData.Count > mSoroban.CurrentRow Then
            Dim myContentsData As ContentsData = If(arContentsData.Item(mSoroban.CurrentRow) Is Nothing, New ContentsData, arContentsData.Item(mSoroban.CurrentRow))
            ' For content types 3 and 4, the four message labels move right by 120 design pixels
            ' and narrow by the same amount, so their right edge stays put. At wRitu 2 that is 240
            ' px.
            If myContentsData.ENS_Kbn = 3 Or myContentsData.ENS_Kbn = 4 Then
                LabelMsg1.Location = New System.Drawing.Point(CInt(LabelMsg1.Location.X + (120 * wRitu)), LabelMsg1.Location.Y)
                LabelMsg2.Location = New System.Drawing.Point(CInt(LabelMsg2.Location.X + (120 * wRitu)), LabelMsg2.Location.Y)
                LabelMsg3.Location = New System.Drawing.Point(CInt(LabelMsg3.Location.X + (120 * wRitu)), LabelMsg3.Location.Y)
                LabelMsg4.Location = New System.Drawing.Point(CInt(LabelMsg4.Location.X + (120 * wRitu)), LabelMsg4.Location.Y)
                LabelMsg1.Size = New System.Drawing.Size(CInt(LabelMsg1.Size.Width - 120 * wRitu), LabelMsg1.Size.Height)
                LabelMsg2.Size = New System.Drawing.Size(CInt(LabelMsg2.Size.Width - 120 * wRitu), LabelMsg2.Size.Height)
                LabelMsg3.Size = New System.Drawing.Size(CInt(LabelMsg3.Size.Width - 120 * wRitu), LabelMsg3.Size.Height)
                LabelMsg4.Size = New System.Drawing.Size(CInt(LabelMsg4.Size.Width - 120 * wRitu), LabelMsg4.Size.Height)

            End If
        End If
        Me.Refresh()
    End Sub

    Private Sub f演習_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        iniResize()
        Me.WindowState = FormWindowState.Maximized '全画面表示になります。
        ' Layout runs before the labels and buttons are reparented below, so they are first placed
        ' in form coordinates.
        Set_Resize()

        Homeflg = False

        'メッセージを一番先頭に持っていく
        PicSorobanB.Controls.Add(LabelMsg1)
        PicSorobanB.Controls.Add(LabelMsg2)
        PicSorobanB.Controls.Add(LabelMsg3)
        PicSorobanB.Controls.Add(LabelMsg4)
        PicSorobanB.Controls.Add(PicCharacter)
        PicSorobanB.Controls.Add(GcButtonAgainL)
        PicSorobanB.Controls.Add(GcButtonEnd)
        PicSorobanB.Controls.Add(GcButtonneNext)
        PicSorobanB.Controls.Add(GcButtonneAniNext)

        LabelMsg1.Location = New System.Drawing.Point(LabelMsg1.Location.X - PicSorobanB.Location.X, LabelMsg1.Location.Y - PicSorobanB.Location.Y)
        LabelMsg2.Location = New System.Drawing.Point(LabelMsg2.Location.X - PicSorobanB.Location.X, LabelMsg2.Location.Y - PicSorobanB.Location.Y)
        LabelMsg3.Location = New System.Drawing.Point(LabelMsg3.Location.X - PicSorobanB.Location.X, LabelMsg3.Location.Y - PicSorobanB.Location.Y)
        LabelMsg4.Location = New System.Drawing.Point(LabelMsg4.Location.X - PicSorobanB.Location.X, LabelMsg4.Location.Y - PicSorobanB.Location.Y)
        PicCharacter.Location = New System.Drawing.Point(PicCharacter.Location.X - PicSorobanB.Location.X, PicCharacter.Location.Y - PicSorobanB.Location.Y)
        GcButtonAgainL.Location = New System.Drawing.Point(GcButtonAgainL.Location.X - PicSorobanB.Location.X, GcButtonAgainL.Location.Y - PicSorobanB.Location.Y)
        GcButtonEnd.Location = New System.Drawing.Point(GcButtonEnd.Location.X - PicSorobanB.Location.X, GcButtonEnd.Location.Y - PicSorobanB.Location.Y)
        GcButtonneNext.Location = New System.Drawing.Point(GcButtonneNext.Location.X - PicSorobanB.Location.X, GcButtonneNext.Location.Y - PicSorobanB.Location.Y)
        GcButtonneAniNext.Location = New System.Drawing.Point(GcButtonneAniNext.Location.X - PicSorobanB.Location.X, GcButtonneAniNext.Location.Y - PicSorobanB.Location.Y)

        Set_gTama(0)
        ' Clones the bead array so that later changes to gTama leave this starting copy unchanged.
        gTamaB = DirectCast(gTama.Clone(), Decimal(,))
        PicSorobanB.Image = Get_Soroban演習(PicSorobanB, 0, 0, 0, 0, 0)
        PicSorobanB.Visible = True
        LabelMsg1.Visible = True
        LabelMsg2.Visible = True
        LabelMsg3.Visible = True
        LabelMsg4.Visible = True
        PicCharacter.Visible = True
        GcLabelTitle.Text = ""
        ' StrConv Wide turns the level into full-width digits, for example 3 becomes ３.
        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"
        GcLabelTitle.Visible = True
        GcLabelLv.Visible = True

        OB_EV_Set(GcLabelMaru, False, False)
        OB_EV_Set(GcLabelBatu, False, False)
        GcLabelMaru.Image = Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = Get_Marubatu(GcLabelMaru, 2)

        ' Exactly one of End and Next gets a True second flag here. Next gets it while a later row
        ' exists (Count 5, CurrentRow 3), and End gets it on the last row. 入力処理 later tests
        ' Visible to decide which one to activate.
        If arContentsData.Count > CurrentRow + 1 Then
            OB_EV_Set(GcButtonEnd, False, False)
            OB_EV_Set(GcButtonneNext, False, True)
        Else
            OB_EV_Set(GcButtonEnd, False, True)
            OB_EV_Set(GcButtonneNext, False, False)
        End If
        OB_EV_Set(GcButtonAgainL, False, False)
        Dim c As ContentsData
        If arContentsData.Count > CurrentRow Then
            c = If(arContentsData.Item(CurrentRow) Is Nothing, New ContentsData, arContentsData.Item(CurrentRow))
            If c.ENS_Repeat = 1 Then OB_EV_Set(GcButtonAgainL, False, True)
        End If

        GcLabelTitle.Text = c.ENS_Title
        wEndFlg = False     'Homeから演習に入らない限りTrue
        ' The log fields are cleared before Log_Insert, so the entry record carries zero values.
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Mon = ""
        Log_Insert()
    End Sub
    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' Turns the timer off first, so each enabling produces exactly one redraw.
        Timer.Enabled = False
        画面表示処理()
    End Sub
    '演習処理
    Private Sub LabelMsg_Click(sender As Object, e As EventArgs) Handles LabelMsg1.Click, LabelMsg2.Click, LabelMsg3.Click, LabelMsg4.Click
        ' Sums the text lengths of the four label tags, minus one. For example, tags "abc" and
        ' "de" with two empty tags give 3+2+0+0−1 = 4.
        DadaCount(1) = Len(LabelMsg1.Tag) + Len(LabelMsg2.Tag) + Len(LabelMsg3.Tag) + Len(LabelMsg4.Tag) - 1
    End Sub

    Private Sub GcButtonneNext_Click(sender As Object, e As EventArgs) Handles GcButtonneNext.Click
        PlaySound(My.Resources.Resources.sousa)
        AnimationMoveFlg = False
        ' The row advances before redrawing, so 画面表示処理 shows the following question.
        CurrentRow = CurrentRow + 1
        画面表示処理()
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        PlaySound(My.Resources.Resources.sousa)
        入力処理()
    End Sub

    Private Sub NumberInput_KeyDown(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyDown
        ' Enter only submits while the input is editable, so a locked correct answer cannot be
        ' judged again. The Decide button has no such check.
        If e.KeyCode = Keys.Enter And NumberInput.ReadOnly = False Then
            入力処理()
        End If
    End Sub

    Private Sub 入力処理()

        Dim c As ContentsData
        If arContentsData.Count > CurrentRow Then
            c = If(arContentsData.Item(CurrentRow) Is Nothing, New ContentsData, arContentsData.Item(CurrentRow))
        Else
            ' Quits silently when CurrentRow is past the last question.
            Exit Sub
        End If

        If NumberInput.Value = MonValue Then
            OB_EV_Set(GcLabelMaru, True, True)
            OB_EV_Set(GcLabelBatu, False, False)
            PlaySound(My.Resources.Resources.correct)
            ' Only the End or Next button that is already visible gets activated and focused. If
            ' both are visible, Next ends up with focus.
            If GcButtonEnd.Visible Then
                OB_EV_Set(GcButtonEnd, True, True)
                GcButtonEnd.Focus()
            End If
            If GcButtonneNext.Visible Then
                OB_EV_Set(GcButtonneNext, True, True)
                GcButtonneNext.Focus()
            End If
            ' This locks the answer once it is correct. NumberInput_KeyDown checks this flag.
            NumberInput.ReadOnly = True
            OB_EV_Set(GcButtonDecide, False, True)
            OB_EV_Set(PicCharacter, False, False)
            OB_EV_Set(GcButtonCalculator, False, True)
            gCalculatorFlg = True
            電卓表示処理(False)
            ' The mark states are applied again after 電卓表示処理, so the correct-answer display is the
            ' final state whatever that call changes.
            OB_EV_Set(GcLabelMaru, True, True)
            OB_EV_Set(GcLabelBatu, False, False)
        Else
            OB_EV_Set(GcLabelMaru, False, False)
            OB_EV_Set(GcLabelBatu, True, True)
            PlaySound(My.Resources.Resources.incorrect)
            ' A wrong answer locks nothing, and focus returns to the input so the learner can
            ' retry at once.
            NumberInput.Focus()
        End If
    End Sub

    Private Sub GcButtonAgainL_Click(sender As Object, e As EventArgs) Handles GcButtonAgainL.Click
        PlaySound(My.Resources.Resources.sousa)
        DadaCount(3) = 1
        MoveFlg(3) = True
        ' Disabled during replay so repeated clicks cannot queue more replays. AnimationMove only
        ' starts when no animation is already running.
        GcButtonAgainL.Enabled = False
        OB_EV_Set(GcButtonEnd, False, False)
        OB_EV_Set(GcButtonneNext, False, False)
        OB_EV_Set(GcButtonneAniNext, True, True)
        If AnimationMoveFlg = False Then
            AnimationMove()
        End If
    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        終了処理()
    End Sub

    Private Sub 終了処理()
        Dim myContentsDataF As ContentsData = If(arContentsData.Item(0) Is Nothing, New ContentsData, arContentsData.Item(0))
        Dim c As ContentsData
        PlaySound(My.Resources.Resources.sousa)
        '画面終了処理
        If gContents <> -1 Then
            ' Records progress as gMaxContents − gContents. For example, with 10 and 7 it records
            ' 3.
            Set_進捗演習(gMaxContents - gContents)
        End If

        ' On the final item, gContents becomes −1 and End stays usable. A second End click then
        ' skips the progress call, fails this equality, and takes the Else path back to f演習コンテンツ.
        If gMaxContents = gContents Then
            PlaySound(My.Resources.Resources.level_clear)
            gContents = -1
            OB_EV_Set(GcLabelLv, False, False)
            OB_EV_Set(GcButtonAgainL, False, False)
            OB_EV_Set(GcButtonEnd, True, True)
            OB_EV_Set(GcButtonneNext, False, False)
            OB_EV_Set(NumberInput, False, False)
            OB_EV_Set(GcButtonDecide, False, False)
            OB_EV_Set(PicCharacter, False, False)
            OB_EV_Set(GcButtonCalculator, False, False)
            gCalculatorFlg = False
            電卓表示処理(False)
            OB_EV_Set(GcLabelMaru, False, False)
            OB_EV_Set(GcLabelBatu, False, False)
            OB_EV_Set(LabelMsg1, False, False)
            OB_EV_Set(LabelMsg2, False, False)
            OB_EV_Set(LabelMsg3, False, False)
            OB_EV_Set(LabelMsg4, False, False)
            ' The clear screen removes the soroban image and every question control, leaving only
            ' the circle picture and the two congratulation messages.
            PicSorobanB.Image = Nothing
            OB_EV_Set(CircleMarkPicture, True, True)
            GcLabelMsg1.Text = "レベル" & StrConv(gMonLv, VbStrConv.Wide) & "をクリアしました"
            GcLabelMsg2.Text = "きんのおうかんを　かくとく"
            OB_EV_Set(GcLabelMsg1, True, True)
            OB_EV_Set(GcLabelMsg2, True, True)
        Else
            f演習コンテンツ.Show()
            Me.Close()
        End If
    End Sub
End Class
