''' <summary>
''' Runs one level of a spoken abacus drill. The DTtts1 speech component reads a list of numbers
''' aloud, the learner types their total, and the screen counts attempts until five answers are
''' correct, then awards a crown. Load records each control's design layout and rescales it to the
''' maximized window, and 問題情報取得 loads the level's range, count and speed from the database into
''' shared globals. The stage buttons set Gkbn and call 表示処理, which rebuilds the screen for that
''' stage; stages 2 and 5 read the problem synchronously by pumping Application.DoEvents until the
''' EndStream event sets EndStreamFlg. gMeterStr gains one character per judged answer and drives
''' both the meter image and the final crown, while wEndFlg lets the Home dialog cut a reading
''' short.
''' </summary>
Public Class f読上算
    Private Structure SorobanMovData
        Dim StepIndex As Integer
        Dim StepOffset As Integer
        Dim BaseSum As Decimal
        Dim Sum As Decimal
        Dim inwaits As Integer
        Dim Gcd As Integer
        Dim MoveKind As Integer
    End Structure

    Private Structure ResizeState
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean
    End Structure

    ''' <summary>
    ''' Holds the form's controls in GetAllControls order. alData is indexed in step with it, so
    ''' entry i + 1 of alData belongs to all(i).
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' Cursor into alData: it is reset to 0 (the form's own entry) and advanced once per control in
    ''' all, which keeps each snapshot paired with its control.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' Stages 5 to 7 are also used: 5 starts the demonstration with the abacus, 6 follows the
    ''' demonstration, and 7 shows the crown once the level is cleared.
    ''' </summary>
    Dim Gkbn As Integer        ' 処理区分    1-初期処理 2-メニュー表示 3-音成メイン処理 4-解答処理

    ''' <summary>
    ''' Scale from the design layout to the window: the smaller of width/960 and height/540, so the
    ''' whole layout fits both ways.
    ''' </summary>
    Dim wRitu As Double
    ''' <summary>
    ''' wX and wY are pixel offsets measured on the scaled layout in Set_Resize and applied by
    ''' SetLocation(1).
    ''' </summary>
    Dim wX As Double
    Dim wY As Double
    ''' <summary>
    ''' ResizeState snapshots. Entry 0 holds only the form's design size, and entries 1 onward hold
    ''' one per control, in the order of all.
    ''' </summary>
    Dim alData As ArrayList

    ''' <summary>
    ''' One number to be read aloud. alMondai holds gMonKuti of them in reading order.
    ''' </summary>
    Private Structure Problem
        Dim mondai As Decimal
    End Structure
    Dim alMondai As ArrayList

    ''' <summary>
    ''' Sum of the current problem's numbers. 問題作成 sets it, stage 4 compares GcNum against it, and
    ''' stage 5 shows it as the model answer.
    ''' </summary>
    Dim wkAnswer As Decimal

    ''' <summary>
    ''' Snapshots the design layout. Load calls it before maximizing the window; otherwise the
    ''' recorded sizes would already be the maximized ones and Set_Resize would scale them a second
    ''' time. Each control is hidden as it is recorded, so nothing is drawn at design positions
    ''' until Set_Resize restores the saved visibility.
    ''' </summary>
    Private Sub iniResize()
        Dim k As ResizeState

        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0
        ' Only the size of entry 0 is filled in; its other fields keep their default values.
        k.inSizet.Width = Me.Size.Width
        k.inSizet.Height = Me.Size.Height
        alData.Add(k)
        ' k is reused, but every field is overwritten on each pass, so no value carries over from
        ' one control to the next.
        For Each o As Control In all
            Console.WriteLine(o.Name & o.Location.X)
            inCnt += 1

            k.inPoint.X = o.Location.X
            k.inPoint.Y = o.Location.Y
            k.inSizet.Width = o.Size.Width
            k.inSizet.Height = o.Size.Height
            ' The font name, numeric size and style are kept. Set_Resize reapplies that number as
            ' pixels times wRitu.
            k.inFont = New Font(o.Font.Name, o.Font.Size, o.Font.Style)
            k.inVisible = o.Visible
            ' Set_Resize brings back the Visible value recorded just above.
            o.Visible = False
            alData.Add(k)
        Next
        k = alData(0)

    End Sub

    ''' <summary>
    ''' Walks depth first, adding each child and then its descendants; a panel P holding buttons A
    ''' and B yields P, A, B. A control without children gives an empty array.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim list As New ArrayList
        For Each c As Control In top.Controls
            list.Add(c)
            list.AddRange(GetAllControls(c))
        Next
        Return DirectCast(list.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Scales every control from its snapshot. For example, a window maximized to 1920x1200 with a
    ''' 960x540 design gives baseW 2 and baseH about 2.22. wRitu is then 2, and wY0 = (1200 -
    ''' 540*2)/2 = 60 centres the layout vertically. The centring offset uses the design size stored
    ''' in alData(0).
    ''' </summary>
    Private Sub Set_Resize()

        Dim k As ResizeState
        Dim baseW As Double
        Dim baseH As Double
        Dim wX0 As Double
        Dim wY0 As Double


        inCnt = 0
        k = alData(inCnt)
        baseW = Me.Size.Width / 960
        baseH = Me.Size.Height / 540
        wX0 = 0
        wY0 = 0
        If baseW > baseH Then
            wRitu = baseH
            wX0 = (Me.Size.Width - k.inSizet.Width * wRitu) / 2
        Else
            wRitu = baseW
            wY0 = (Me.Size.Height - k.inSizet.Height * wRitu) / 2
        End If
        ' Iterates the same all array that iniResize recorded, so alData(inCnt) is the snapshot
        ' for o.
        For Each o As Control In all
            inCnt += 1
            k = alData(inCnt)
            o.Location = New Point(k.inPoint.X * wRitu + wX0, k.inPoint.Y * wRitu + wY0)
            o.Size = New Size(k.inSizet.Width * wRitu, k.inSizet.Height * wRitu)
            o.Font = New Font(k.inFont.Name, k.inFont.Size * wRitu, k.inFont.Style, GraphicsUnit.Pixel)
            o.Visible = k.inVisible
        Next
        '音成表示位置調整
        wX = (GcNumAnswer.Location.X - GcNum.Location.X)
        wY = (GcNum.Location.Y - ((140 * wRitu) + (wY0 * wRitu)))
        ' The value kept is the vertical distance from GcLabelMonS down to GcNum. SetLocation(1)
        ' subtracts it, which lifts the group to GcLabelMonS's row.
        wY = (GcNum.Location.Y - GcLabelMonS.Location.Y)
    End Sub
    Private Sub f読上算_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call iniResize()
        Me.WindowState = FormWindowState.Maximized
        Call Set_Resize()
        ' Stage 1 shows the start screen; the level parameters are then loaded before the learner
        ' can press Start.
        Gkbn = 1
        表示処理()
        問題情報取得()
        GcLabelMaru.Image = Get_Marubatu(GcLabelMaru, 1)
        GcLabelBatu.Image = Get_Marubatu(GcLabelMaru, 2)
        ' wEndFlg is shared outside this form. Clearing it stops a True left by an earlier Home
        ' exit from ending this screen's readings at once.
        wEndFlg = False

        ' The debug label, which 問題作成 fills with the answer, is shown only for this one fixed gSId
        ' and gUId pair.
        If gSId = "CYRIBEX" And gUId = "0" Then
            GcLabelDebug.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Stage 2 builds and reads a new problem, then moves on to stage 3 by itself.
    ''' </summary>
    Private Sub GcButtonStartB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonStartB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 2
        表示処理()
    End Sub

    Private Sub GcButtonDecideB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonDecideB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 4
        表示処理()
    End Sub

    ''' <summary>
    ''' Enter judges only while GcNum is editable. Stage 4 makes it read-only, so pressing Enter
    ''' again after judging cannot append a second result to gMeterStr.
    ''' </summary>
    Private Sub GcNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GcNum.KeyDown
        If e.KeyCode = Keys.Enter And Not GcNum.ReadOnly Then
            PlaySound(My.Resources.sousa)
            Gkbn = 4
            表示処理()
        End If
    End Sub

    ''' <summary>
    ''' gMeterStr is kept, so attempts keep adding up across questions until the level is cleared.
    ''' </summary>
    Private Sub GcButtonneNextQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonneNextQ.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 2
        表示処理()
    End Sub
    ''' <summary>
    ''' Stage 5 replays the current alMondai and wkAnswer, because it never calls 問題作成.
    ''' </summary>
    Private Sub GcButtonModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonModel.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 5
        表示処理()
    End Sub
    Private Sub GcButtonAgainL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonAgainL.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 5
        表示処理()
    End Sub
    Private Sub GcButtonGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonGrade.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 7
        表示処理()
    End Sub
    ''' <summary>
    ''' Stage 1 resets gMeterStr to "-", so a new run starts counting attempts from zero.
    ''' </summary>
    Private Sub GcButtonAgainB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonAgainB.Click
        PlaySound(My.Resources.sousa)
        Gkbn = 1
        表示処理()
    End Sub
    Private Sub GcButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonEnd.Click
        PlaySound(My.Resources.sousa)
        fそろばんLv.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Picks the master table by gGakuKbn (1, 2 or 3) and reads the row for level gMonLv into the
    ''' shared globals. The globals are zeroed first, so if no row matches they stay 0, and a
    ''' gMonKuti of 0 makes 問題作成 build an empty problem. If several rows match, the last one read
    ''' wins.
    ''' </summary>
    Private Sub 問題情報取得()
        Dim xcmd As System.Data.OleDb.OleDbCommand
        Dim xda As System.Data.OleDb.OleDbDataReader
        Dim xsql As String
        Connect_Data()
        gMonMin = 0
        gMonMax = 0
        gMonKuti = 0
        gMonSpeed = 0
        Select Case gGakuKbn
            Case 1 '読上算
                xsql = ""
                xsql = xsql & " SELECT		YZA_Min AS Min, YZA_Max AS Max, YZA_Kuti AS Kuti, YZA_Speed  AS Speed"
                xsql = xsql & " FROM   		[読上算ﾏｽﾀｰ]"
                xsql = xsql & " WHERE      	YZA_Cd = ?"
            Case 2  '読上暗算
                xsql = ""
                xsql = xsql & " SELECT		YAN_Min AS Min, YAN_Max AS Max, YAN_Kuti AS Kuti, YAN_Speed  AS Speed"
                xsql = xsql & " FROM   		[読上暗算ﾏｽﾀｰ]"
                xsql = xsql & " WHERE      	YAN_Cd = ?"
            Case 3  'フラッシュ暗算
                xsql = ""
                ' Only this table's speed is multiplied by 1000 before the common conversion
                ' below.
                xsql = xsql & " Select        FAN_Min AS Min, FAN_Max AS Max, FAN_Kuti AS Kuti, FAN_Speed * 1000 AS Speed"
                xsql = xsql & " FROM          [ﾌﾗｯｼｭ暗算ﾏｽﾀｰ]"
                xsql = xsql & " WHERE         FAN_Cd = ?"
        End Select
        xcmd = New System.Data.OleDb.OleDbCommand(xsql, DbConnection)
        ' OleDb binds parameters by position to the "?" marker, so the name "@Cd" plays no part in
        ' matching.
        xcmd.Parameters.AddWithValue("@Cd", gMonLv)
        Try
            xda = xcmd.ExecuteReader
            While xda.Read
                gMonMin = xda("Min")
                gMonMax = xda("Max")
                gMonKuti = xda("Kuti")
                gMonSpeed = xda("Speed")
            End While
            ' The speech speed gets the raw value. gMonSpeed is then turned into the value passed
            ' to そろばん処理: a speed of 4 gives (10 - 4) * 200 = 1200, so a higher speed yields a
            ' smaller value.
            DTtts1.Speed = gMonSpeed
            gMonSpeed = (10 - gMonSpeed) * 200

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Close_Data()
    End Sub

    ''' <summary>
    ''' Rebuilds the screen for the stage in Gkbn. Stages 2 and 5 set the next stage and call
    ''' themselves, so one click runs through the reading into the following screen. That nested
    ''' call returns only after the reading has ended or wEndFlg has been set.
    ''' </summary>
    Private Sub 表示処理()
        Dim wS As Integer
        wS = 5 - CountChar(gMeterStr, "1"c)
        Select Case Gkbn
            Case 1 ' 1-初期処理
                Lname.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, True, True)
                OB_EV_Set(GcButtonWav, False, False)
                OB_EV_Set(GcNum, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                Call 電卓表示処理(False)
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
                ' "-" marks a meter with no answers yet. Stage 2 replaces it with "" before the
                ' first answer, so Len(gMeterStr) counts only judged answers.
                gMeterStr = "-"
                PicMeter.Image = Get_Meter(PicMeter)
                OB_EV_Set(PicMeter, True, True)
                OB_EV_Set(PicSoroban, False, False)
                OB_EV_Set(PicOu, False, False)
                GcButtonStartB.Focus()
                SetLocation(0)
            Case 2 'メニュー表示
                ' SetLocation(0) returns the answer group to its normal positions after a
                ' demonstration has shifted it.
                SetLocation(0)
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcButtonWav, True, True)
                ' Clearing the value ensures the next judgement sees only what is typed for the
                ' new problem.
                GcNum.Value = 0
                OB_EV_Set(GcNum, False, True)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, True)
                ' The keypad flag is turned on here, but 電卓表示処理(False) keeps the keys disabled
                ' while the numbers are read; stage 3 enables them.
                gCalculatorFlg = True
                Call 電卓表示処理(False)
                OB_EV_Set(GcButtonDecideB, False, True)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcButtonneNextQ, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonGrade, False, False)
                OB_EV_Set(GcButtonAgainB, False, False)
                OB_EV_Set(GcButtonEnd, False, True)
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
                ' 問題作成 draws fresh numbers and recomputes wkAnswer. 問題処理(False) reads them without
                ' the abacus and returns once the last number has finished or wEndFlg is set.
                Call 問題作成()
                Call 問題処理(False)
                Gkbn = 3
                表示処理()
            Case 3 ' 3-問成メイン処理
                ' The form has closed if H was confirmed during the reading: nothing more to show.
                If wEndFlg Then Exit Sub
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcButtonWav, False, True)
                OB_EV_Set(GcNum, True, True)
                ' This is the only stage that makes GcNum writable, which is what lets the Enter
                ' handler judge.
                GcNum.ReadOnly = False
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, True, True)
                Call 電卓表示処理(True)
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

            Case 4 ' 4-判定処理
                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "クリア"
                OB_EV_Set(GcLabelMsg, True, True)
                OB_EV_Set(GcLabelMsg1, False, False)
                OB_EV_Set(GcLabelMsg2, False, False)
                OB_EV_Set(GcLabelMsg3, False, False)
                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcButtonWav, False, True)
                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = True
                ' A Decimal comparison: for the numbers 12, 45 and 7, wkAnswer is 64, and only 64
                ' typed into GcNum counts as correct.
                If GcNum.Value = wkAnswer Then
                    OB_EV_Set(GcLabelMaru, True, True)
                    OB_EV_Set(GcLabelBatu, False, False)
                    gMeterStr = gMeterStr & "1"
                    PlaySound(My.Resources.correct)
                    gLOG_Akbn = 1
                    gLOG_Atime = 0
                Else
                    OB_EV_Set(GcLabelMaru, False, False)
                    OB_EV_Set(GcLabelBatu, True, True)
                    gMeterStr = gMeterStr & "0"
                    PlaySound(My.Resources.incorrect)
                    gLOG_Akbn = 2
                    gLOG_Atime = 0
                End If

                OB_EV_Set(GcButtonCalculator, False, True)
                Call 電卓表示処理(False)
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

                ' Counts every "1", not only consecutive ones. For example, "0110111" holds five,
                ' so the Grade button appears after seven attempts.
                If CountChar(gMeterStr, "1"c) = 5 Then
                    OB_EV_Set(GcButtonGrade, True, True)
                    GcButtonGrade.Select()

                Else
                    OB_EV_Set(GcButtonneNextQ, True, True)
                    GcButtonneNextQ.Select()

                End If
                ' Refresh draws the result before Log_Insert runs.
                Me.Refresh()
                Log_Insert()

            Case 5 'お手本

                ' SetLocation(1) shifts the answer group by wX and wY while the abacus picture is
                ' shown.
                Call SetLocation(1)
                OB_EV_Set(GcButtonWav, True, True)
                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = True
                ' These buttons stay disabled while the demonstration is read, so no other stage
                ' can start mid-reading. Stage 6 enables them again.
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


                ' The demonstration is logged with gLOG_Ote 1 and result kind 0 once the reading
                ' has finished.
                gLOG_Akbn = 0
                gLOG_Atime = 0
                gLOG_Ote = 1

                Log_Insert()

                Gkbn = 6
                表示処理()

            Case 6 'お手本処理（戻る）
                ' The form has closed if H was confirmed during the reading: nothing more to show.
                If wEndFlg Then Exit Sub

                OB_EV_Set(GcButtonWav, False, True)
                OB_EV_Set(GcNum, True, True)
                GcNum.ReadOnly = True
                OB_EV_Set(GcButtonModel, False, False)
                ' Only Enabled is restored here. Whatever else stage 4 set on NextQ and Grade,
                ' chosen by the five-correct test, stays as it was.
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

            ' Awards a crown by the number of attempts it took to reach five correct answers.
            Case 7 ' 終了
                Lname.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)

                PlaySound(My.Resources.level_clear)

                GcLabelMsg.Text = gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide)
                GcLabelMsg.Text = "５もんせいかいすると　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "クリア"


                OB_EV_Set(GcLabelMsg, False, False)

                ' Len(gMeterStr) is the number of attempts in this run, because stage 2 emptied
                ' the meter first.
                GcLabelMsg1.Text = StrConv(Len(gMeterStr), VbStrConv.Wide) & "もんちゅう　５もんせいかい！"
                ' Five attempts means every answer was correct and earns gold. Up to 10 earns
                ' silver, up to 20 bronze, and more earns green; for example, "1101011" is 7
                ' attempts, giving silver and gOkbn(1) = 2.
                If Len(gMeterStr) <= 5 Then
                    GcLabelMsg2.Text = "きん"
                    PicOu.Image = Get_Ou(PicOu, 1)
                    gOkbn(1) = 1
                ElseIf Len(gMeterStr) <= 10 Then
                    GcLabelMsg2.Text = "ぎん"
                    PicOu.Image = Get_Ou(PicOu, 2)
                    gOkbn(1) = 2
                ElseIf Len(gMeterStr) <= 20 Then
                    GcLabelMsg2.Text = "どう"
                    PicOu.Image = Get_Ou(PicOu, 3)
                    gOkbn(1) = 3
                Else
                    GcLabelMsg2.Text = "みどり"
                    PicOu.Image = Get_Ou(PicOu, 4)
                    gOkbn(1) = 4
                End If
                GcLabelMsg2.Text = GcLabelMsg2.Text & "のおうかんを　かくとくしました"
                GcLabelMsg3.Text = "ぜんもんせいかい　おめでとう！"
                ' Any result short of gold switches to the message urging the gold crown.
                If Len(gMeterStr) > 5 Then
                    GcLabelMsg3.Text = "ぜんもんせいかいの　きんのおうかんをめざそう"
                End If


                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)
                OB_EV_Set(GcLabelMsg3, True, True)

                OB_EV_Set(GcButtonStartB, False, False)
                OB_EV_Set(GcButtonWav, False, False)
                OB_EV_Set(GcNum, True, False)
                OB_EV_Set(GcLabelMaru, False, False)
                OB_EV_Set(GcLabelBatu, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)
                gCalculatorFlg = False
                Call 電卓表示処理(False)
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
                ' Set_進捗 runs after gOkbn(1) has been set for this run.
                Set_進捗()
                GcButtonAgainB.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Clears the abacus, draws it at zero, then reads the same problem again with the beads
    ''' animated.
    ''' </summary>
    Private Sub お手本処理()
        Me.Refresh()
        ご破算処理(PicSoroban)

        ' Setting gTama to 0 and copying it into gTamaB makes the before and after bead states
        ' both start at zero for the first move.
        Set_gTama(0)
        gTamaB = gTama.Clone
        PicSoroban.Image = Get_Soroban(PicSoroban)
        PicSoroban.Visible = True

        問題処理(True)
    End Sub

    ''' <summary>
    ''' Shows or hides all 13 keypad buttons according to gCalculatorFlg, and enables or disables
    ''' them according to wEnabled, so a key can be visible but inactive.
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
    ''' Builds gMonKuti numbers and keeps their running total in wkAnswer. It also builds gLOG_Mon
    ''' as a comma-joined list for the log.
    ''' </summary>
    Private Sub 問題作成()
        Dim i As Integer
        Dim mon As Problem
        Dim wSu As Decimal


        alMondai = New ArrayList
        wSu = 0
        wkAnswer = 0
        gLOG_Mon = ""

        For i = 1 To gMonKuti

            ' GetRandom is given the previous number as well as the level's range.
            wSu = GetRandom(wSu, gMonMin, gMonMax)
            wkAnswer = wkAnswer + wSu
            ' The first number is written without a separator, so 12, 45 and 7 give "12,45,7".
            If gLOG_Mon.Length = 0 Then
                gLOG_Mon = wSu
            Else
                gLOG_Mon = gLOG_Mon & "," & wSu
            End If


            mon.mondai = wSu
            alMondai.Add(mon)
        Next

        ' The debug label holds the answer; Load makes it visible only for the fixed debug
        ' account.
        GcLabelDebug.Text = wkAnswer

    End Sub
    ''' <summary>
    ''' Speaks the opening phrase, then each number, waiting for every utterance to finish before
    ''' the next one. With Kflg True it also animates the abacus for each addition.
    ''' </summary>
    Private Sub 問題処理(ByVal Kflg As Boolean)
        Dim i As Integer
        Dim mon As Problem
        Dim wSTR As String
        Dim wSu As Decimal
        wSu = 0
        ' The flag is cleared before each Speak so that a True left by the previous utterance
        ' cannot end the wait straight away.
        EndStreamFlg = False
        DTtts1.Speak("ねがいましては")
        Do
            ' DoEvents keeps the window responsive and lets the EndStream event arrive. It also
            ' lets the Home dialog run and set wEndFlg.
            Application.DoEvents()
        Loop Until EndStreamFlg Or wEndFlg
        For i = 1 To gMonKuti
            ' wEndFlg is checked before each number, so a confirmed Home exit stops the reading at
            ' the next number.
            If wEndFlg Then Exit Sub
            Application.DoEvents()
            mon = alMondai(i - 1)
            EndStreamFlg = False
            ' The last number gets a different ending: 12, 45 and 7 are read as "12円なり", "45円なり"
            ' and "7円では".
            If i < gMonKuti Then
                wSTR = CStr(mon.mondai) & "円なり"
            Else
                wSTR = CStr(mon.mondai) & "円では"
            End If

            Me.DTtts1.Speak(wSTR)
            ' Kflg is True only when called from お手本処理. The bead movement is started after Speak,
            ' during the number's utterance.
            If Kflg Then
                そろばん処理(wSu, mon.mondai, gMonSpeed, PicSoroban)
                wSu = wSu + mon.mondai
                ' The bead state before this addition is kept in gTamaB, and gTama is set to the
                ' running total; after 12 and 45 that total is 57.
                gTamaB = gTama.Clone
                Set_gTama(wSu)
                PicSoroban.Image = Get_Soroban(PicSoroban)
            End If
            Do
                Application.DoEvents()
            Loop Until EndStreamFlg Or wEndFlg

        Next

    End Sub

    ''' <summary>
    ''' Sets the flag that the wait loops in 問題処理 poll.
    ''' </summary>
    Private Sub DTtts1_EndStream(ByVal sender As System.Object, ByVal e As CreateSystem.DTalker.DTtts.EndStreamEventArgs) Handles DTtts1.EndStream
        EndStreamFlg = True

    End Sub
    ''' <summary>
    ''' True once the current utterance has finished. It is cleared before each Speak.
    ''' </summary>
    Dim EndStreamFlg As Boolean
    ''' <summary>
    ''' Flips the keypad's visibility and always passes True, so the keys are enabled whenever this
    ''' button shows them. Focus then returns to GcNum.
    ''' </summary>
    Private Sub GcButtonCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator.Click
        PlaySound(My.Resources.sousa)
        If gCalculatorFlg Then
            gCalculatorFlg = False
        Else
            gCalculatorFlg = True
        End If
        Call 電卓表示処理(True)
        GcNum.Select()

    End Sub

    ''' <summary>
    ''' Clears the value directly rather than by sending keystrokes.
    ''' </summary>
    Private Sub GcButtonCalculatorDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculatorDel.Click
        PlaySound(My.Resources.sousa)
        GcNum.Value = 0
        GcNum.Select()
    End Sub

    ''' <summary>
    ''' GcNum is focused first because SendKeys delivers keystrokes to the focused control, and
    ''' SendWait waits for them to be processed. "{SUBTRACT}" is the numeric keypad minus key.
    ''' </summary>
    Private Sub GcButtonCalculatorMminus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculatorMminus.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait("{SUBTRACT}")
    End Sub

    Private Sub GcButtonCalculatorPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculatorPoint.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(".")
    End Sub

    Private Sub GcButtonCalculator0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator0.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        ' VB converts the integer to the string "0" for SendWait; the handlers for keys 1 to 9
        ' work the same way.
        SendKeys.SendWait(0)
    End Sub

    Private Sub GcButtonCalculator1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator1.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(1)
    End Sub

    Private Sub GcButtonCalculator2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator2.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(2)
    End Sub

    Private Sub GcButtonCalculator3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator3.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(3)
    End Sub

    Private Sub GcButtonCalculator4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator4.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(4)
    End Sub

    Private Sub GcButtonCalculator5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator5.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(5)
    End Sub

    Private Sub GcButtonCalculator6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator6.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(6)
    End Sub

    Private Sub GcButtonCalculator7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator7.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(7)
    End Sub

    Private Sub GcButtonCalculator8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator8.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(8)
    End Sub

    Private Sub GcButtonCalculator9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonCalculator9.Click
        PlaySound(My.Resources.sousa)
        GcNum.Select()
        SendKeys.SendWait(9)
    End Sub
    ''' <summary>
    ''' Recomputes the same scale and centring as Set_Resize, then moves only the listed controls;
    ''' their sizes and fonts stay as Set_Resize left them. Kbn 0 restores the scaled design
    ''' position, and any other value applies the wX and wY shift.
    ''' </summary>
    Private Sub SetLocation(ByVal Kbn As Integer)
        Dim k As ResizeState
        Dim baseW As Double
        Dim baseH As Double
        Dim wX0 As Double
        Dim wY0 As Double

        inCnt = 0
        k = alData(inCnt)
        baseW = Me.Size.Width / 960
        baseH = Me.Size.Height / 540
        wX0 = 0
        wY0 = 0
        If baseW > baseH Then
            wRitu = baseH
            wX0 = (Me.Size.Width - k.inSizet.Width * wRitu) / 2
        Else
            wRitu = baseW
            wY0 = (Me.Size.Height - k.inSizet.Height * wRitu) / 2
        End If

        ' inCnt advances for every control, whether it is moved or not, so alData stays aligned
        ' with all.
        For Each o As Control In all
            inCnt += 1
            k = alData(inCnt)
            Select Case o.Name
                Case "GcNum", "GcLabelBatu", "GcLabelMaru", "GcButtonModel", _
                        "GcButtonneNextQ", "GcButtonAgainL", "GcButtonGrade", _
                         "GcButtonCalculator", _
                         "GcButtonCalculatorDel", "GcButtonCalculatorMminus", "GcButtonCalculatorPoint", _
                        "GcButtonCalculator0", "GcButtonCalculator1", "GcButtonCalculator2", _
                        "GcButtonCalculator3", "GcButtonCalculator4", "GcButtonCalculator5", _
                        "GcButtonCalculator6", "GcButtonCalculator7", "GcButtonCalculator8", _
                        "GcButtonCalculator9", "GcLabelAnswer", "GcNumAnswer", "GcButtonWav", _
                        "GcButtonRestart", "GcButtonPause"
                    If Kbn = 0 Then
                        o.Location = New Point(k.inPoint.X * wRitu + wX0, k.inPoint.Y * wRitu + wY0)
                    Else
                        ' A control at design position (100, 300), with wRitu 2 and wY0 60, sits
                        ' at (200, 660) normally and at (200 + wX, 660 - wY) when shifted.
                        o.Location = New Point(k.inPoint.X * wRitu + wX0 + wX, k.inPoint.Y * wRitu + wY0 - wY)
                    End If
                Case "GcLabelMsg"
                    If Kbn = 0 Then
                        o.Location = New Point(k.inPoint.X * wRitu + wX0, k.inPoint.Y * wRitu + wY0)
                    Else
                        ' GcLabelMsg rises by wY less 4 * wRitu; with wRitu 2 it ends 8 pixels
                        ' short of the full shift.
                        o.Location = New Point(k.inPoint.X * wRitu + wX0, k.inPoint.Y * wRitu + wY0 - wY + (4 * wRitu))
                    End If

            End Select

        Next

    End Sub
   
    Private Sub GcLabelMeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcLabelMeter.Click

    End Sub

    Private Sub GcNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcNum.ValueChanged

    End Sub

    Private Sub GcNum_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Editors.KeyExitEventArgs) Handles GcNum.KeyExit

    End Sub

    Private Sub GcLabelMsg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcLabelMsg2.Click

    End Sub

    Private Sub GcLabelDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcLabelDebug.Click

    End Sub

    Private Sub PicMeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicMeter.Click

    End Sub

    Private Sub Lname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lname.Click

    End Sub

    ''' <summary>
    ''' Asks for confirmation before leaving to the menu.
    ''' </summary>
    Private Sub GcShapeHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcShapeHome.Click
        PlaySound(My.Resources.sousa)
        gMsgKbn = 0     'メッセージ区分  0-終了
        gMsgT = "めにゅーに　もどります"
        gMsg1 = "もんだいの　とちゅうのばあい"
        gMsg2 = "さいしょから　やりなおしに"
        gMsg3 = "なりますが、よろしいですか？"
        gMsg4 = ""
        fMsgbox.ShowDialog()
        ' A result of 0 leaves everything as it is. A result of 1 sets wEndFlg before closing, so
        ' any reading loop still running ends, and stages 3 and 6 exit as the nested 表示処理 calls
        ' return.
        Select Case gMsgFlg
            Case 0
            Case 1
                wEndFlg = True
                fそろばんメニュー.Show()
                Me.Close()
        End Select

    End Sub

    Private Sub GcNumAnswer_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcNumAnswer.ValueChanged

    End Sub

    Private Sub GcNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GcNum.KeyPress
    End Sub

    Private Sub GcNumAnswer_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GcNumAnswer.KeyUp
    End Sub

    Private Sub GcNumAnswer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GcNumAnswer.KeyDown
    End Sub

    Private Sub GcLabelMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcLabelMsg.Click

    End Sub

    Private Sub DTtts1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTtts1.Load
    End Sub

End Class
