' Gives the nine-problem times-table drill its on-screen digit keypad, elapsed-time display,
' return-to-menu and problem record/playback buttons. Digit presses reach the GcNum editor as
' synthetic keystrokes. The message dialog is driven through shared globals: gMsgKbn and gMsgT to
' gMsg4 are set before fMsgbox.ShowDialog(), and gMsgFlg is read afterwards (0 means cancel, 1
' means proceed). A recorded problem set is kept as a comma-joined string in GcButtonPlayback.Tag,
' and that Tag is also what marks that a recording exists.
Partial Public Class f演習九九ます計算
    Inherits System.Windows.Forms.Form

    Public WithEvents GcNum As GrapeCity.Win.Editors.GcNumber

    Private Structure KeyState
        Public inPoint As System.Drawing.Point
        Public inSizet As System.Drawing.Size
        Public inFont As System.Drawing.Font
        Public inVisible As Boolean
    End Structure

    ''' <summary>
    ''' Each digit button works the same way: it focuses GcNum, then types its digit there as a
    ''' keystroke, so input goes through the editor's normal key handling rather than setting its
    ''' value directly.
    ''' </summary>
    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        ' The integer is converted to the key string "1", and SendWait does not return until that
        ' keystroke has been processed, so GcNum must already have focus from the line above.
        SendKeys.SendWait(1)
    End Sub
    Private Sub GcButtonCalculator2_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(2)
    End Sub
    Private Sub GcButtonCalculator3_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(3)
    End Sub
    Private Sub GcButtonCalculator4_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(4)
    End Sub
    Private Sub GcButtonCalculator5_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(5)
    End Sub
    Private Sub GcButtonCalculator6_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(6)
    End Sub
    Private Sub GcButtonCalculator7_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(7)
    End Sub
    Private Sub GcButtonCalculator8_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(8)
    End Sub
    Private Sub GcButtonCalculator9_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(9)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Truncates to hundredths of a second: 12345 ms / 10 = 1234.5, Fix gives 1234, / 100 gives
        ' 12.34. Tag keeps the bare number and Text adds the 秒 suffix.
        GcLTime.Tag = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(_stopwatch.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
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
                Exit Sub
            Case 1
                ' The log entry is written only when log data exists, with gLOG_Akbn set to 2 and
                ' gLOG_Atime set to 0 before Log_Update.
                If gLOG_Data.Length <> 0 Then
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                    Log_Update()
                End If
                ' The menu form is shown before this form closes.
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub GcButtonRecord_Click(sender As Object, e As EventArgs) Handles GcButtonRecord.Click
        Dim ii As Integer
        ' A non-empty Tag means a set was already recorded, so the user is asked before it is
        ' overwritten. Cancelling leaves the old record untouched.
        If Len(GcButtonPlayback.Tag) <> 0 Then
            gMsgKbn = 0
            gMsgT = "もんだいをきろくする"
            gMsg1 = "きろくしていた　もんだいを"
            gMsg2 = "うわがき　しますか？"
            gMsg3 = ""
            gMsg4 = ""
            fMsgbox.ShowDialog()
            Select Case gMsgFlg
                Case 0
                    Exit Sub
                Case 1
            End Select
        End If

        ' Builds 20 comma-separated fields: the ten left operands, followed by the ten bottom
        ' labels.
        gRData = ""
        For ii = 1 To 10
            If ii = 1 Then
                gRData += _leftOperands(ii).Text
            Else
                gRData += ("," & _leftOperands(ii).Text)
            End If
        Next

        For ii = 1 To 10
            gRData += ("," & _bottomLabels(ii).Text)
        Next

        GcButtonPlayback.Tag = gRData

        ' Recording a new set clears gBTime and gOkbn(1), hides the three counters and resets the
        ' displayed time to 0.00秒.
        gBTime = 0
        gOkbn(1) = 0

        CounterLabel1.Visible = False
        CounterLabel2.Visible = False
        CounterLabel3.Visible = False
        GcLBTime.Text = "0.00秒"

        Set_進捗すうトレ()
        ' Playback is enabled only after Tag holds data.
        GcButtonPlayback.Enabled = True

        gMsgKbn = 1
        gMsgT = "もんだいをきろくする"
        gMsg1 = ""
        gMsg2 = "きろくされました"
        gMsg3 = ""
        gMsg4 = ""
        fMsgbox.ShowDialog()
    End Sub

    Private Sub GcButtonPlayback_Click(sender As Object, e As EventArgs) Handles GcButtonPlayback.Click
        開始処理(False)
    End Sub
    Private Sub PicOu_Click(sender As Object, e As EventArgs)
    End Sub

End Class
