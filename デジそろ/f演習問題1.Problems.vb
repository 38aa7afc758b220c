' Runs one exercise screen: it shows problem images, animates an abacus through each number, and
' offers an on-screen keypad that types into the answer box. Stepped playback is driven by
' SOROTimer, which counts SORWait down and then calls お手本Move; pause and resume share one toggle
' keyed on _playbackState, reached from two buttons and the Space key. 問題処理, 問題処理2 and 見取り算処理 walk
' alMondai in order and feed a running total into 演習そろばん処理. SetLocation rescales every child
' control from the layouts stored in alData.
Imports System.Threading

Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    Friend WithEvents GcButtonCalculator As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorPoint As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator0 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorMminus As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents PictureMon As PictureBox
    Friend WithEvents NumberInput As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonGrade As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PicSoroban As PictureBox
    Friend WithEvents GcButtonRestart As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonPause As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents SOROTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Walked in the same order as alData by SetLocation, one entry later, because entry 0 of
    ''' alData holds the base layout size.
    ''' </summary>
    Dim all() As Control   '全ての子コントロールを取得する
    ''' <summary>
    ''' Index into alData during SetLocation; it starts at 0 for the base entry and is advanced once
    ''' per control.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' Scale factor from the 960x540 design size to the current form size, set by SetLocation.
    ''' </summary>
    Dim wRitu As Double
    ''' <summary>
    ''' Extra offsets added to control positions when SetLocation is called with a nonzero Kbn.
    ''' </summary>
    Dim _answerOffsetX As Double
    Dim _answerOffsetY As Double
    ''' <summary>
    ''' Loop state of 見取り算処理, kept as fields rather than locals: the current three-digit group and
    ''' the count of problems fed in that group.
    ''' </summary>
    Dim _digitGroupIndex As Integer
    Dim _groupCounter As Integer
    Dim wkMimg As Image

    ''' <summary>
    ''' Milliseconds left before the timer calls お手本Move again; each tick subtracts the timer
    ''' interval.
    ''' </summary>
    Private SORWait As Integer
    ''' <summary>
    ''' 1 while stepping runs and 2 while paused; any other value makes the pause toggle do nothing
    ''' except refocus the input.
    ''' </summary>
    Private _playbackState As Integer

    ''' <summary>
    ''' Recorded steps from 問題処理, one entry per problem shown, rebuilt on each call.
    ''' </summary>
    Private alSorobanMovData As ArrayList
    Dim alData As ArrayList
    ''' <summary>
    ''' Problem items processed in list order; their count drives every loop below.
    ''' </summary>
    Dim alMondai As ArrayList

    '**************************************************
    ' 関数名：Sub SOROTimer_Tick()
    '
    ' 機能　：問題を自動で送る場合のﾀｲﾏｰ
    '**************************************************
    Private Sub SOROTimer_Tick(sender As Object, e As EventArgs) Handles SOROTimer.Tick

        ' With SORWait at 1000 and an interval of 100, ten ticks pass before the call. Once the
        ' wait reaches zero, every later tick calls お手本Move unless SORWait is raised again.
        SORWait -= SOROTimer.Interval
        If SORWait > 0 Then Exit Sub

        お手本Move()

    End Sub

    '**************************************************
    ' 関数名：Sub GcButtonPause_Click()
    '
    ' 機能　：一時停止クリック
    '**************************************************
    Private Sub GcButtonPause_Click(sender As Object, e As EventArgs) Handles GcButtonPause.Click
        お手本停止処理()
    End Sub

    '**************************************************
    ' 関数名：Sub GcButtonRestart_Click()
    '
    ' 機能　：再開クリック
    '**************************************************
    Private Sub GcButtonRestart_Click(sender As Object, e As EventArgs) Handles GcButtonRestart.Click
        お手本停止処理()
    End Sub

    '**************************************************
    ' 関数名：Sub お手本停止処理()
    '
    ' 機能　：一時停止または再開処理
    '**************************************************
    Private Sub お手本停止処理()

        ' Both the pause and resume buttons and the Space key come here, so one press flips the
        ' state whichever control was used.
        Select Case _playbackState
            Case 1  '停止する
                _playbackState = 2
                ' Clearing the wait means the first tick after resuming drops below zero and calls
                ' お手本Move at once.
                SORWait = 0
                SOROTimer.Enabled = False
                ' Only the button for the opposite action is left usable, so the visible buttons
                ' always match the current state.
                OB_EV_Set(GcButtonRestart, True, True)
                OB_EV_Set(GcButtonPause, False, False)

            Case 2  '再開
                _playbackState = 1
                SOROTimer.Enabled = True
                OB_EV_Set(GcButtonPause, True, True)
                OB_EV_Set(GcButtonRestart, False, False)

        End Select
        ' Focus returns to the answer box so that typing and the Space toggle keep working after a
        ' button click.
        NumberInput.Select()

    End Sub

    '**************************************************
    ' 関数名：Sub NumberInput_KeyUp()
    '
    ' 機能　：お手本一時停止キーandお手本再開
    '**************************************************
    Private Sub NumberInput_KeyUp(sender As Object, e As KeyEventArgs) Handles NumberInput.KeyUp

        ' Acting on key release, not key press, gives one toggle per press even while the key
        ' auto-repeats.
        If e.KeyCode = Keys.Space Then
            お手本停止処理()
        End If

    End Sub

    '**************************************************
    ' 関数名：Sub 電卓表示処理()
    '
    ' 機能　：電卓表示処理
    '**************************************************
    Private Sub 電卓表示処理(wEnabled As Boolean)

        ' Visibility follows the global calculator flag, while usability follows the argument, so
        ' the keypad can be shown but locked.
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

    '*****************************************
    ' 関数名 ： 問題作成()
    '
    '引数   ： なし
    '
    '機能   ： 演習問題　問題作成
    '*****************************************
    Private Sub 問題作成()

        ' The first image is drawn with index 0, before any problem is highlighted; the loops
        ' below redraw with index j for the j-th problem.
        PictureMon.Visible = True

        wkMimg = Get_演習問題img(PictureMon)
        PictureMon.Image = Get_演習問題Himg(PictureMon, 0)
        PictureMon.Refresh()

    End Sub

    Private Sub 問題処理(Kflg As Boolean)

        ' Starts a fresh record each time, so steps from an earlier run are discarded.
        alSorobanMovData = New ArrayList
        Me.Refresh()

        Dim wmon As Problem

        Dim j As Integer
        Dim wsuu As Decimal = 0
        ' Sleeping on the UI thread blocks input; the DoEvents calls in the loop let paint and
        ' queued messages run between steps.
        If Not Kflg Then Thread.Sleep(250)

        For j = 1 To alMondai.Count
            Application.DoEvents()

            ' alMondai is 0-based while j runs from 1, so the image index and the recorded Index
            ' are 1-based.
            wmon = CType(alMondai(j - 1), Problem)

            If Kflg Then

                Application.DoEvents()

                wkMimg = Get_演習問題img(PictureMon)
                PictureMon.Image = Get_演習問題Himg(PictureMon, j)
                PictureMon.Refresh()

                Dim wSorDat As SorobanMovData

                wSorDat.ActionKind = 1     '1:お手本

                wSorDat.Index = j
                alSorobanMovData.Add(wSorDat)

                ' Both the total so far and the new number are scaled by 10^7 before animation.
                ' With problems 3 then 5, the calls get (0, 30000000) and then (30000000,
                ' 50000000).
                Call 演習そろばん処理(PicSoroban, CDec(CDbl(wsuu) * 10000000), CDec(wmon.mondai * 10000000), 1000)
                wsuu += wmon.mondai

            Else

                ' Without Kflg, nothing is drawn or recorded; each problem only waits, here and
                ' again after the If, so twice gMonSpeed per problem.
                Thread.Sleep(CInt(gMonSpeed))

            End If

            If Not Kflg Then Thread.Sleep(CInt(gMonSpeed))

        Next j

    End Sub

    Private Sub 問題処理2(Kflg As Boolean)

        Me.Refresh()

        Dim wmon As Problem

        Dim j As Integer
        Dim wsuu As Decimal = 0
        ' Unlike 問題処理, the opening pause happens in both modes and nothing is recorded in
        ' alSorobanMovData.
        Thread.Sleep(250)

        For j = 1 To alMondai.Count
            Application.DoEvents()
            wmon = CType(alMondai(j - 1), Problem)

            If Kflg Then

                wkMimg = Get_演習問題img(PictureMon)
                PictureMon.Image = Get_演習問題Himg(PictureMon, j)
                PictureMon.Refresh()

                Call 演習そろばん処理(PicSoroban, CDec(CDbl(wsuu) * 10000000), CDec(wmon.mondai * 10000000), 1000)
                wsuu += wmon.mondai
            Else
                Thread.Sleep(CInt(gMonSpeed))
            End If

            ' This wait runs in both modes, so each problem takes one gMonSpeed after the
            ' animation when Kflg is set and two when it is not.
            Thread.Sleep(CInt(gMonSpeed))

        Next j

    End Sub

    ''' <summary>
    ''' Feeds the numbers in three-digit groups, most significant group first: every problem
    ''' contributes its top group, then every problem its next group, and so on. Values are scaled
    ''' by 10^4, which the final division undoes.
    ''' </summary>
    Private Sub 見取り算処理(Kflg As Boolean)

        Dim S As Decimal
        Dim wsu As Decimal
        Dim wsu2 As Decimal = 0
        Dim wint As Decimal = 0
        Dim wstr As String
        Dim wstr2 As String
        Dim wOkur As Integer
        Dim i As Integer
        Dim j As Integer
        Dim wmon As Problem

        For i = 1 To alMondai.Count
            wmon = CType(alMondai(i - 1), Problem)
            S = CDec(wmon.mondai)
            wstr = wmon.mondai
            ' wint becomes the longest string form of any problem and sets how many digit groups
            ' exist.
            If wint < Len(wstr) Then wint = Len(wstr)    '整数部の最大長
            wsu2 += S
        Next i
        wstr2 = ""
        ' Pads the format mask to a multiple of three zeros. For wint 5, Fix(5/3+0.99999) gives 2
        ' groups and the mask "000000".
        For j = 1 To Fix(wint / 3 + 0.99999) * 3
            wstr2 &= "0"
        Next
        ' The sum gathered in the first loop is discarded; the running total for animation starts
        ' again from zero.
        wsu2 = 0
        For _digitGroupIndex = 1 To Fix(wint / 3 + 0.99999)
            _groupCounter = 0
            For j = 1 To alMondai.Count

                wmon = CType(alMondai.Item(j - 1), Problem)
                S = CDec(wmon.mondai)
                If S > 0 Then
                    wstr = Format(S, wstr2)
                    ' For 12345 with two groups, the text is "012345"; group 1 takes "012" times
                    ' 10^7 = 120000000, group 2 takes "345" times 10^4 = 3450000. Together that is
                    ' 12345 scaled by 10^4.
                    S = CDec(Mid(wstr, _digitGroupIndex * 3 - 2, 3) * 10 ^ ((Fix(wint / 3 + 0.99999) - _digitGroupIndex) * 3 + 4))
                Else
                    wstr = Format(S * -1, wstr2)
                    ' Negative values are formatted by magnitude and the group value is negated
                    ' after scaling, so each group subtracts its part.
                    S = CDec(Mid(wstr, _digitGroupIndex * 3 - 2, 3) * 10 ^ ((Fix(wint / 3 + 0.99999) - _digitGroupIndex) * 3 + 4) * -1)
                End If
                ' When a subtraction would take the total below zero, 10^(wint+3) is added first,
                ' so the total stays non-negative as a borrow from a column above the widest
                ' number.
                If wsu2 + S < 0 Then
                    wstr = "1"
                    For wOkur = 1 To wint + 3
                        wstr &= "0"
                    Next
                    S += wstr
                End If
                ' _groupCounter is reset at the start of each group and incremented once per
                ' problem.
                _groupCounter += 1
                wkMimg = Get_演習問題img(PictureMon)
                PictureMon.Image = Get_演習問題Himg(PictureMon, j)
                PictureMon.Refresh()

                ' A group of all zeros is skipped, so no animation step is spent on it, though the
                ' problem image is still updated.
                If S = 0 Then
                Else
                    Call 演習そろばん処理(PicSoroban, wsu2, S, 400)
                    wsu2 += S
                End If

            Next j

        Next _digitGroupIndex
        ' Dividing by 10000 removes the 10^4 scaling before the bead state is set, and a copy is
        ' kept in gTamaB so later changes to gTama do not alter it.
        Call Set_gTama(wsu2 / 10000)
        gTamaB = CType(gTama.Clone(), Decimal(,))
        PicSoroban.Image = Get_Soroban演習(PicSoroban, wsu2, 0, 0, 0, 0)

    End Sub

    ''' <summary>
    ''' Toggles the global keypad flag and reapplies it with the buttons enabled, so a hidden keypad
    ''' comes back usable.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        Call PlaySound(My.Resources.sousa)

        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        Call 電卓表示処理(True)
        NumberInput.Select()
    End Sub
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click

        Call PlaySound(My.Resources.sousa)

        ' Clears the answer directly instead of sending keystrokes.
        NumberInput.Value = 0
        NumberInput.Select()

    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click

        Call PlaySound(My.Resources.sousa)

        ' Focus has to move to the answer box before SendKeys, since keystrokes go to whichever
        ' control has focus; SendWait also waits until the key has been processed.
        NumberInput.Select()
        ' {SUBTRACT} is the numeric keypad minus key, used here as the sign key.
        SendKeys.SendWait("{SUBTRACT}")

    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(".")

    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        ' The integer is converted to its string form, so the key typed is that single digit; the
        ' same holds for the other digit buttons.
        SendKeys.SendWait(0)

    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(1)

    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(2)

    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(3)

    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(4)

    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(5)

    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(6)

    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(7)

    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(8)

    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click

        Call PlaySound(My.Resources.sousa)

        NumberInput.Select()
        SendKeys.SendWait(9)

    End Sub

    ''' <summary>
    ''' Fits the design layout into the current form. The smaller of the width and height ratios is
    ''' used, and the leftover space on the other axis is split evenly to center the content.
    ''' </summary>
    Private Sub SetLocation(Kbn As Integer)

        inCnt = 0
        ' Entry 0 holds the base layout whose size is used for centering; entries from 1 onward
        ' match the controls of all in order.
        Dim skey As ControlLayout = CType(alData(inCnt), ControlLayout)

        Dim wkeisu1 As Double
        wkeisu1 = Me.Size.Width / 960
        Dim wkeisu2 As Double
        wkeisu2 = Me.Size.Height / 540

        Dim WX As Double = 0
        Dim WY As Double = 0

        ' A 1920x1200 form gives ratios 2 and 2.22, so wRitu is 2 and, with a base height of 540,
        ' WY = (1200 - 1080) / 2 = 60.
        If wkeisu1 > wkeisu2 Then

            wRitu = wkeisu2

            WX = (Me.Size.Width - skey.inSizet.Width * wRitu) / 2

        Else

            wRitu = wkeisu1

            WY = (Me.Size.Height - skey.inSizet.Height * wRitu) / 2

        End If

        Dim subctrl As Control
        For Each subctrl In all

            ' The index advances for every control, including ones not named below, so alData
            ' stays aligned with all; those controls keep their current position.
            inCnt += 1
            skey = CType(alData(inCnt), ControlLayout)

            Select Case subctrl.Name

                Case _
                    "GcNum", "GcLabelBatu", "GcLabelMaru", "GcButtonModel", "GcButtonneNextQ" _
                    , "GcButtonAgainL", "GcButtonGrade", "GcButtonCalculator", "GcButtonCalculatorDel" _
                    , "GcButtonCalculatorMminus", "GcButtonCalculatorPoint" _
                    , "GcButtonCalculator0", "GcButtonCalculator1", "GcButtonCalculator2", "GcButtonCalculator3" _
                    , "GcButtonCalculator4", "GcButtonCalculator5", "GcButtonCalculator6" _
                    , "GcButtonCalculator7", "GcButtonCalculator8", "GcButtonCalculator9" _
                    , "GcLabel1", "GcLabel2" _
                    , "GcButtonRestart", "GcButtonPause"

                    ' A Kbn of 0 places controls at the plain scaled position; any other value
                    ' adds the answer offsets.
                    If Kbn = 0 Then
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX), CInt(skey.inPoint.Y * wRitu + WY))
                    Else
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX + _answerOffsetX), CInt(skey.inPoint.Y * wRitu + WY + _answerOffsetY))
                    End If

                Case "GcLabelMsg"

                    If Kbn = 0 Then
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX), CInt(skey.inPoint.Y * wRitu + WY))
                    Else
                        ' The message label takes only the vertical answer offset and keeps its
                        ' scaled X position.
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX), CInt(skey.inPoint.Y * wRitu + WY + _answerOffsetY))
                    End If

                Case "PictureMon"

                    If Kbn = 0 Then
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX), CInt(skey.inPoint.Y * wRitu + WY))
                    Else
                        ' In the nonzero Kbn layout the problem image is shifted left by 120
                        ' design pixels, scaled by wRitu, and takes neither answer offset.
                        subctrl.Location = New Point(CInt(skey.inPoint.X * wRitu + WX - 120 * wRitu), CInt(skey.inPoint.Y * wRitu + WY))
                    End If

            End Select

        Next

    End Sub

End Class
