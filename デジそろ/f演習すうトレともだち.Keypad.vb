' Runs the on-screen number keypad, the elapsed-time display and the return-to-menu button for
' this form. The shared flag gCalculatorFlg decides whether the keypad buttons are shown, and
' 電卓表示処理 applies it together with an enabled state. Each key does not write to NumberDisplay
' directly. It focuses that control and sends a keystroke, so input goes through the control's own
' key handling. The HOME button fills shared message globals and opens fMsgbox, then acts on
' gMsgFlg.
Partial Public Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form

#Region "フィールド、プロパティ"

    ''' <summary>
    ''' Holds one control's position, size, font and visibility as a single value.
    ''' </summary>
    Private Structure ControlState

        Public inPoint As System.Drawing.Point    '表示位置
        Public inSizet As System.Drawing.Size '大きさ
        Public inFont As System.Drawing.Font '文字のフォントと大きさ
        Public inVisible As Boolean

    End Structure

#End Region

#Region "電卓表示処理"

    ''' <summary>
    ''' Visibility always follows the shared gCalculatorFlg, but the enabled state comes from the
    ''' caller, so the keypad can be shown yet greyed out.
    ''' </summary>
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)
        '電卓表示処理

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
    ''' Flips gCalculatorFlg to show or hide the keypad, and always re-enables the keys. Focus goes
    ''' back to NumberDisplay so typing continues there rather than on this button.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click

        PlaySound(My.Resources.sousa)

        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        NumberDisplay.Select()

    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click

        PlaySound(My.Resources.sousa)

        ' Clears the entry to 0, then passes the current input position to InputData so the
        ' cleared value is handled like any other input.
        NumberDisplay.Value = 0
        NumberDisplay.Select()
        InputData(_inputCounter)

    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click

        PlaySound(My.Resources.sousa)

        ' SendKeys delivers to the focused control, so NumberDisplay must be selected first.
        ' Without this, the key press would go to the clicked button. {SUBTRACT} is the numeric
        ' keypad minus key.
        NumberDisplay.Select()
        SendKeys.SendWait("{SUBTRACT}")

    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        ' Sends a decimal point into NumberDisplay through the same focus-then-send pattern as the
        ' digit keys.
        SendKeys.SendWait(".")

    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        ' The integer argument is converted to its string form, so this types the single character
        ' "0". The 1–9 handlers below repeat the pattern.
        SendKeys.SendWait(0)

    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(1)

    End Sub

    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(2)

    End Sub

    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(3)

    End Sub

    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(4)

    End Sub

    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(5)

    End Sub

    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(6)

    End Sub

    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(7)

    End Sub

    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(8)

    End Sub

    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click

        PlaySound(My.Resources.sousa)

        NumberDisplay.Select()
        SendKeys.SendWait(9)

    End Sub

#End Region

#Region "時間計測"

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' This flag is set on every tick, not only the first one.
        wStartFlg = True

        ' Elapsed milliseconds are cut to hundredths without rounding. For example, 12345 ms
        ' becomes 12345/10 = 1234.5, Fix gives 1234, and /100 gives 12.34. Tag keeps the bare
        ' number and Text adds the 秒 unit.
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")

    End Sub

#End Region

#Region "HOME"
    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click

        PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        ' The message globals must be filled before the modal dialog opens. The choice comes back
        ' through gMsgFlg.
        fMsgbox.ShowDialog()

        ' 0 cancels, and 1 confirms leaving. Any other value matches no case and falls through to
        ' the final Exit Sub without action.
        Select Case gMsgFlg
            Case 0
                Exit Sub
            Case 1
                '「LOG管理にレコードを追加（UPDATE）
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If
                ' The menu is shown before this form closes, so a window stays open during the
                ' switch.
                fそろばんメニュー.Show() 'メニューを表示
                Me.Close()

        End Select

        Exit Sub

    End Sub
#End Region

    Private Sub GcLabel_Click(sender As Object, e As EventArgs) Handles GcLabel.Click

    End Sub

End Class
