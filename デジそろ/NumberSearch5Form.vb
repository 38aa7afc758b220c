' Runs a timed drill where the player finds the grid cells that add up to 5. A top row and a left
' column each get a shuffled 1 to 4, each cell holds the sum of its column and row numbers, and
' the player toggles cells yellow to mark the ones that total 5. On load the form records every
' control's design layout, maximizes, rescales everything, then reads the target times and the
' user's best time from the database. Start or Again runs the setup and enables Timer1 and the
' stopwatch, and Timer1.Enabled also controls whether cell clicks count. Decide stops both, marks
' each cell, logs the attempt, and saves a new best when every cell is right and the time is
' faster.
Imports GrapeCity.Win.Buttons

Public Class NumberSearch5Form

    ''' <summary>
    ''' Snapshot of one control's design-time layout; for the entry at index 0 only inSizet is used,
    ''' and it holds the form's size.
    ''' </summary>
    Private Structure ControlLayout
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
    ''' <summary>
    ''' Must run before the form is maximized so the recorded values are the design sizes. alData
    ''' gets the form size at index 0, then one entry per control in the order of all, so entry k+1
    ''' belongs to all(k). Every control stays hidden until Set_Resize restores its recorded
    ''' visibility.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        'ArrayList作成
        alData = New ArrayList
        Dim beforeData As ControlLayout
        inCnt = 0
        'フォームの大きさを記録
        beforeData.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(beforeData)
        'フォーム上の各コントロールの位置、大きさ、フォントサイズを記録
        For Each ctrl As Control In all
            Console.WriteLine(ctrl.Name & ctrl.Location.X)
            inCnt += 1
            beforeData.inPoint = New Point(ctrl.Location.X, ctrl.Location.Y)
            beforeData.inSizet = New Size(ctrl.Size.Width, ctrl.Size.Height)
            beforeData.inFont = New Font(ctrl.Font.Name, ctrl.Font.Size, ctrl.Font.Style, ctrl.Font.Unit)
            beforeData.inVisible = ctrl.Visible
            ctrl.Visible = False
            alData.Add(beforeData)
        Next
        beforeData = CType(alData(0), ControlLayout)
    End Sub
    ''' <summary>
    ''' Collects controls depth-first, each control before its children: a panel P with children A
    ''' and B gives P, A, B, then P's next sibling. Set_Resize relies on this order matching the
    ''' order used when alData was filled.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        'topコントロール内のすべてのコントロールを取得する
        Dim al As New ArrayList()
        For Each c As Control In top.Controls
            '自分以下のすべてのコントロールを再帰的に取得
            al.Add(c)
            al.AddRange(GetAllControls(c))
        Next c
        ' Control型の配列にして返す
        Return CType(al.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Scales each control against a 960x540 base using the smaller of the two ratios, which keeps
    ''' proportions, and centres the content along the other axis. Example: a 1920x1200 form gives
    ''' resizeX 2 and resizeY about 2.22, so the factor is 2. With a recorded 960x540 form, startY =
    ''' (1200 - 1080) / 2 = 60 and startX stays 0.
    ''' </summary>
    Private Sub Set_Resize()
        Dim resizeXY As Double, resizeX As Double, resizeY As Double
        Dim startX As Double = 0, startY As Double = 0
        Dim wk As ControlLayout
        '各コントロールをリサイズする'
        inCnt = 0
        ' Index 0 holds the form's recorded size, which is used only for the centring offset.
        wk = alData(inCnt)
        resizeX = Me.Size.Width / 960
        resizeY = Me.Size.Height / 540

        If resizeX > resizeY Then
            resizeXY = resizeY
            startX = (Me.Size.Width - (wk.inSizet.Width * resizeXY)) / 2
        Else
            resizeXY = resizeX
            startY = (Me.Size.Height - (wk.inSizet.Height * resizeXY)) / 2
        End If
        For Each ctrl As Control In all
            inCnt += 1
            wk = alData(inCnt)
            ' Scaling starts from the recorded values rather than the current ones, so calling
            ' this again does not compound the factor.
            ctrl.Location = New Point((wk.inPoint.X * resizeXY) + startX, (wk.inPoint.Y * resizeXY) + startY)
            ctrl.Size = New Size((wk.inSizet.Width * resizeXY), (wk.inSizet.Height * resizeXY))
            ctrl.Font = New Font(wk.inFont.Name, (wk.inFont.Size * resizeXY), wk.inFont.Style, wk.inFont.Unit)
            ctrl.Visible = wk.inVisible
        Next

    End Sub
    ''' <summary>
    ''' Index 0 of each array is unused because loops run 1 to 4. LT holds the top-row labels, LL
    ''' the left-column labels and LAnswer(row, column) the grid cells, all typed Object so Text,
    ''' Tag and the other members are resolved at run time.
    ''' </summary>
    Dim LT(4), LL(4), LAnswer(4, 4) As Object, wSu(4) As Integer
    Dim sw As New Stopwatch()
    Dim all() As Control
    Private alData As ArrayList
    Dim inCnt As Integer

    Private Sub NumberSearch5Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        'リサイズの初期処理'
        iniResize()
        '位置、大きさ、フォントの記録'
        Me.WindowState = FormWindowState.Maximized
        Lname.Text = "５さがし"
        Set_Resize()
        Me.Refresh()
        LT(1) = GcLT1 : LT(2) = GcLT2 : LT(3) = GcLT3 : LT(4) = GcLT4
        LL(1) = GcLL1 : LL(2) = GcLL2 : LL(3) = GcLL3 : LL(4) = GcLL4
        LAnswer(1, 1) = GcL11 : LAnswer(1, 2) = GcL12 : LAnswer(1, 3) = GcL13 : LAnswer(1, 4) = GcL14
        LAnswer(2, 1) = GcL21 : LAnswer(2, 2) = GcL22 : LAnswer(2, 3) = GcL23 : LAnswer(2, 4) = GcL24
        LAnswer(3, 1) = GcL31 : LAnswer(3, 2) = GcL32 : LAnswer(3, 3) = GcL33 : LAnswer(3, 4) = GcL34
        LAnswer(4, 1) = GcL41 : LAnswer(4, 2) = GcL42 : LAnswer(4, 3) = GcL43 : LAnswer(4, 4) = GcL44
        タイム表示()
        'ラベル以外にフォーカス'
        Me.GcButtonStartB.Select()

    End Sub
    ''' <summary>
    ''' Loads the three target times for gMkbn and the current user's best into each label's Tag as
    ''' a number and its Text with 秒. If no master row is found, every value is set to 0 and shows
    ''' 0.00秒.
    ''' </summary>
    Private Sub タイム表示()
        Dim i As Integer
        Dim wTime(4) As Integer
        Dim Strsql As String
        Dim sqlCmd As System.Data.OleDb.OleDbCommand
        Dim dr As System.Data.OleDb.OleDbDataReader
        Database.Connect_Data()                             '接続'
        '全件数のDR作成'
        Strsql = ""
        Strsql = Strsql & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' ISNULL turns a missing progress row into 0, which ベストチェック and 採点処理 treat as no best yet.
        Strsql = Strsql & " 		        ISNULL((SELECT    	SUD_Time"
        Strsql = Strsql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        Strsql = Strsql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        Strsql = Strsql & " 					                AND SUD_Hid = ?"
        Strsql = Strsql & " 					                AND SUD_Sid = ?"
        Strsql = Strsql & " 			                        AND SUD_Uid = ?"
        Strsql = Strsql & "                       ), 0) AS E_BTime"
        Strsql = Strsql & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        Strsql = Strsql & " WHERE         SUT_Kbn = ?"
        sqlCmd = New System.Data.OleDb.OleDbCommand(Strsql, Database.DbConnection)
        ' OleDb binds ? placeholders by position, not by name, so these must be added in the order
        ' Hid, Sid, Uid, Kbn to match the query text.
        sqlCmd.Parameters.AddWithValue("@Hid", gHId)
        sqlCmd.Parameters.AddWithValue("@Sid", gSId)
        sqlCmd.Parameters.AddWithValue("@Uid", gUId)
        sqlCmd.Parameters.AddWithValue("@Kbn", gMkbn)
        Try
            dr = sqlCmd.ExecuteReader

            If dr.Read() = True Then
                GcLTime1.Tag = dr("SUT_Time1")
                GcLTime2.Tag = dr("SUT_Time2")
                GcLTime3.Tag = dr("SUT_Time3")
                GcLBTime.Tag = dr("E_BTime")
                GcLTime1.Text = dr("SUT_Time1") & "秒"
                GcLTime2.Text = dr("SUT_Time2") & "秒"
                GcLTime3.Text = dr("SUT_Time3") & "秒"
                GcLBTime.Text = dr("E_BTime") & "秒"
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
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Database.Close_Data()
        ベストチェック()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' gOkbn(1) ends as the highest-numbered target the best time meets, because each passing check
    ''' overwrites the previous value. Example: a best of 12 with targets 20, 15, 10 sets 1, then 2,
    ''' and the third check fails, so the result is 2 with GcLC1 and GcLC2 shown. A best of 0 skips
    ''' every check and leaves 0.
    ''' </summary>
    Private Sub ベストチェック()
        gOkbn(1) = 0
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                GcLC1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                GcLC2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                GcLC3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()

    End Sub
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        GcButtonStartB.Visible = False
        開始処理()

    End Sub

    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        GcButtonAgainB.Visible = False
        開始処理()
    End Sub

    Private Sub GcButtonDecide_Click(sender As Object, e As EventArgs) Handles GcButtonDecide.Click
        採点処理()


    End Sub

    ''' <summary>
    ''' Plays the operation sound, shows the contents form and closes this one.
    ''' </summary>
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        PlaySound(My.Resources.sousa)
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Clears the headers and grid, plays the countdown and blocks the UI thread for 3.25 s. It
    ''' then fills the headers and stores each cell's sum in Tag. The timer and stopwatch start
    ''' last, so the countdown is not timed.
    ''' </summary>
    Private Sub 開始処理()
        Dim i, j As Integer
        GcLTime.Text = "0.00秒"
        For i = 1 To 4
            LT(i).Text = ""
            LL(i).Text = ""
        Next
        For i = 1 To 4
            For j = 1 To 4
                LAnswer(i, j).Text = ""
                LAnswer(i, j).BackColor = Color.White
                LAnswer(i, j).Image = Nothing
            Next
        Next
        Me.Refresh()
        PlaySound(My.Resources.countdown)
        System.Threading.Thread.Sleep(3250)
        GetwSu()
        For i = 1 To 4
            LT(i).Text = wSu(i)
        Next
        GetwSu()
        For i = 1 To 4
            LL(i).Text = wSu(i)
        Next
        For i = 1 To 4
            For j = 1 To 4
                ' Cell (i, j) adds column header j to row header i. Both headers are permutations
                ' of 1 to 4, so exactly one cell per row and per column totals 5. Example: with LT
                ' 3,1,4,2 and LL 2,4,1,3, row 1 (value 2) pairs with column 1 (value 3).
                LAnswer(i, j).Tag = CInt(LT(j).Text) + CInt(LL(i).Text)
            Next
        Next
        GcButtonDecide.Visible = True
        GcButtonDecide.Select()
        Me.Refresh()
        Timer1.Enabled = True
        sw.Reset()
        sw.Start()
    End Sub
    ''' <summary>
    ''' Each cell falls into one case. Yellow and 5 gets mark 1. Yellow but not 5, or 5 but not
    ''' yellow, gets mark 2 and clears Fzen. An unmarked cell that is not 5 gets no image.
    ''' </summary>
    Private Sub 採点処理()
        Dim i, j As Integer
        Dim Fzen As Boolean = True
        sw.Stop()
        Timer1.Enabled = False
        GcButtonDecide.Visible = False
        For i = 1 To 4
            For j = 1 To 4
                If LAnswer(i, j).BackColor = Color.Yellow And LAnswer(i, j).Tag = 5 Then
                    LAnswer(i, j).Image = Get_MarubatuSmall(LAnswer(i, j), 1, 60, LAnswer(i, j).Tag)
                ElseIf LAnswer(i, j).BackColor = Color.Yellow And LAnswer(i, j).Tag <> 5 Then
                    LAnswer(i, j).Image = Get_MarubatuSmall(LAnswer(i, j), 2, 60, LAnswer(i, j).Tag)
                    Fzen = False
                ElseIf LAnswer(i, j).BackColor <> Color.Yellow And LAnswer(i, j).Tag = 5 Then
                    LAnswer(i, j).Image = Get_MarubatuSmall(LAnswer(i, j), 2, 60, LAnswer(i, j).Tag)
                    Fzen = False
                End If
            Next
        Next
        GcButtonAgainB.Visible = True
        GcButtonAgainB.Select()
        GcLM4.Text = ""
        If Fzen = True Then
            gLOG_Akbn = 1
            ' Tag holds the last string Timer1_Tick wrote before the timer stopped.
            gLOG_Atime = Me.GcLTime.Tag
            gLOG_Data = "1"
            Log_Insert()
        Else
            gLOG_Akbn = 2
            gLOG_Atime = 0
            gLOG_Data = "2"
            Log_Insert()
        End If
        ' A new best is saved only when every cell is right and the time beats the stored best, or
        ' when no best exists yet (0).
        If Fzen = True And (CDec(Me.GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then
            GcLM4.Text = "しんきろく！"
            GcLBTime.Text = GcLTime.Text
            GcLBTime.Tag = GcLTime.Tag
            gBTime = GcLTime.Tag
            Me.Refresh()
            ベストチェック()
            Set_進捗すうトレ()
        End If
    End Sub


    ''' <summary>
    ''' Fills wSu(1) to wSu(3) with distinct values from 1 to 4, redrawing whenever a value is
    ''' already used, and the loop stops once i reaches 4. The one value still unchecked goes to
    ''' wSu(4), making wSu a permutation of 1 to 4. The previous j is passed back to GetRandom on
    ''' each draw.
    ''' </summary>
    Private Sub GetwSu()
        Dim i, j As Integer
        Dim ck(4) As Boolean
        For i = 1 To 4
            ck(i) = False
        Next
        j = 0
        i = 1
        Do
            j = GetRandom(j, 1, 4)
            If ck(j) = False Then
                ck(j) = True
                wSu(i) = j
                i += 1
            End If
        Loop While i < 4
        For i = 1 To 4
            If ck(i) = False Then
                wSu(4) = i
            End If
        Next
    End Sub

    Private Sub GcLAnswer_Click(sender As Object, e As EventArgs) Handles GcL11.Click, GcL21.Click, GcL31.Click, GcL41.Click, GcL12.Click, GcL22.Click _
        , GcL32.Click, GcL42.Click, GcL13.Click, GcL23.Click, GcL33.Click, GcL43.Click, GcL14.Click, GcL24.Click, GcL34.Click, GcL44.Click
        ' Clicks count only while Timer1 runs, that is, between the end of the setup and Decide.
        ' Each click toggles the cell between white and yellow.
        If Timer1.Enabled = True Then
            If CType(sender, GcLabel).BackColor = Color.White Then
                CType(sender, GcLabel).BackColor = Color.Yellow
            Else
                CType(sender, GcLabel).BackColor = Color.White
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Fix truncates to hundredths: 12,345 ms gives Fix(1234.5) = 1234, then 12.34. Tag keeps
        ' the formatted number without the unit so 採点処理 can convert it with CDec.
        GcLTime.Tag = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00")
        GcLTime.Text = Format(Fix(sw.ElapsedMilliseconds / 10) / 100, "##,###,##0.00秒")
    End Sub

    ''' <summary>
    ''' Asks for confirmation through fMsgbox using the shared message fields. gMsgFlg 1 returns to
    ''' the abacus menu and closes this form, and 0 keeps the form open.
    ''' </summary>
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
            Case 1
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

End Class
