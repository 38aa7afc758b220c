' Handles the digit buttons, the elapsed-time label and the home button. Digit buttons type into
' NumberInput, the timer shows the shared stopwatch, and home asks for confirmation through the
' shared message globals before leaving.
Imports GrapeCity.Win.Editors

Partial Public Class fすうトレともだち
    Inherits System.Windows.Forms.Form

    '計測用変数

    Private Sub GcButtonCalculator8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator8.Click
        Call PlaySound(My.Resources.sousa)
        ' Focus must move to NumberInput first, because SendWait types into whichever control has
        ' focus.
        Me.NumberInput.Select()
        Call SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GcButtonCalculator9.Click
        Call PlaySound(My.Resources.sousa)
        Me.NumberInput.Select()
        Call SendKeys.SendWait(9)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        wStartFlg = True
        ' Elapsed time is cut to hundredths: 12345 ms becomes Fix(1234.5) = 1234, then 12.34. Tag
        ' keeps the bare number and Text adds the unit.
        Me.GcLTime.Tag = Format(Fix((_stopwatch.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00")
        Me.GcLTime.Text = Format(Fix((_stopwatch.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00秒")

    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        'クリック音
        Call PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""

        ' ShowDialog blocks until the dialog closes, so gMsgFlg is read only after the user
        ' answers.
        fMsgbox.ShowDialog()

        Select Case gMsgFlg
            Case 0     'いいえ
            Case 1
                ' The log is updated only when log data exists, using kind 2 and time 0.
                If gLOG_Data.Length <> 0 Then
                    '実行ログの更新
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Call Log_Update()
                End If
                fそろばんメニュー.Show()
                Me.Close()
        End Select

    End Sub

    Private Structure ControlLayout
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

End Class
