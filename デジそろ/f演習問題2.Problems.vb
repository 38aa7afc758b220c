' Handles part of an exercise form: pausing and resuming an automatic run, an on-screen keypad
' that types into InputNumber, building a multiply or divide problem, and fitting controls to the
' window. 問題作成 reads entry _questionNo of alMondaiiti, shows the problem, stores the expected
' answer in wkAnswer, and fills alMondai with the two operands. 問題処理 reads those operands back, so
' it must run after 問題作成 for the same _questionNo. wOtkbn and SOROTimer together hold the run
' state that the Pause and Restart buttons and the Space key toggle. SetLocation scales design
' positions stored in alData onto the current form size.
Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    '行ったり来たり管理

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Flips between running (wOtkbn 1, timer on) and paused (wOtkbn 2, timer off), and swaps the
    ''' True/False arguments given to OB_EV_Set for the Restart and Pause buttons. Any other wOtkbn
    ''' value changes nothing except focus.
    ''' </summary>
    Private Sub お手本停止処理()
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります

        Select Case wOtkbn
            Case 1              '自動処理中
                wOtkbn = 2
                SORWait = 0
                SOROTimer.Enabled = False
                mSoroban.OB_EV_Set(GcButtonRestart, True, True)
                mSoroban.OB_EV_Set(GcButtonPause, False, False)
                Exit Select
            Case 2              '一時停止中
                wOtkbn = 1
                SOROTimer.Enabled = True
                mSoroban.OB_EV_Set(GcButtonPause, True, True)
                mSoroban.OB_EV_Set(GcButtonRestart, False, False)
                Exit Select
        End Select
        ' Focus returns to InputNumber so the Space key keeps reaching InputNumber_KeyUp and keypad
        ' SendKeys input lands in this box.
        InputNumber.Select()
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Acting on KeyUp gives one toggle per Space release, so holding the key does not flip the
    ''' state repeatedly.
    ''' </summary>
    Private Sub InputNumber_KeyUp(sender As Object, e As KeyEventArgs) Handles InputNumber.KeyUp
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        If e.KeyCode = Keys.Space Then
            お手本停止処理()
        End If
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Visibility comes from the shared gCalculatorFlg and Enabled from the argument, set
    ''' separately, so hidden keypad buttons can still be enabled.
    ''' </summary>
    Private Sub 電卓表示処理(wEnabled As Boolean)
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        GcButtonCalculatorDel.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculatorMminus.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculatorPoint.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator0.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator1.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator2.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator3.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator4.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator5.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator6.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator7.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator8.Visible = mデジそろ.gCalculatorFlg
        GcButtonCalculator9.Visible = mデジそろ.gCalculatorFlg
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

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub 問題作成()
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        Dim g As moniti
        Dim g1 As String
        Dim g2() As String
        Dim cnt As Integer
        Dim msu As Decimal
        Dim moni As ProblemEntry

        ' Past the end wraps to the first problem: with 3 entries, _questionNo 3 becomes 0. On an
        ' empty list it becomes 0 and Item(0) then throws.
        If alMondaiiti.Count <= _questionNo Then
            _questionNo = 0
        End If
        g = alMondaiiti.Item(_questionNo)
        g1 = g.mondai     '問題
        gLOG_Mon = g1
        LabelMon2.Text = ""
        GcLabelMon.Text = ""
        ' Commas and periods in the source string are counted so that they can be weighted as 0.3
        ' of a character in the width estimate.
        cnt = mSoroban.CountChar(g1, ",") + mSoroban.CountChar(g1, ".")

        ' Pixel units let Mfont.Size be compared directly with the per-character pixel width
        ' computed next.
        GcLabelMon.Font = New Font(Mfont.Name, Mfont.Size, Mfont.Style, System.Drawing.GraphicsUnit.Pixel)
        LabelMon2.Font = New Font(Mfont.Name, Mfont.Size, Mfont.Style, System.Drawing.GraphicsUnit.Pixel)
        If g1.IndexOf("\") <> -1 Then
            ' With a backslash in the string, one character is left out of the count because that
            ' mark is shown in LabelMon2, not GcLabelMon. Example: widths 600 and 40, "\1,234*5"
            ' (length 8, cnt 1) gives 550 / (6 + 0.3) ≈ 87.3 px.
            msu = CDec((GcLabelMon.Width - LabelMon2.Width - 10) / ((Len(g1) - 1 - cnt) + 0.3 * cnt))
        Else
            msu = CDec((GcLabelMon.Width - LabelMon2.Width - 10) / (Len(g1) - cnt + 0.3 * cnt))
        End If
        ' The font only ever shrinks to fit; a short problem keeps Mfont.Size.
        If Mfont.Size > msu Then
            GcLabelMon.Font = New Font(Mfont.Name, msu, Mfont.Style, System.Drawing.GraphicsUnit.Pixel)
            LabelMon2.Font = New Font(Mfont.Name, msu, Mfont.Style, System.Drawing.GraphicsUnit.Pixel)
        End If
        ' The backslash is stripped before Split so it cannot stick to an operand, and LabelMon2
        ' showing it later selects whole-number rounding.
        If g1.IndexOf("*") <> -1 Then
            If g1.IndexOf("\") <> -1 Then
                g1 = g1.Replace("\", "")
                LabelMon2.Text = "\"
            End If
            g2 = g1.Split(New [Char]() {"*"c})
            ' The format adds thousands separators, keeps up to 12 decimals, and still shows 0 for
            ' zero.
            GcLabelMon.Text = Format(CDec(g2(0)), "##,##0.############") & " × " & Format(CDec(g2(1)), "##,##0.############")
            If LabelMon2.Text = "\" Then
                ' Rounds half up to a whole number: 7 × 0.5 = 3.5, plus 0.5 gives Fix(4.0) = 4.
                wkAnswer = Fix((CDbl(g2(0)) * CDbl(g2(1))) + 0.5)
            Else
                ' Rounds to three decimals: 1.23456 becomes 1234.56 + 0.5 = 1235.06, truncated to
                ' 1235, then 1.235.
                wkAnswer = Fix((CDbl(g2(0)) * CDbl(g2(1))) * 1000 + 0.5) / 1000
            End If
        ElseIf g1.IndexOf("/") <> -1 Then
            If g1.IndexOf("\") <> -1 Then
                g1 = g1.Replace("\", "")
                LabelMon2.Text = "\"
            End If
            g2 = g1.Split(New [Char]() {"/"c})
            GcLabelMon.Text = Format(CDec(g2(0)), "##,##0.############") & " ÷ " & Format(CDec(g2(1)), "##,##0.############")
            If LabelMon2.Text = "\" Then
                wkAnswer = Fix((CDbl(g2(0)) / CDbl(g2(1))) + 0.5)
            Else
                ' Scaling by 1000 before dividing keeps three decimals: 10 / 3 gives 3333.33 +
                ' 0.5, Fix gives 3333, so 3.333. In the whole-number branch 10 / 4 = 2.5 rounds to
                ' 3.
                wkAnswer = Fix((CDbl(g2(0)) * 1000 / CDbl(g2(1))) + 0.5) / 1000
            End If
        End If

        ' A new list holds one entry per operand, in source order, as Decimal; 問題処理 reads index 0
        ' as the left operand and index 1 as the right.
        alMondai = New System.Collections.ArrayList
        For Each s As String In g2
            msu = CDec(s)
            moni.mondai = msu
            alMondai.Add(moni)
        Next
        ' GcLabelDebug shows the same expected answer held in wkAnswer.
        GcLabelDebug.Text = CStr(wkAnswer)

        OB_EV_Set(GcLabelTMon, True, True)        '問題
        OB_EV_Set(GcLabelMon, True, True)        '問題
        OB_EV_Set(LabelMon2, True, True)        '問題
        OB_EV_Set(GcLabelEqual, True, True)        'イコール
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub 問題処理(Kflg As Boolean)
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        Dim g As ProblemEntry
        Dim g0 As moniti
        Dim g01 As String
        Dim gATai1 As Decimal = 0
        Dim gATai2 As Decimal
        Dim gATai3 As Decimal

        ' Refresh paints now, before Sleep holds the UI thread for 250 ms, so the new problem is
        ' on screen when the routine starts.
        Me.Refresh()
        Threading.Thread.Sleep(250)

        g = alMondai.Item(0)
        gATai1 = CDec(g.mondai)
        g = alMondai.Item(1)
        gATai2 = CDec(g.mondai)

        ' The operator is decided again from the original problem string, because alMondai keeps
        ' only numbers.
        g0 = alMondaiiti.Item(_questionNo)


        g01 = g0.mondai

        ' Levels up to 10 use the first pair of routines; 11 and above use the "2" variants. Both
        ' pass 1000.
        Select Case gMonLv
            Case Is < 11
                If g01.IndexOf("*") <> -1 Then                'かけ算
                    掛け算処理(gATai1, gATai2, 1000)
                ElseIf g01.IndexOf("/") <> -1 Then               '割り算
                    割り算処理(gATai1, gATai2, 1000)
                End If
            Case Else
                If g01.IndexOf("*") <> -1 Then                'かけ算
                    掛け算処理2(gATai1, gATai2, 1000)
                ElseIf g01.IndexOf("/") <> -1 Then               '割り算
                    割り算処理2(gATai1, gATai2, 1000)
                End If
        End Select

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Toggles the keypad, then re-applies it with True, so buttons shown by this toggle are always
    ''' enabled.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        If mデジそろ.gCalculatorFlg = True Then
            mデジそろ.gCalculatorFlg = False
        Else
            mデジそろ.gCalculatorFlg = True
        End If

        Call 電卓表示処理(True)
        InputNumber.Select()
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Clears the whole value to 0, not one digit at a time.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)

        InputNumber.Value = 0
        InputNumber.Select()
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Focus moves to InputNumber first so the keystroke sent by SendKeys goes there. SendWait
    ''' returns only after the key has been processed.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait("{SUBTRACT}")

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(".")

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        ' The integer is converted implicitly to the text "0", which SendKeys types as that digit.
        ' Buttons 1 to 9 work the same way.
        SendKeys.SendWait(0)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(1)
    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(2)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(3)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(4)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(5)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(6)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(7)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(8)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        PlaySound(My.Resources.sousa)
        InputNumber.Select()
        SendKeys.SendWait(9)

    End Sub

#Disable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
    ''' <summary>
    ''' Positions come from a 960×540 design. Item 0 of alData holds the overall design size, and
    ''' items 1 onward hold one entry per control in the order of all. The smaller of the two ratios
    ''' scales both axes, and the free space on the other axis is split evenly to center the layout.
    ''' Example: a 1280×540 form with design width 960 gives wRitu 1 and px 160.
    ''' </summary>
    Private Sub SetLocation(Kbn As Integer)
#Enable Warning BC42105 ' このスコープで値が値を返さない関数のパスがあります
        Dim g As ControlLayout
        Dim Rx As Double = Me.Size.Width / 960
        Dim Ry As Double = Me.Size.Height / 540
        Dim px As Double = 0
        Dim py As Double = 0

        ' inCnt is shared state and is reset so that entry 0 is read as the design size.
        inCnt = 0
        g = alData.Item(inCnt)
        If Rx > Ry Then
            wRitu = Ry
            px = (Me.Size.Width - (g.inSizet.Width * wRitu)) / 2
        Else
            wRitu = Rx
            py = (Me.Size.Height - (g.inSizet.Height * wRitu)) / 2
        End If
        For Each c As Control In all
            ' inCnt advances for every control, including ones neither Case names. Skipping one
            ' would shift every later entry.
            inCnt = inCnt + 1
            g = alData.Item(inCnt)
            Select Case c.Name
                Case "InputNumber",
                     "GcLabelBatu",
                     "GcLabelMaru",
                     "GcButtonModel",
                     "GcButtonneNextQ",
                     "GcButtonAgainL",
                     "GcButtonGrade",
                     "GcButtonCalculator",
                     "GcButtonCalculatorDel",
                     "GcButtonCalculatorMminus",
                     "GcButtonCalculatorPoint",
                     "GcButtonCalculator0",
                     "GcButtonCalculator1",
                     "GcButtonCalculator2",
                     "GcButtonCalculator3",
                     "GcButtonCalculator4",
                     "GcButtonCalculator5",
                     "GcButtonCalculator6",
                     "GcButtonCalculator7",
                     "GcButtonCalculator8",
                     "GcButtonCalculator9",
                     "GcNumAnswer",
                     "GcLabelAnswer",
                     "GcLabel1",
                     "GcLabel2",
                     "GcButtonRestart",
                     "GcButtonPause"
                    If Kbn = 0 Then
                        c.Location = New System.Drawing.Point(CInt(g.inPoint.X * wRitu + px), CInt(g.inPoint.Y * wRitu + py))
                    Else
                        ' A nonzero Kbn shifts these controls by _labelOffsetX and _labelOffsetY.
                        c.Location = New System.Drawing.Point(CInt(g.inPoint.X * wRitu + px + _labelOffsetX), CInt(g.inPoint.Y * wRitu + py + _labelOffsetY))
                    End If
                Case "GcLabelTMon",
                     "GcLabelMon",
                     "LabelMon2",
                     "GcLabelEqual"
                    If Kbn = 0 Then
                        c.Location = New System.Drawing.Point(CInt(g.inPoint.X * wRitu + px), CInt(g.inPoint.Y * wRitu + py))
                    Else
                        ' The problem labels use _labelOffsetY2 vertically, so they can move
                        ' separately from the input group.
                        c.Location = New System.Drawing.Point(CInt(g.inPoint.X * wRitu + px + _labelOffsetX), CInt(g.inPoint.Y * wRitu + py + _labelOffsetY2))
                    End If
            End Select
        Next

    End Sub

End Class
