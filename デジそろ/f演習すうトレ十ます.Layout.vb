' Runs a ten-cell addition drill. On load it records every control's original layout, rescales it
' to the maximized window, and shows the target times and the user's best record from the
' database. A start either generates ten top numbers and one left number or replays the values
' saved with the best record. It then stores each cell's expected sum in its Tag. Answers typed
' into GcNum are echoed into the current cell on each key-up and checked on Enter or the decide
' button. iniResize must fill all and alData, in matching order, before Set_Resize runs.
Partial Public Class f演習すうトレ十ます
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the KeyUp and KeyDown handlers below bind to this editor through
    ''' their Handles clauses.
    ''' </summary>
    Public WithEvents GcNum As GrapeCity.Win.Editors.GcNumber

    '============================================
    '　フォームのリサイズ処理
    '========================================================
    ' フォームコントロール全体の初期の大きさを元にする場合
    '--------------------------------------------------
    '---フォームロード時---
    Private Sub iniResize()
        ' 全てのコントロール
        all = GetAllControls(Me)
        ' 全てのコントロール情報のコレクション用意
        alData = New ArrayList
        ' 親フォーム情報を初期
        inCnt = 0
        ' Entry 0 of alData holds only the form's own starting size, which Set_Resize uses to
        ' centre the scaled layout.
        Dim dat As ControlState
        dat.inSizet = New System.Drawing.Size(Me.Size.Width, Me.Size.Height)
        alData.Add(dat)
        ' 全てのコントロール情報のコレクション
        For Each ctrl As Control In all
            Console.WriteLine(ctrl.Name & ctrl.Location.X)
            inCnt += 1  ' 連番の加算
            dat.inPoint = New System.Drawing.Point(ctrl.Location.X, ctrl.Location.Y)
            dat.inSizet = New System.Drawing.Size(ctrl.Size.Width, ctrl.Size.Height)
            dat.inFont = New System.Drawing.Font(ctrl.Font.Name, ctrl.Font.Size, ctrl.Font.Style, ctrl.Font.Unit)
            dat.inVisible = ctrl.Visible
            ' Controls stay hidden until Set_Resize puts them at their scaled place and restores
            ' the visibility saved here, so the unscaled layout is never shown.
            ctrl.Visible = False
            alData.Add(dat)
        Next
        dat = alData(0)
    End Sub

    ''' <summary>
    ''' Walks the tree depth-first, adding each control before its children, so the order is the
    ''' same on every call for an unchanged form.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        ' 全てのコントロール情報を収める配列の用意
        Dim ctlList As New ArrayList
        ' 全てのコントロール情報のコレクション
        For Each ctrl As Control In top.Controls
            ' 全てのコントロール情報を捜す
            ctlList.Add(ctrl)
            ' 子を捜す
            ctlList.AddRange(GetAllControls(ctrl))
        Next

        Return CType(ctlList.ToArray(GetType(Control)), Control())
    End Function

    Private Sub Set_Resize()
        inCnt = 0
        Dim dat As ControlState = alData(inCnt)
        ' The scale is taken against a fixed 960x540 design size, and the smaller axis ratio is
        ' kept so nothing is stretched out of proportion.
        Dim dx As Double = Me.Size.Width / 960
        Dim dy As Double = Me.Size.Height / 540
        Dim d As Double
        Dim dL As Double = 0
        Dim dT As Double = 0

        ' On the wider axis the leftover space is split evenly. For example, with a 1920x1200
        ' window dx=2 and dy≈2.22, so d=2; if the form started 540 high, dT=(1200-1080)/2=60.
        If (dx > dy) Then
            d = dy
            dL = (Me.Size.Width - dat.inSizet.Width * d) / 2
        Else
            d = dx
            dT = (Me.Size.Height - dat.inSizet.Height * d) / 2
        End If

        ' Walks all in the same order as iniResize, so inCnt again matches each control with its
        ' saved entry.
        For Each ctrl As Control In all
            inCnt += 1  ' 連番の加算
            dat = alData(inCnt)
            ctrl.Location = New System.Drawing.Point(dat.inPoint.X * d + dL, dat.inPoint.Y * d + dT)
            ctrl.Size = New System.Drawing.Size(dat.inSizet.Width * d, dat.inSizet.Height * d)
            ' The scaled size is applied in the unit the captured font used.
            ctrl.Font = New System.Drawing.Font(dat.inFont.Name, dat.inFont.Size * d, dat.inFont.Style, dat.inFont.Unit)
            ctrl.Visible = dat.inVisible
        Next

    End Sub


    Private Sub f演習すうトレ十ます_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With CType(arContentsData(CurrentRow), ContentsData)

            ' Capture must come before maximizing, so the saved sizes are the designed ones;
            ' Set_Resize then scales them to the maximized size.
            iniResize()
            Me.WindowState = FormWindowState.Maximized
            Lname.Text = "十ます計算"
            Set_Resize()
            Me.Refresh()

            ' The cell arrays are filled from index 1; index 0 is never used by the rest of the
            ' form.
            _textValues(1) = GcLT1
            _textValues(2) = GcLT2
            _textValues(3) = GcLT3
            _textValues(4) = GcLT4
            _textValues(5) = GcLT5
            _textValues(6) = GcLT6
            _textValues(7) = GcLT7
            _textValues(8) = GcLT8
            _textValues(9) = GcLT9
            _textValues(10) = GcLT10
            _labelValues(1) = GcLL1
            ' LAnswer has one row of ten answer cells, and each cell holds the sum of the top
            ' value in its column and the single left value.
            LAnswer(1, 1) = GcL11
            LAnswer(1, 2) = GcL12
            LAnswer(1, 3) = GcL13
            LAnswer(1, 4) = GcL14
            LAnswer(1, 5) = GcL15
            LAnswer(1, 6) = GcL16
            LAnswer(1, 7) = GcL17
            LAnswer(1, 8) = GcL18
            LAnswer(1, 9) = GcL19
            LAnswer(1, 10) = GcL20

            タイム表示()

            'タイトル
            GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"
            '目標時間
            GcLabel.Text = "もくひょうタイム" & .ENS_Mcnt & "秒"
            'スタートボタンにフォーカス
            GcButtonStartB.Select()
        End With
    End Sub
    Private Sub タイム表示()
        Dim wSql As String
        Dim cn1 As OleDb.OleDbCommand
        Dim rs As OleDb.OleDbDataReader
        Dim wTime(4) As Integer

        'DB操作（開く）
        Connect_Data()

        GcButtonPlayback.Tag = ""
        GcButtonPlayback.Enabled = False
        wSql = ""
        wSql = wSql & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' Each subquery falls back through ISNULL (to 0 or an empty string) when the user has no
        ' progress row, so the one master row is still returned.
        wSql = wSql & " 		        ISNULL((SELECT    	SUD_Time"
        wSql = wSql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        wSql = wSql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        wSql = wSql & " 					                AND SUD_Hid = ?"
        wSql = wSql & " 					                AND SUD_Sid = ?"
        wSql = wSql & " 			                        AND SUD_Uid = ?"
        wSql = wSql & "                       ), 0) AS E_BTime,"
        wSql = wSql & " 		        ISNULL((SELECT    	SUD_Data"
        wSql = wSql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        wSql = wSql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        wSql = wSql & " 					                AND SUD_Hid = ?"
        wSql = wSql & " 					                AND SUD_Sid = ?"
        wSql = wSql & " 			                        AND SUD_Uid = ?"
        wSql = wSql & "                       ), '') AS E_Data"
        wSql = wSql & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        wSql = wSql & " WHERE         SUT_Kbn = " & gMkbn

        ' OleDb binds ? placeholders by position, not by name, so these six values must stay in
        ' the order the placeholders appear: two sets of Hid, Sid and Uid.
        cn1 = New OleDb.OleDbCommand(wSql, Database.DbConnection)
        cn1.Parameters.AddWithValue("@Hid1", gHId)
        cn1.Parameters.AddWithValue("@Sid1", gSId)
        cn1.Parameters.AddWithValue("@Uid1", gUId)
        cn1.Parameters.AddWithValue("@Hid2", gHId)
        cn1.Parameters.AddWithValue("@Sid2", gSId)
        cn1.Parameters.AddWithValue("@Uid2", gUId)
        Try
            rs = cn1.ExecuteReader()

            If rs.Read Then
                ' Tags keep the raw values for the numeric comparisons in ベストチェック, while Text
                ' shows them with the seconds suffix.
                GcLTime1.Tag = rs("SUT_Time1")
                GcLTime2.Tag = rs("SUT_Time2")
                GcLTime3.Tag = rs("SUT_Time3")
                GcLBTime.Tag = rs("E_BTime")
                GcLTime1.Text = rs("SUT_Time1") & "秒"
                GcLTime2.Text = rs("SUT_Time2") & "秒"
                GcLTime3.Text = rs("SUT_Time3") & "秒"
                GcLBTime.Text = rs("E_BTime") & "秒"
                GcButtonPlayback.Tag = rs("E_Data")
                ' Replay is offered only when a best record has saved problem data.
                If Len(GcButtonPlayback.Tag) <> 0 Then
                    GcButtonPlayback.Enabled = True
                End If
                gBTime = rs("E_BTime")
            Else
                GcLTime1.Tag = 0
                GcLTime2.Tag = 0
                GcLTime3.Tag = 0
                GcLBTime.Tag = 0
                GcLTime1.Text = "0.00秒"
                GcLTime2.Text = "0.00秒"
                GcLTime3.Text = "0.00秒"
                GcLBTime.Text = "0.00秒"
            End If

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' The catch does not rethrow, so the connection is closed and ベストチェック runs even after a
        ' query error.
        Call Close_Data()
        ベストチェック()
        Me.Refresh()
    End Sub

    Private Sub ベストチェック()
        ' The three checks run in order and the last one met wins, so gOkbn(1) ends up as the
        ' highest level whose time is at least the best time. For times 60, 50 and 40 with a best
        ' of 45, the result is 2.
        gOkbn(1) = 0
        ' A best time of 0 means no record exists, so no level mark is shown.
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) > CDec(GcLTime1.Tag) Then
            Else
                GcLC1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) > CDec(GcLTime2.Tag) Then
            Else
                GcLC2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) > CDec(GcLTime3.Tag) Then
            Else
                GcLC3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()
    End Sub
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        開始処理(True)
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        開始処理(False)
    End Sub


    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        'log End
        If gLOG_Data.Length <> 0 Then
            gLOG_Akbn = 2
            gLOG_Atime = 0
            Log_Update()
        End If

        PlaySound(My.Resources.sousa)
        f演習コンテンツ.Show()
        Me.Close()
    End Sub

    Private Sub 開始処理(wKbn As Boolean)
        Dim wCnt As Integer

        GcNum.Select()
        GcButtonAgainB.Visible = False
        GcButtonStartB.Visible = False
        GcButtonPlayback.Enabled = False
        GcButtonRecord.Enabled = False

        'log Start
        gLOG_Akbn = 0
        gLOG_Atime = 0
        gLOG_Data = ""
        Log_Insert()

        GcLTime.Text = "0.00秒"
        For wCnt = 1 To 10
            _textValues(wCnt).Text = ""
        Next
        _labelValues(1).Text = ""

        For wCnt = 1 To 1
            For LwCnt As Integer = 1 To 10
                LAnswer(wCnt, LwCnt).Text = ""
                LAnswer(wCnt, LwCnt).BackColor = Color.White
                LAnswer(wCnt, LwCnt).Image = Nothing
            Next
        Next
        Me.Refresh()

        PlaySound(My.Resources.countdown)
        ' The earlier Refresh paints the cleared grid before this blocking pause, which matches
        ' the countdown sound.
        Threading.Thread.Sleep(3250)

        If wKbn = True Then
            ' GetwSu is called once for the ten top values and again for the left value, and only
            ' _numbers(1) of the second result is used.
            GetwSu()
            For wCnt = 1 To 10
                _textValues(wCnt).Text = _numbers(wCnt)
            Next
            GetwSu()
            For wCnt = 1 To 1
                _labelValues(wCnt).Text = _numbers(wCnt)
            Next
            MonSave()
        Else
            Dim sAnswerSet() As String

            ' Replay needs at least 20 comma-separated fields. Fields 1 to 10 fill the top cells
            ' and fields 11 to 20 go to _labelValues(1) through (10).
            sAnswerSet = CStr(GcButtonPlayback.Tag).Split(New [Char]() {","c})
            wCnt = 0
            Do
                Dim No As Integer = wCnt + 1
                If No <= 10 Then
                    _textValues(No).Text = sAnswerSet(wCnt)
                Else
                    No = No - 10
                    _labelValues(No).Text = sAnswerSet(wCnt)
                End If
                wCnt = wCnt + 1
            Loop Until wCnt > 19
        End If


        For wCnt = 1 To 1
            For LwCnt As Integer = 1 To 10
                ' The expected answer is top plus left; for example, a top value of 7 with a left
                ' value of 5 stores 12 in the Tag.
                LAnswer(wCnt, LwCnt).Tag = CInt(_textValues(LwCnt).Text) + CInt(_labelValues(wCnt).Text)
            Next
        Next

        GcLW.Visible = False
        GcLM1.Visible = False
        GcLM2.Visible = False
        GcLM3.Visible = False
        GcLM4.Visible = False
        PicOu1.Visible = False
        PicOu2.Visible = False
        PicOu3.Visible = False
        GcLC1.Visible = False
        GcLC2.Visible = False
        GcLC3.Visible = False
        GcLTime1.Visible = False
        GcLTime2.Visible = False
        GcLTime3.Visible = False
        GcLBTime.Visible = False
        GcLline1.Visible = False
        GcLline2.Visible = False
        GcLline3.Visible = False
        GcLline4.Visible = False


        GcNum.Visible = True
        GcNum.Value = 0
        GcButtonCalculator.Visible = True
        GcButtonDecide.Visible = True

        GcNum.Select()

        gCalculatorFlg = True
        電卓表示処理(True)
        Me.Refresh()

        ' _mistakeCount serves as the 1-based number of the current answer cell; InputData and
        ' InputColor turn it into a row and column.
        _mistakeCount = 1
        InputColor(_mistakeCount, True)
        InputData(_mistakeCount)
        ' The timer and stopwatch start only after the grid, input box and calculator are ready,
        ' so setup time is not counted.
        Timer1.Enabled = True
        _stopwatch.Reset()
        _stopwatch.Start()
    End Sub
    Private Sub GcNum_KeyUp(sender As Object, e As KeyEventArgs) Handles GcNum.KeyUp
        ' Key-up fires after GcNum has taken the key, so the cell shows the value as typed.
        InputData(_mistakeCount)
    End Sub
    Private Sub GcNum_KeyDown(sender As Object, e As KeyEventArgs) Handles GcNum.KeyDown
        If e.KeyCode = Keys.Enter Then
            チェック処理(_mistakeCount)
        End If
    End Sub
    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        ' Focus goes back to GcNum so typing can continue after clicking the button.
        GcNum.Select()
        チェック処理(_mistakeCount)
    End Sub
    Private Sub InputData(wCnt As Integer)
        ' A cell number of 0 means there is no current cell, and nothing is written.
        If wCnt = 0 Then
            Exit Sub
        End If

        Dim i As Integer
        Dim j As Integer

        ' With ten cells per row, the number is offset by 10 so that cell 1 falls in row 1. For
        ' example, 3 becomes 13, giving i=1 and j=3, while 10 becomes 20, giving i=2 and j=0,
        ' which is moved to i=1 and j=10.
        wCnt = wCnt + 10
        i = Fix(wCnt / 10)
        j = wCnt - (i * 10)
        If j = 0 Then
            i = i - 1
            j = 10
        End If

        LAnswer(i, j).Text = GcNum.Value
    End Sub
    Private Sub InputColor(wCnt As Integer, Kbn As Boolean)
        If wCnt = 0 Then
            Exit Sub
        End If
        Dim i As Integer
        Dim j As Integer

        wCnt = wCnt + 10
        i = Fix(wCnt / 10)
        j = wCnt - (i * 10)
        If j = 0 Then
            i = i - 1
            j = 10
        End If
        ' Yellow marks the cell being answered; white clears that mark.
        If Kbn = True Then
            LAnswer(i, j).BackColor = Color.Yellow
        Else
            LAnswer(i, j).BackColor = Color.White
        End If
    End Sub

End Class
