' Scales a hundred-square calculation drill form to fill the screen, then fills it with saved
' times. On load, iniResize walks every nested control depth-first, records each one's location,
' size, font and visibility in alData (entry 0 is the form's own size) and hides it. After the
' form is maximized, Set_Resize replays that list in the same order, scaling everything by one
' ratio against a 960×540 base and showing each control again. The load handler then maps the
' label controls into the header arrays and the 10×10 LAnswer grid. タイム表示 reads the three
' reference times, the user's best time and the playback data for the current drill from the
' database.
Imports GrapeCity.Win.Buttons

Partial Public Class f演習すうトレ百ます
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run before the form changes size, because it captures the layout that Set_Resize scales
    ''' from. alData index k+1 pairs with all(k), so both must come from this same GetAllControls
    ''' call. Controls stay hidden until Set_Resize restores their saved visibility.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0
        Dim st As ControlSnapshot
        ' Entry 0 holds the form size, which Set_Resize uses to centre the scaled layout.
        st.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(st)
        For Each obj As Control In all
            Console.WriteLine(obj.Name & obj.Location.X)
            inCnt += 1
            st.inPoint = New Point(obj.Location.X, obj.Location.Y)
            st.inSizet = New Size(obj.Size.Width, obj.Size.Height)
            ' A new Font is built from the current one's name, size, style and unit, so the saved
            ' size stays in the font's own unit.
            st.inFont = New Font(obj.Font.Name, obj.Font.Size, obj.Font.Style, obj.Font.Unit)
            st.inVisible = obj.Visible
            obj.Visible = False
            alData.Add(st)
        Next
        st = alData(0)
    End Sub

    ''' <summary>
    ''' Returns every descendant of top depth-first, with each parent placed before its own
    ''' children. For example, a panel P holding buttons A and B, followed by a label L, gives P, A,
    ''' B, L. This order ties each control to its alData entry, so it must not change between
    ''' iniResize and Set_Resize.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim al As New ArrayList
        Dim c As Control
        For Each c In top.Controls
            al.Add(c)
            al.AddRange(GetAllControls(c))
        Next c
        ' A top control with no children yields an empty array.
        Return DirectCast(al.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Scales every recorded control by a single ratio so the layout keeps its proportions, and
    ''' centres it along the axis that has spare room. It requires iniResize to have filled alData
    ''' and all.
    ''' </summary>
    Private Sub Set_Resize()
        Dim st As ControlSnapshot
        inCnt = 0
        st = alData(inCnt)

        Dim wratioa As Double
        Dim hratioa As Double
        Dim ratio As Double
        Dim AsX As Double = 0
        Dim AsY As Double = 0

        ' 960×540 is the base size, and the smaller of the two ratios is used so the layout fits
        ' in both dimensions.
        wratioa = Me.Size.Width / 960
        hratioa = Me.Size.Height / 540

        ' For a 1920×1200 form, wratioa = 2 and hratioa ≈ 2.22, so ratio = 2 and the Else branch
        ' centres vertically. With a saved form height of 540, AsY = (1200 − 1080) / 2 = 60, and
        ' AsX stays 0.
        If wratioa > hratioa Then
            ratio = hratioa
            AsX = (Me.Size.Width - (st.inSizet.Width * ratio)) / 2
        Else
            ratio = wratioa
            AsY = (Me.Size.Height - (st.inSizet.Height * ratio)) / 2
        End If
        For Each obj As Control In all
            ' inCnt is advanced before the read, so the k-th control gets alData(k) and the form
            ' entry at 0 is skipped.
            inCnt += 1

            st = alData(inCnt)

            ' The Double results are rounded to whole pixels by the implicit conversion to
            ' Integer.
            obj.Location = New Point(st.inPoint.X * ratio + AsX, st.inPoint.Y * ratio + AsY)
            obj.Size = New Size(st.inSizet.Width * ratio, st.inSizet.Height * ratio)
            ' The font keeps its saved unit so its size scales with the same ratio as the control
            ' bounds.
            obj.Font = New Font(st.inFont.Name, st.inFont.Size * ratio, st.inFont.Style, st.inFont.Unit)
            ' Undoes the hiding done in iniResize by restoring each control's saved visibility.
            obj.Visible = st.inVisible
        Next
    End Sub


    Private Sub f演習すうトレ百ます_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim st As ContentsData = arContentsData(CurrentRow)

        ' The snapshot is taken before maximizing, so it records design-time geometry, and
        ' Set_Resize then scales against the maximized size.
        iniResize()
        Me.WindowState = FormWindowState.Maximized    '最大サイズで開始
        '**************************************************************
        Lname.Text = "百ます計算"
        Set_Resize()
        Me.Refresh()
        '**************************************************************

        _problemValues(1) = TopLabel1
        _problemValues(2) = TopLabel2
        _problemValues(3) = TopLabel3
        _problemValues(4) = TopLabel4
        _problemValues(5) = TopLabel5
        _problemValues(6) = TopLabel6
        _problemValues(7) = TopLabel7
        _problemValues(8) = TopLabel8
        _problemValues(9) = TopLabel9
        _problemValues(10) = TitleLabel10

        ' As with _problemValues, index 0 is left unused and positions 1 to 10 hold the labels in
        ' order.
        _answerValues(1) = LeftLabel1
        _answerValues(2) = LeftLabel2
        _answerValues(3) = LargeGridLabel3
        _answerValues(4) = LargeGridLabel4
        _answerValues(5) = LargeGridLabel5
        _answerValues(6) = LargeGridLabel6
        _answerValues(7) = LargeGridLabel7
        _answerValues(8) = LargeGridLabel8
        _answerValues(9) = LargeGridLabel9
        _answerValues(10) = GcLL10

        ' LAnswer(row, column) maps the 10×10 answer grid with both indices 1-based. The control
        ' names follow no single pattern, so each cell is assigned explicitly.
        LAnswer(1, 1) = AnswerLabel11
        LAnswer(1, 2) = AnswerLabel12
        LAnswer(1, 3) = AnswerLabel13
        LAnswer(1, 4) = AnswerLabel14
        LAnswer(1, 5) = AnswerLabel15
        LAnswer(1, 6) = AnswerLabel16
        LAnswer(1, 7) = AnswerLabel17
        LAnswer(1, 8) = AnswerLabel18
        LAnswer(1, 9) = AnswerLabel19
        LAnswer(1, 10) = GcL20

        LAnswer(2, 1) = GridLabel21
        LAnswer(2, 2) = GridLabel22
        LAnswer(2, 3) = GridLabel23
        LAnswer(2, 4) = GridLabel24
        LAnswer(2, 5) = GridLabel25
        LAnswer(2, 6) = GridLabel26
        LAnswer(2, 7) = GridLabel27
        LAnswer(2, 8) = GridLabel28
        LAnswer(2, 9) = GridLabel29
        LAnswer(2, 10) = GcL30

        LAnswer(3, 1) = GridLabel31
        LAnswer(3, 2) = GridLabel32
        LAnswer(3, 3) = GridLabel33
        LAnswer(3, 4) = GridLabel34
        LAnswer(3, 5) = GridLabel35
        LAnswer(3, 6) = GridLabel36
        LAnswer(3, 7) = GridLabel37
        LAnswer(3, 8) = GridLabel38
        LAnswer(3, 9) = GridLabel39
        LAnswer(3, 10) = GcL40

        LAnswer(4, 1) = GridLabel41
        LAnswer(4, 2) = GridLabel42
        LAnswer(4, 3) = GridLabel43
        LAnswer(4, 4) = GridLabel44
        LAnswer(4, 5) = GridLabel45
        LAnswer(4, 6) = GridLabel46
        LAnswer(4, 7) = GridLabel47
        LAnswer(4, 8) = GridLabel48
        LAnswer(4, 9) = GridLabel49
        LAnswer(4, 10) = GcL50

        LAnswer(5, 1) = GridLabel51
        LAnswer(5, 2) = GridLabel52
        LAnswer(5, 3) = GridLabel53
        LAnswer(5, 4) = GridLabel54
        LAnswer(5, 5) = GridLabel55
        LAnswer(5, 6) = GridLabel56
        LAnswer(5, 7) = GridLabel57
        LAnswer(5, 8) = GridLabel58
        LAnswer(5, 9) = GridLabel59
        LAnswer(5, 10) = GcL60

        LAnswer(6, 1) = GridLabel61
        LAnswer(6, 2) = GridLabel62
        LAnswer(6, 3) = GridLabel63
        LAnswer(6, 4) = GridLabel64
        LAnswer(6, 5) = GridLabel65
        LAnswer(6, 6) = GridLabel66
        LAnswer(6, 7) = GridLabel67
        LAnswer(6, 8) = GridLabel68
        LAnswer(6, 9) = GridLabel69
        LAnswer(6, 10) = GcL70

        LAnswer(7, 1) = GridLabel71
        LAnswer(7, 2) = GridLabel72
        LAnswer(7, 3) = GridLabel73
        LAnswer(7, 4) = GridLabel74
        LAnswer(7, 5) = GridLabel75
        LAnswer(7, 6) = GridLabel76
        LAnswer(7, 7) = GridLabel77
        LAnswer(7, 8) = GridLabel78
        LAnswer(7, 9) = GridLabel79
        LAnswer(7, 10) = GcL80

        LAnswer(8, 1) = GridLabel81
        LAnswer(8, 2) = GridLabel82
        LAnswer(8, 3) = GridLabel83
        LAnswer(8, 4) = GridLabel84
        LAnswer(8, 5) = GridLabel85
        LAnswer(8, 6) = GridLabel86
        LAnswer(8, 7) = GridLabel87
        LAnswer(8, 8) = GridLabel88
        LAnswer(8, 9) = GridLabel89
        LAnswer(8, 10) = GcL90

        LAnswer(9, 1) = GridLabel91
        LAnswer(9, 2) = GridLabel92
        LAnswer(9, 3) = GridLabel93
        LAnswer(9, 4) = GridLabel94
        LAnswer(9, 5) = GridLabel95
        LAnswer(9, 6) = GridLabel96
        LAnswer(9, 7) = GridLabel97
        LAnswer(9, 8) = GridLabel98
        LAnswer(9, 9) = GridLabel99
        LAnswer(9, 10) = GcL100

        LAnswer(10, 1) = GcL101
        LAnswer(10, 2) = GcL102
        LAnswer(10, 3) = GcL103
        LAnswer(10, 4) = GcL104
        LAnswer(10, 5) = GcL105
        LAnswer(10, 6) = GcL106
        LAnswer(10, 7) = GcL107
        LAnswer(10, 8) = GcL108
        LAnswer(10, 9) = GcL109
        LAnswer(10, 10) = GcL110

        タイム表示()

        ' StrConv with Wide turns the level into full-width characters; for example, 3 becomes ３.
        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"
        GcLabel.Text = "もくひょうタイム" & st.ENS_Mcnt & "秒"

        ' Puts keyboard focus on the start button.
        GcButtonStartB.Select()

    End Sub

    Private Sub タイム表示()
        Dim mReder As OleDb.OleDbDataReader
        Dim mCmd As OleDb.OleDbCommand
        Dim maxt(4) As Integer
        Dim mstring As String
        '--------------------------------------------------
        Connect_Data()

        ' The playback button starts disabled with an empty tag, so it stays that way when no row
        ' is found or the query fails.
        GcButtonPlayback.Tag = ""
        GcButtonPlayback.Enabled = False
        mstring = ""
        ' Reads the three reference times for drill gMkbn. Correlated subqueries on the progress
        ' table add the current user's best time and playback data. ISNULL yields 0 and an empty
        ' string when no progress row matches.
        mstring += " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        mstring += " 		        ISNULL((SELECT    	SUD_Time"
        mstring += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        mstring += "                       WHERE       SUD_Kbn = SUT_Kbn"
        mstring += " 					                AND SUD_Hid = ?"
        mstring += " 					                AND SUD_Sid = ?"
        mstring += " 			                        AND SUD_Uid = ?"
        mstring += "                       ), 0) AS E_BTime,"
        mstring += " 		        ISNULL((SELECT    	SUD_Data"
        mstring += "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        mstring += "                       WHERE       SUD_Kbn = SUT_Kbn"
        mstring += " 					                AND SUD_Hid = ?"
        mstring += " 					                AND SUD_Sid = ?"
        mstring += " 			                        AND SUD_Uid = ?"
        mstring += "                       ), '') AS E_Data"
        mstring += " FROM          [すうﾄﾚﾏｽﾀｰ]"
        mstring += " WHERE         SUT_Kbn = ?"

        mCmd = New OleDb.OleDbCommand(mstring, DbConnection)
        ' OleDb binds ? placeholders by position, not by name. These must be added in query order:
        ' Hid, Sid and Uid for each subquery, then Kbn. A Nothing id is sent as an empty string.
        mCmd.Parameters.AddWithValue("@Hid1", If(gHId, ""))
        mCmd.Parameters.AddWithValue("@Sid1", If(gSId, ""))
        mCmd.Parameters.AddWithValue("@Uid1", If(gUId, ""))
        mCmd.Parameters.AddWithValue("@Hid2", If(gHId, ""))
        mCmd.Parameters.AddWithValue("@Sid2", If(gSId, ""))
        mCmd.Parameters.AddWithValue("@Uid2", If(gUId, ""))
        mCmd.Parameters.AddWithValue("@Kbn", gMkbn)
        Try
            mReder = mCmd.ExecuteReader()
            If mReder.Read = True Then
                ' The tags keep the raw values, while Text shows them with the seconds suffix.
                GcLTime1.Tag = mReder("SUT_Time1")
                GcLTime2.Tag = mReder("SUT_Time2")
                GcLTime3.Tag = mReder("SUT_Time3")
                GcLBTime.Tag = mReder("E_BTime")
                GcLTime1.Text = mReder("SUT_Time1") & "秒"
                GcLTime2.Text = mReder("SUT_Time2") & "秒"
                GcLTime3.Text = mReder("SUT_Time3") & "秒"
                GcLBTime.Text = mReder("E_BTime") & "秒"
                GcButtonPlayback.Tag = mReder("E_Data")
                ' Playback is enabled only when stored data exists.
                If Len(GcButtonPlayback.Tag) <> 0 Then
                    GcButtonPlayback.Enabled = True
                End If
                ' gBTime is updated only when a master row exists; the Else branch leaves it
                ' unchanged.
                gBTime = mReder("E_BTime")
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
            ' Errors are shown to the user and not rethrown, so Close_Data and the rest of the
            ' method still run.
            MessageBox.Show(ex.Message)
        End Try
        ' The connection is closed before ベストチェック is called, and the refresh afterwards repaints
        ' the updated labels.
        Close_Data()

        ベストチェック()

        Me.Refresh()
        '-----------------------------------------------


    End Sub

End Class
