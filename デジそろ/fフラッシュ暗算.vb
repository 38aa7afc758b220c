''' <summary>
''' Runs a flash mental-arithmetic drill: it loads the level's minimum, maximum, number count and
''' speed from a database table picked by gGakuKbn, generates random numbers, flashes them one by
''' one, then checks the typed answer against their sum. Screen state is held in Gkbn, and every
''' button sets it before calling 表示処理, which shows and hides controls for that state; states 2 and
''' 5 chain straight into 3 and 6 by calling 表示処理 again. Each answer appends "1" or "0" to
''' gMeterStr, and five "1"s lead to state 7, where the crown tier depends on how many tries it
''' took. Layout depends on call order: iniResize must first record every control's design-time
''' geometry in alData, in the same order as the array `all`. Only then can Set_Resize and
''' SetLocation scale those saved values to the current form size.
''' </summary>
Public Class fフラッシュ暗算
    ''' <summary>
    ''' Snapshot of one control's design-time geometry, font and visibility; the first entry of
    ''' alData uses only inSizet, for the form itself.
    ''' </summary>
    Private Structure ControlLayout
        Dim inPoint As Drawing.Point
        Dim inSizet As Drawing.Size
        Dim inFont As Drawing.Font
        Dim inVisible As Boolean
    End Structure

    '画面遷移
    Dim all() As Control  '全てのコントロール配列
    ''' <summary>
    ''' Index into alData that runs one ahead of the position in `all`, because alData(0) is the
    ''' form: the loops increment it before reading, so the first control pairs with alData(1). This
    ''' pairing holds only while `all` keeps the order and count it had in iniResize.
    ''' </summary>
    Dim inCnt As Integer  '配列アクセスカウンタ（0からスタート）
    ''' <summary>
    ''' Screen state read by 表示処理: 1 ready, 2 flash a new problem, 3 answer entry, 4 judge, 5
    ''' demonstrate on the soroban picture, 6 after the demonstration, 7 level cleared.
    ''' </summary>
    Dim Gkbn As Integer  '画面区分
    'リサイズ調整
    Dim wRitu As Double
    ''' <summary>
    ''' Horizontal gap from GcNum to GcNumAnswer in scaled pixels; SetLocation(1) adds it to move
    ''' the answer-area controls right.
    ''' </summary>
    Dim wX As Double
    ''' <summary>
    ''' Vertical gap in scaled pixels that SetLocation(1) subtracts to lift the answer-area
    ''' controls.
    ''' </summary>
    Dim wY As Double
    '
    Dim alData As ArrayList
    '
    Dim alMondai As ArrayList
    ''' <summary>
    ''' One flashed number; alMondai holds these in the order they are shown, so a replay shows the
    ''' same sequence.
    ''' </summary>
    Private Structure Problem
        Dim mondai As Decimal
    End Structure
    ''' <summary>
    ''' Sum of every number in the current problem; state 4 compares the input with it and state 5
    ''' displays it.
    ''' </summary>
    Dim wkAnswer As Decimal

    ''' <summary>
    ''' Cleared before each wait in B問題処理, which keeps pumping messages until it becomes True.
    ''' </summary>
    Dim EndStreamFlg As Boolean

    ''' <summary>
    ''' Records every control's design-time position, size, font and visibility, then hides the
    ''' control; Set_Resize later restores visibility from the saved flag. Load calls this before
    ''' maximizing, so the values saved are the unscaled ones.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me) 'まずフォーム上の全てのコントロールを配列化
        alData = New ArrayList()
        inCnt = 0

        '①FORM用の情報
        Dim w_formData As ControlLayout
        ' Entry 0 holds only the form's design size; Set_Resize and SetLocation use it to center
        ' the scaled layout.
        w_formData.inSizet = New System.Drawing.Size(Me.Size.Width, Me.Size.Height)
        alData.Add(w_formData)

        'データだけ登録
        '②Control群
        For Each c As Control In all
            ' Console trace of each control's name and design X position.
            Console.WriteLine(c.Name & CStr(c.Location.X))
            inCnt = inCnt + 1
            Dim a_data As ControlLayout
            a_data.inPoint = New System.Drawing.Point(c.Location.X, c.Location.Y)
            a_data.inSizet = New System.Drawing.Size(c.Size.Width, c.Size.Height)
            ' A separate copy of the name, size and style is kept, so every rescale starts from
            ' the design size and does not compound earlier scaling.
            a_data.inFont = New System.Drawing.Font(c.Font.Name, c.Font.Size, c.Font.Style)
            a_data.inVisible = c.Visible
            c.Visible = False
            alData.Add(a_data)
        Next
        w_formData = alData(0)
    End Sub
    ''' <summary>
    ''' Depth-first walk: each control is added before its own children, e.g. a panel P holding
    ''' button B yields P, B, then P's later siblings. The resizing loops depend on this order
    ''' staying stable.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim arr As New ArrayList()
        Dim item As Control
        For Each item In top.Controls
            '再帰的に別レベルのコントロールも取得
            arr.Add(item)
            arr.AddRange(GetAllControls(item))
        Next
        ' ToArray with the element type produces a real Control() array, so DirectCast succeeds.
        Return DirectCast(arr.ToArray(GetType(Control)), Control())
    End Function


    ''' <summary>
    ''' The scale is the smaller of width/960 and height/540, and the unused space on the other axis
    ''' is split evenly on both sides. For example, on a 1920×1200 form wRitu is 2 and wRitu2 is
    ''' about 2.22, so wRitu stays 2 and, for a 540-high design, wStartY = (1200 − 1080) / 2 = 60.
    ''' </summary>
    Private Sub Set_Resize()
        inCnt = 0
        Dim w_formData As ControlLayout
        w_formData = alData(inCnt)
        Dim cMEM As ControlLayout
        wRitu = Me.Size.Width / 960
        Dim wRitu2 As Double = Me.Size.Height / 540
        Dim wStartX As Double = 0
        Dim wStartY As Double = 0
        If wRitu > wRitu2 Then
            wRitu = wRitu2
            wStartX = (Me.Size.Width - w_formData.inSizet.Width * wRitu) / 2
        Else
            wStartY = (Me.Size.Height - w_formData.inSizet.Height * wRitu) / 2
        End If

        For Each c As Control In all
            inCnt = inCnt + 1
            cMEM = alData(inCnt)
            ' The Double results are converted to whole pixels when passed to Point; for example,
            ' a saved X of 100 at wRitu 2 with wStartX 0 gives 200.
            c.Location = New Point((cMEM.inPoint.X * wRitu) + wStartX, (cMEM.inPoint.Y * wRitu) + wStartY)
            c.Size = New Size(cMEM.inSizet.Width * wRitu, cMEM.inSizet.Height * wRitu)
            ' The saved size times wRitu is used as a pixel size; a saved 12 at wRitu 2 becomes 24
            ' pixels.
            c.Font = New System.Drawing.Font(cMEM.inFont.Name, cMEM.inFont.Size * wRitu, cMEM.inFont.Style, System.Drawing.GraphicsUnit.Pixel)
            c.Visible = cMEM.inVisible
        Next
        '
        wX = GcNumAnswer.Location.X - GcNum.Location.X
        ' The offsets are measured from the freshly scaled positions, so SetLocation(1) shifts by
        ' amounts matching the current scale; wY keeps only the later assignment, GcNum's Y minus
        ' GcLabelMonS's Y.
        wY = GcButtonDecideB.Location.Y - GcNum.Location.Y
        wY = GcNum.Location.Y - GcLabelMonS.Location.Y
    End Sub

    ''' <summary>
    ''' Order matters: capture the design layout, maximize, scale to the new size, show the ready
    ''' screen, then read the level parameters used by the first problem.
    ''' </summary>
    Private Sub fフラッシュ暗算_Load(sender As Object, e As EventArgs) Handles Me.Load
        iniResize() 'リサイズコントロール初期化処理
        WindowState = FormWindowState.Maximized
        Set_Resize()
        Gkbn = 1
        表示処理()
        問題情報取得()
        GcLabelMaru.Image = mSoroban.Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = mSoroban.Get_Marubatu(GcLabelMaru, 2)
        ' wEndFlg stops the flash loop and states 3 and 6; clearing it here keeps a value left by
        ' an earlier session from ending this one at once.
        wEndFlg = False
        ' Shows GcLabelDebug, which 問題作成 fills with the correct answer, only for one specific gSId
        ' and gUId pair.
        If gSId = "CYRIBEX" And gUId = "0" Then
            GcLabelDebug.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Starting moves to state 2, which builds and flashes a new problem.
    ''' </summary>
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 2
        表示処理()
    End Sub

    ''' <summary>
    ''' Deciding moves to state 4, the judgement.
    ''' </summary>
    Private Sub GcButtonDecideB_Click(sender As Object, e As EventArgs) Handles GcButtonDecideB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 4
        表示処理()
    End Sub

    Private Sub GcNum_KeyDown(sender As Object, e As KeyEventArgs) Handles GcNum.KeyDown
        ' Enter judges only while GcNum is editable; states 4, 5 and 6 set it read-only, so a
        ' second Enter cannot judge the same answer twice.
        If e.KeyCode = Keys.Enter And GcNum.ReadOnly = False Then
            PlaySound(My.Resources.sousa)
            Gkbn = 4
            表示処理()
        End If
    End Sub

    ''' <summary>
    ''' A new problem is built in state 2; the meter string keeps its earlier results.
    ''' </summary>
    Private Sub GcButtonneNextQ_Click(sender As Object, e As EventArgs) Handles GcButtonneNextQ.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 2
        表示処理()
    End Sub

    ''' <summary>
    ''' State 5 replays the current problem on the soroban picture.
    ''' </summary>
    Private Sub GcButtonModel_Click(sender As Object, e As EventArgs) Handles GcButtonModel.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 5
        表示処理()
    End Sub
    ''' <summary>
    ''' Also goes to state 5; alMondai is unchanged, so the same numbers are demonstrated again.
    ''' </summary>
    Private Sub GcButtonAgainL_Click(sender As Object, e As EventArgs) Handles GcButtonAgainL.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 5
        表示処理()
    End Sub
    ''' <summary>
    ''' State 7 shows the cleared-level screen and the crown.
    ''' </summary>
    Private Sub GcButtonGrade_Click(sender As Object, e As EventArgs) Handles GcButtonGrade.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 7
        表示処理()
    End Sub

    ''' <summary>
    ''' Back to state 1, which resets gMeterStr to "-", so the level count restarts.
    ''' </summary>
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 1
        表示処理()
    End Sub

    ''' <summary>
    ''' Shows fそろばんLv, then closes this form.
    ''' </summary>
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        PlaySound(My.Resources.sousa)
        fそろばんLv.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills gMonMin, gMonMax, gMonKuti and gMonSpeed for level gMonLv from the master table chosen
    ''' by gGakuKbn (1, 2 or 3).
    ''' </summary>
    Private Sub 問題情報取得()
        Dim mSQL As String
        Dim myCmd As OleDb.OleDbCommand
        Dim myReader As OleDb.OleDbDataReader
        Connect_Data()
        ' Reset to 0 first, so that when no row matches the values stay 0; with gMonKuti = 0 no
        ' number is generated and the answer is 0.
        gMonMin = 0
        gMonMax = 0
        gMonKuti = 0
        gMonSpeed = 0
        Select Case gGakuKbn
            Case 1 '読上算
                mSQL = ""
                mSQL = mSQL & " SELECT		YZA_Min AS Min, YZA_Max AS Max, YZA_Kuti AS Kuti, YZA_Speed  AS Speed"
                mSQL = mSQL & " FROM   		[読上算ﾏｽﾀｰ]"
                mSQL = mSQL & " WHERE      	YZA_Cd = ?"
            Case 2 '読上暗算
                mSQL = ""
                mSQL = mSQL & " SELECT		YAN_Min AS Min, YAN_Max AS Max, YAN_Kuti AS Kuti, YAN_Speed  AS Speed"
                mSQL = mSQL & " FROM   		[読上暗算ﾏｽﾀｰ]"
                mSQL = mSQL & " WHERE      	YAN_Cd = ?"
            Case 3 'フラッシュ暗算
                mSQL = ""
                ' Only this kind multiplies its speed by 1000 in the query, e.g. 0.5 becomes 500,
                ' which is the millisecond count that Thread.Sleep takes in 問題処理.
                mSQL = mSQL & " Select        FAN_Min AS Min, FAN_Max AS Max, FAN_Kuti AS Kuti, FAN_Speed * 1000 AS Speed"
                mSQL = mSQL & " FROM          [ﾌﾗｯｼｭ暗算ﾏｽﾀｰ]"
                mSQL = mSQL & " WHERE         FAN_Cd = ?"
        End Select
        myCmd = New OleDb.OleDbCommand(mSQL, DbConnection)
        ' OleDb binds parameters by position, so the name "?" is not used for matching; gMonLv
        ' fills the single placeholder.
        myCmd.Parameters.AddWithValue("?", gMonLv)
        Try
            myReader = myCmd.ExecuteReader()
            'データ取得
            Do While (myReader.Read())
                gMonMin = CDec(myReader("Min"))
                gMonMax = CDec(myReader("Max"))
                gMonKuti = CDec(myReader("Kuti"))
                gMonSpeed = CDec(myReader("Speed"))
            Loop
        Catch ex As Exception
            ' The error is only shown; the globals keep whatever was read so far, and Close_Data
            ' below still runs.
            MessageBox.Show(ex.Message)
        End Try
        Close_Data()
    End Sub


    '画面表示処理
    Private Sub 表示処理()
        ' Correct answers still needed to reach five, e.g. "0110" gives 5 − 2 = 3.
        Dim MAXMeter As Integer = 5 - CountChar(gMeterStr, "1"c)
        Select Case Gkbn
            Case 1
                Lname.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                '
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, vbWide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, True, True)
                OB_EV_Set(GcLabelMonB, False, False)
                OB_EV_Set(GcLabelMonS, False, False)

                OB_EV_Set(GcNum, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, False, False)
                OB_EV_Set(GcButtonEnd, True, True)

                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)

                OB_EV_Set(GcLabelMeter, True, True)
                ' "-" marks a fresh level; state 2 turns it into "" before the first answer, so
                ' the marker never counts as a try.
                gMeterStr = "-"
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, False, False)
                GcButtonStartB.Focus()
                ' Returns the answer-area controls to their scaled home positions after a
                ' demonstration may have moved them.
                SetLocation(0)
            Case 2
                ' The cursor stays hidden for the whole synchronous flash; state 3 shows it again.
                Cursor.Hide()
                OB_EV_Set(GcLabelMonB, True, True)
                OB_EV_Set(GcLabelMonS, False, False)
                SetLocation(0)
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, vbWide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)

                ' Clears the previous answer before the new problem is flashed.
                GcNum.Value = 0
                OB_EV_Set(GcNum, False, True)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, True)
                gCalculatorFlg = True
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, True)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, False, False)
                OB_EV_Set(GcButtonEnd, False, False)

                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)

                If gMeterStr = "-" Then
                    gMeterStr = ""
                End If
                OB_EV_Set(GcLabelMeter, True, True)
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, False, False)
                問題作成()
                問題処理(False)
                ' 問題処理 blocks the UI thread until every number has been shown, so this chained
                ' call enters state 3 only after the flash ends or is aborted.
                Gkbn = 3
                表示処理()
            Case 3
                Cursor.Show()
                ' The form has closed if H was confirmed during the flash: nothing more to show.
                If wEndFlg Then Exit Sub
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, vbWide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcLabelMonB, False, False)
                OB_EV_Set(GcLabelMonS, False, False)

                ' The answer box becomes editable only in this state, which is what lets the Enter
                ' key in GcNum_KeyDown judge.
                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = False
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, True, True)
                電卓表示処理(True)
                OB_EV_Set(GcButtonDecideB, True, True)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, False, False)
                OB_EV_Set(GcButtonEnd, False, True)

                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)

                OB_EV_Set(GcLabelMeter, True, True)
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, False, False)
                GcNum.Focus()
            Case 4
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, vbWide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcLabelMonB, False, False)
                OB_EV_Set(GcLabelMonS, False, False)
                OB_EV_Set(GcNum, True, True)
                ' Locked before judging, so the answer cannot change after it is scored.
                GcNum.ReadOnly = True

                ' Exact Decimal comparison with the sum; for numbers 3, 7 and 5, only an input of
                ' 15 counts as correct.
                If GcNum.Value = wkAnswer Then
                    '正解
                    OB_EV_Set(GcLabelMaru, True, True)
                    OB_EV_Set(GcLabelBatu, False, False)
                    gMeterStr = gMeterStr & "1"
                    PlaySound(My.Resources.correct)
                    ' Result code for the log row written by Log_Insert at the end of this state:
                    ' 1 correct, 2 incorrect, with time 0.
                    gLOG_Akbn = 1
                    gLOG_Atime = 0
                Else
                    '不正解
                    OB_EV_Set(GcLabelMaru, False, False)
                    OB_EV_Set(GcLabelBatu, True, True)
                    gMeterStr = gMeterStr & "0"
                    PlaySound(My.Resources.incorrect)
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                End If
                OB_EV_Set(GcButtonCalculator, False, True)
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, True, True)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, False, False)
                OB_EV_Set(GcButtonEnd, True, True)

                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)

                OB_EV_Set(GcLabelMeter, True, True)
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, False, False)
                ' Exactly five "1"s in the meter string show the grade button instead of the
                ' next-question button.
                If CountChar(gMeterStr, "1"c) = 5 Then
                    OB_EV_Set(GcButtonGrade, True, True)
                    GcButtonGrade.Select()
                Else
                    OB_EV_Set(GcButtonneNextQ, True, True)
                    GcButtonneNextQ.Select()
                End If
                ' Repainted before Log_Insert, so the result is on screen before the log row is
                ' written.
                Me.Refresh()
                Log_Insert()
            Case 5
                ' Shifts the answer-area controls by wX and wY to make room for the soroban
                ' picture.
                SetLocation(1)
                OB_EV_Set(GcLabelMonB, False, False)
                OB_EV_Set(GcLabelMonS, True, True)

                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = True
                ' Disabled while the demonstration blocks; state 6 enables them again.
                GcButtonModel.Enabled = False
                GcButtonneNextQ.Enabled = False
                GcButtonAgainL.Enabled = False
                GcButtonGrade.Enabled = False
                OB_EV_Set(GcButtonEnd, False, True)

                OB_EV_Set(GcLabelAnswer, True, True)
                GcNumAnswer.Value = wkAnswer
                OB_EV_Set(GcNumAnswer, True, True)

                OB_EV_Set(GcLabelMeter, False, False)
                OB_EV_Set(PicMeter, False, False)
                OB_EV_Set(PicSoroban, True, True)
                お手本処理()
                gLOG_Akbn = 0
                gLOG_Atime = 0
                ' The log row written after the demonstration carries result code 0 and
                ' demonstration flag 1.
                gLOG_Ote = 1
                Log_Insert()
                ' お手本処理 has finished the whole replay before this chained call reaches state 6.
                Gkbn = 6
                表示処理()
            Case 6
                ' The form has closed if H was confirmed during the flash: nothing more to show.
                If wEndFlg Then Exit Sub
                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = True
                OB_EV_Set(GcButtonModel, False, False)
                ' Only Enabled is restored; GcButtonGrade stays visible only if state 4 showed it
                ' after the fifth correct answer.
                GcButtonneNextQ.Enabled = True
                OB_EV_Set(GcButtonAgainL, True, True)
                GcButtonGrade.Enabled = True
                OB_EV_Set(GcButtonEnd, True, True)

                OB_EV_Set(GcLabelMeter, False, False)
                OB_EV_Set(PicMeter, False, False)
                OB_EV_Set(PicSoroban, True, True)

                If CountChar(gMeterStr, "1"c) = 5 Then
                    GcButtonGrade.Select()
                Else
                    GcButtonneNextQ.Select()
                End If
            Case 7
                ' State 7 is reached only after five correct answers, so the meter length is at
                ' least 5.
                Lname.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                PlaySound(My.Resources.level_clear)
                '
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, vbWide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, vbWide) & "クリア"
                OB_EV_Set(GcLabelMsg, False, False)
                ' StrConv with vbWide turns the try count into full-width digits, e.g. 7 becomes
                ' "７".
                GcLabelMsg1.Text = StrConv(Len(gMeterStr), vbWide) & "もんちゅう　５もんせいかい！"
                ' Tier by total tries: up to 5 gives tier 1, up to 10 tier 2, up to 20 tier 3,
                ' otherwise 4. For example, "0111011" has length 7 and gets tier 2; gOkbn(1)
                ' stores the tier.
                If Len(gMeterStr) <= 5 Then
                    GcLabelMsg2.Text = "きん"
                    PicOu.Image = Get_Ou(PicOu, 1)
                    gOkbn(1) = 1
                Else
                    If Len(gMeterStr) <= 10 Then
                        GcLabelMsg2.Text = "ぎん"
                        PicOu.Image = Get_Ou(PicOu, 2)
                        gOkbn(1) = 2
                    Else
                        If Len(gMeterStr) <= 20 Then
                            GcLabelMsg2.Text = "どう"
                            PicOu.Image = Get_Ou(PicOu, 3)
                            gOkbn(1) = 3
                        Else
                            GcLabelMsg2.Text = "みどり"
                            PicOu.Image = Get_Ou(PicOu, 4)
                            gOkbn(1) = 4
                        End If
                    End If
                End If
                GcLabelMsg2.Text = GcLabelMsg2.Text & "のおうかんを　かくとくしました"

                GcLabelMsg3.Text = "ぜんもんせいかい　おめでとう！"
                ' Any try count above 5 means at least one wrong answer, so this message replaces
                ' the all-correct one.
                If Len(gMeterStr) > 5 Then
                    GcLabelMsg3.Text = "ぜんもんせいかいの　きんのおうかんをめざそう"
                End If
                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)
                OB_EV_Set(GcLabelMsg3, True, True)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcLabelMonB, False, False)
                OB_EV_Set(GcLabelMonS, False, False)
                OB_EV_Set(GcNum, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, False)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, True, True)
                OB_EV_Set(GcButtonEnd, True, True)

                OB_EV_Set(GcNumAnswer, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)

                OB_EV_Set(GcLabelMeter, True, True)
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, True, True)
                Me.Refresh()
                ' Set_進捗 runs after the repaint, once the crown and messages are on screen.
                Set_進捗()
                GcButtonAgainB.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Sets up the soroban picture for a running total of 0, then replays the current alMondai with
    ''' Kflg True. In that mode 問題処理 adds each number and redraws the picture.
    ''' </summary>
    Private Sub お手本処理()
        Me.Refresh()
        ご破算処理(PicSoroban)
        Call Set_gTama(0)
        ' gTamaB holds a copy of gTama taken before drawing; 問題処理 refreshes this same pair for
        ' each number.
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban(PicSoroban)
        PicSoroban.Visible = True
        問題処理(True)
    End Sub

    ''' <summary>
    ''' Visibility follows gCalculatorFlg and usability follows the argument, so the keypad can be
    ''' shown but not clickable, as in state 2.
    ''' </summary>
    Private Sub 電卓表示処理(ByVal wEnabled As Boolean)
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
        '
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
    ''' Builds a new problem: gMonKuti random numbers in alMondai, their sum in wkAnswer, and a
    ''' comma-separated copy in gLOG_Mon. For example, 12, 45 and 7 give "12,45,7" and an answer of
    ''' 64.
    ''' </summary>
    Private Sub 問題作成()
        Dim iCnt As Integer
        Dim wMondai As Decimal
        alMondai = New ArrayList()
        Dim w As Problem
        wMondai = 0
        wkAnswer = 0
        gLOG_Mon = ""
        For iCnt = 1 To gMonKuti
            ' Each call receives the previous number, which is 0 for the first one.
            wMondai = GetRandom(wMondai, gMonMin, gMonMax)
            wkAnswer = wkAnswer + wMondai
            If gLOG_Mon.Length = 0 Then
                gLOG_Mon = wMondai
            Else
                gLOG_Mon = gLOG_Mon & "," & wMondai
            End If
            w.mondai = wMondai
            alMondai.Add(w)
        Next
        ' Puts the answer into the debug label, visible only when Load enabled it.
        GcLabelDebug.Text = wkAnswer
    End Sub
    ''' <summary>
    ''' Flashes alMondai on the UI thread. Each number stays for gMonSpeed ms, or for the length of
    ''' the soroban animation when Kflg is True, followed by a blank gap of gMonSpeed ms. For
    ''' example, 5 numbers at 500 ms take about 5 seconds after the countdown.
    ''' </summary>
    Private Sub 問題処理(ByVal Kflg As Boolean)
        Me.Refresh()
        Dim iCnt As Integer
        Dim w As Problem
        Dim wTama As Decimal
        wTama = 0
        System.Threading.Thread.Sleep(250)
        ' The countdown is played only synchronously: a second play of a player already playing
        ' overlaps it under Mono.
        StopSound()
        player = New System.Media.SoundPlayer(My.Resources.countdown)
        player.PlaySync()
        For iCnt = 1 To gMonKuti
            ' Pumping messages lets a home-button confirmation run between numbers; it sets
            ' wEndFlg, and the loop then leaves at once.
            Application.DoEvents()
            If wEndFlg = True Then Exit Sub
            PlaySound(My.Resources.Pi)
            w = alMondai(iCnt - 1)
            GcLabelMonB.Text = w.mondai
            ' Painted immediately, because the thread sleeps next and could not otherwise repaint
            ' the label.
            GcLabelMonB.Refresh()
            GcLabelMonS.Text = w.mondai
            GcLabelMonS.Refresh()
            If Kflg Then
                そろばん処理(wTama, w.mondai, gMonSpeed, PicSoroban)
                wTama = wTama + w.mondai
                ' The copy is taken before Set_gTama, so gTamaB keeps the previous total while
                ' gTama gets the new one.
                gTamaB = gTama.Clone
                Set_gTama(wTama)
                PicSoroban.Image = Get_Soroban(PicSoroban)
            Else
                System.Threading.Thread.Sleep(gMonSpeed)
            End If
            GcLabelMonB.Text = ""
            GcLabelMonB.Refresh()

            GcLabelMonS.Text = ""
            GcLabelMonS.Refresh()
            System.Threading.Thread.Sleep(gMonSpeed)
        Next
    End Sub
    '以降サウンドの処理
    Private Sub B問題作成()
        ' Same generation as 問題作成, but gLOG_Mon and the debug label are left untouched.
        Dim iCnt As Integer
        Dim wMondai As Decimal
        alMondai = New ArrayList()
        Dim w As Problem
        wMondai = 0
        wkAnswer = 0
        '問題作成処理（暗算は1桁も必要）
        For iCnt = 1 To gMonKuti
            wMondai = GetRandom(wMondai, gMonMin, gMonMax)
            wkAnswer = wkAnswer + wMondai
            w.mondai = wMondai
            alMondai.Add(w)
        Next
    End Sub
    '
    ' <ｻｳﾝﾄﾞｽﾄﾘｰﾑ用
    '-----------------------------------------------------------------------------
    Private Sub B問題処理(ByVal Kflg As Boolean)
        ' Waits for EndStreamFlg once before starting, then again after each number. The text for
        ' every number except the last ends in "円なり", and the last ends in "円では"; for 12, 45 and 7
        ' the texts are "12円なり", "45円なり" and "7円では".
        Dim iCnt As Integer
        Dim w As Problem
        Dim wStr As String
        Dim wTama As Decimal
        wTama = 0
        EndStreamFlg = False
        Do While Not EndStreamFlg
            Application.DoEvents()
            If EndStreamFlg = True Then
                Exit Do 'サウンドストリームの起動完了を待つ
            End If
        Loop
        For iCnt = 1 To gMonKuti
            Application.DoEvents()
            w = alMondai(iCnt - 1)
            EndStreamFlg = False
            If iCnt < gMonKuti Then
                wStr = w.mondai & "円なり"
            Else
                wStr = w.mondai & "円では"
            End If
            If Kflg Then
                そろばん処理(wTama, w.mondai, gMonSpeed, PicSoroban)
                wTama = wTama + w.mondai
                gTamaB = gTama.Clone
                Set_gTama(wTama)
                PicSoroban.Image = Get_Soroban(PicSoroban)
            End If
            Do While Not EndStreamFlg
                Application.DoEvents()
                If EndStreamFlg = True Then
                    Exit Do 'サウンドストリームの起動完了を待つ
                End If
            Loop
        Next
    End Sub
    Private Sub GcButtonCalculator_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)
        ' Each click flips the flag, showing or hiding the keypad, which stays enabled because
        ' True is passed.
        If gCalculatorFlg = True Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        電卓表示処理(True)
        ' Focus goes back to GcNum, so later keypad input lands in the answer box.
        GcNum.Select()

    End Sub

    Private Sub GcButtonCalculatorDel_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        ' Delete clears the whole answer, not one digit.
        GcNum.Value = 0
        GcNum.Select()
    End Sub

    Private Sub GcButtonCalculatorMminus_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        ' GcNum must have focus first, because SendKeys sends to whichever control has focus;
        ' SendWait returns only after the key has been processed.
        GcNum.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(sender As Object, e As EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        ' The digit is converted to the key text "0" before sending; the buttons for 1 to 9 work
        ' the same way.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(sender As Object, e As EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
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
    Private Sub GcLabelMsg_Click(sender As Object, e As EventArgs) Handles GcLabelMsg.Click

    End Sub

    ''' <summary>
    ''' Uses the same scale and centering as Set_Resize but moves only the controls named below. Kbn
    ''' 0 puts them at their scaled home positions; any other value shifts them right by wX and up
    ''' by wY. For example, GcNum saved at (100, 300) with wRitu 2, wStartY 60, wX 400 and wY 120
    ''' goes to (200, 660) or to (600, 540).
    ''' </summary>
    Private Sub SetLocation(ByVal Kbn As Integer)
        inCnt = 0
        Dim w_formData As ControlLayout
        w_formData = alData(inCnt)
        Dim cMEM As ControlLayout
        wRitu = Me.Size.Width / 960
        Dim wRitu2 As Double = Me.Size.Height / 540
        Dim wStartX As Double = 0
        Dim wStartY As Double = 0
        If wRitu > wRitu2 Then
            wRitu = wRitu2
            wStartX = (Me.Size.Width - w_formData.inSizet.Width * wRitu) / 2
        Else
            wStartY = (Me.Size.Height - w_formData.inSizet.Height * wRitu) / 2
        End If
        For Each c As Control In all
            inCnt = inCnt + 1
            cMEM = alData(inCnt)
            ' Controls are matched by their Name, so renaming one removes it from this
            ' repositioning.
            Select Case c.Name
                Case "GcNum", "GcLabelBatu", "GcLabelMaru", "GcButtonModel", "GcButtonneNextQ", "GcButtonAgainL", "GcButtonGrade", _
                     "GcButtonCalculator", "GcButtonCalculatorDel", "GcButtonCalculatorMminus", "GcButtonCalculatorPoint", _
                     "GcButtonCalculator0", "GcButtonCalculator1", "GcButtonCalculator2", "GcButtonCalculator3", "GcButtonCalculator4", "GcButtonCalculator5", "GcButtonCalculator6", "GcButtonCalculator7", "GcButtonCalculator8", "GcButtonCalculator9"
                    If Kbn = 0 Then
                        c.Location = New Point((cMEM.inPoint.X * wRitu) + wStartX, (cMEM.inPoint.Y * wRitu) + wStartY)
                    Else
                        c.Location = New Point((cMEM.inPoint.X * wRitu) + wStartX + wX, (cMEM.inPoint.Y * wRitu) + wStartY - wY)
                    End If
                Case "GcLabelMsg"
                    If Kbn = 0 Then
                        c.Location = New Point((cMEM.inPoint.X * wRitu) + wStartX, (cMEM.inPoint.Y * wRitu) + wStartY)
                    Else
                        ' The message label only moves up, by wY less 4 scaled pixels, and never
                        ' sideways.
                        c.Location = New Point((cMEM.inPoint.X * wRitu) + wStartX, (cMEM.inPoint.Y * wRitu) + wStartY - wY + (4 * wRitu))
                    End If
            End Select
        Next
    End Sub

    Private Sub GcLabelMeter_Click(sender As Object, e As EventArgs) Handles GcLabelMeter.Click

    End Sub

    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

    Private Sub GcLabelMonB_Click(sender As Object, e As EventArgs) Handles GcLabelMonB.Click

    End Sub

    Private Sub GcShapeHome_Click(sender As Object, e As EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        ' The dialog is modal; its choice comes back in gMsgFlg.
        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
                'No Action

            Case 1
                'Yesが選択された場合、終了
                wEndFlg = True
                fそろばんメニュー.Show()
                Me.Close()
        End Select

    End Sub
End Class
