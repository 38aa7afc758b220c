' Runs a full-screen nine-by-nine multiplication grid drill form. On load it records every
' control's designed layout, maximizes the form, rescales that layout to the window, and gathers
' the operand and answer labels into arrays. It then reads the target times and the user's best
' time for the current drill kind gMkbn from the database and marks which targets the best time
' meets. iniResize must run before Set_Resize, because both walk the same control array all and
' pair it by position with alData. The start, again and end buttons hand control to 開始処理 and 終了処理.
Partial Public Class f演習九九ます計算
    Inherits System.Windows.Forms.Form

    Friend WithEvents Lname As Label
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PicOu As PictureBox
    Friend WithEvents GcLabelMsg2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg1 As GrapeCity.Win.Buttons.GcLabel

    '**************************************************
    '　リサイズ用
    '**************************************************
    Private Sub iniResize()
        ' Builds alData as a snapshot of the designed layout: entry 0 holds the form size, and
        ' entry i holds the position, size, font and visibility of the i-th control in all, so
        ' alData has one more entry than all.
        Dim ky As KeyState
        all = GetAllControls(Me)        'フォーム上にある全てのコントロールを配列に収める
        alData = New ArrayList()        'ArrayList初期化
        inCnt = 0
        ky.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(ky)
        For Each con As Control In all
            Console.WriteLine(con.Name & con.Location.X)
            inCnt = inCnt + 1
            ky.inPoint = New Point(con.Location.X, con.Location.Y)
            ky.inSizet = New Size(con.Size.Width, con.Size.Height)
            ' A new Font is built from the current one's values so the recorded size stays the
            ' unscaled design size after Set_Resize replaces con.Font.
            ky.inFont = New Font(con.Font.Name, con.Font.Size, con.Font.Style, con.Font.Unit)
            ky.inVisible = con.Visible
            ' Each control is hidden once recorded, and Set_Resize restores the recorded
            ' visibility only after it has moved and scaled the control.
            con.Visible = False
            alData.Add(ky)
        Next
        ky = DirectCast(alData(0), KeyState)
    End Sub

    ''' <summary>
    ''' topの下にある(top自身は含まない)全てのコントロールを返す
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        ' Walks the tree depth first: each child is added, then all of its descendants, before the
        ' next sibling. A control with no children yields an empty array, and the fixed order is
        ' what lets Set_Resize match all to alData by index.
        Dim controls As New ArrayList()
        For Each c As Control In top.Controls
            controls.Add(c)
            controls.AddRange(GetAllControls(c))
        Next
        Return DirectCast(
            controls.ToArray(GetType(Control)), Control())
    End Function

    Private Sub Set_Resize()
        Dim ky As KeyState
        inCnt = 0
        ' Entry 0 is the form size recorded by iniResize, used only for the centering offset; the
        ' scale factor comes from the fixed 960 by 540 design size.
        ky = DirectCast(alData(inCnt), KeyState)

        Dim wx, wy, r, nx, ny As Double
        wx = Me.Size.Width / 960
        wy = Me.Size.Height / 540
        nx = 0
        ny = 0
        ' The smaller ratio is used so the layout keeps its aspect and fits, and the spare space
        ' on the other axis is split evenly as an offset; for a 2560 by 1080 window, wx is about
        ' 2.67 and wy is 2, so r is 2, and with a recorded width of 960, nx is (2560 - 1920) / 2 =
        ' 320.
        If wx > wy Then
            r = wy
            nx = (Me.Size.Width - ky.inSizet.Width * r) / 2
        Else
            ' Equal ratios also land here: a 1920 by 1080 window gives r = 2, and with a recorded
            ' height of 540, ny = 0.
            r = wx
            ny = (Me.Size.Height - ky.inSizet.Height * r) / 2
        End If

        For Each con As Control In all
            inCnt = inCnt + 1
            ' inCnt is advanced before the read, so the first control takes entry 1 and the form
            ' entry is skipped.
            ky = DirectCast(alData(inCnt), KeyState)
            con.Location = New Point(ky.inPoint.X * r + nx, ky.inPoint.Y * r + ny)
            con.Size = New Size(ky.inSizet.Width * r, ky.inSizet.Height * r)
            ' Font size is scaled by the same r, so text grows and shrinks with its control.
            con.Font = New Font(ky.inFont.Name, ky.inFont.Size * r, ky.inFont.Style, ky.inFont.Unit)
            con.Visible = ky.inVisible
        Next

    End Sub
    Private Sub f演習九九ます計算_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only ENS_Mcnt of this content row is used, for the target label at the end of Load.
        Dim wCon As ContentsData = arContentsData(CurrentRow)

        ' The layout is recorded before maximizing, so the snapshot holds the designed sizes
        ' rather than the maximized ones.
        Call iniResize()                        'リサイズ初期処理
        WindowState = FormWindowState.Maximized ' 最大化
        ' Only kinds 11, 12 and 13 set a title; any other value leaves Lname as designed.
        Select Case gMkbn
            Case 11
                Lname.Text = "九九ます計算（きほん）"
            Case 12
                Lname.Text = "九九ます計算（おうよう１）"
            Case 13
                Lname.Text = "九九ます計算（おうよう２）"
        End Select
        Call Set_Resize()       'リサイズ
        Me.Refresh()            '再描画
        ' 左側の値のラベル配列初期化
        _leftOperands(1) = TextLabel1
        _leftOperands(2) = TextLabel2
        _leftOperands(3) = TextLabel3
        _leftOperands(4) = TextLabel4
        _leftOperands(5) = TextLabel5
        _leftOperands(6) = TextLabel6
        _leftOperands(7) = TextLabel7
        _leftOperands(8) = TextLabel8
        _leftOperands(9) = TextLabel9
        ' 上側の値のラベル配列初期化
        _bottomLabels(1) = SecondaryLabel1
        _bottomLabels(2) = SecondaryLabel2
        _bottomLabels(3) = SecondaryLabel3
        _bottomLabels(4) = SecondaryLabel4
        _bottomLabels(5) = SecondaryLabel5
        _bottomLabels(6) = SecondaryLabel6
        _bottomLabels(7) = SecondaryLabel7
        _bottomLabels(8) = LabelL8
        _bottomLabels(9) = LabelL9
        ' そのた回答ラベル・テキスト配列初期化
        LAnswer(1, 1) = Label11
        LAnswer(1, 2) = Label12
        LAnswer(1, 3) = Label13
        LAnswer(1, 4) = Label14
        LAnswer(1, 5) = Label15
        LAnswer(1, 6) = Label16
        LAnswer(1, 7) = Label17
        LAnswer(1, 8) = Label18
        LAnswer(1, 9) = Label19

        LAnswer(2, 1) = Label21
        LAnswer(2, 2) = Label22
        LAnswer(2, 3) = Label23
        LAnswer(2, 4) = Label24
        LAnswer(2, 5) = Label25
        LAnswer(2, 6) = Label26
        LAnswer(2, 7) = Label27
        LAnswer(2, 8) = Label28
        LAnswer(2, 9) = Label29

        LAnswer(3, 1) = Label31
        LAnswer(3, 2) = Label32
        LAnswer(3, 3) = Label33
        LAnswer(3, 4) = Label34
        LAnswer(3, 5) = Label35
        LAnswer(3, 6) = Label36
        LAnswer(3, 7) = Label37
        LAnswer(3, 8) = Label38
        LAnswer(3, 9) = Label39

        LAnswer(4, 1) = Label41
        LAnswer(4, 2) = Label42
        LAnswer(4, 3) = Label43
        LAnswer(4, 4) = Label44
        LAnswer(4, 5) = Label45
        LAnswer(4, 6) = Label46
        LAnswer(4, 7) = Label47
        LAnswer(4, 8) = Label48
        LAnswer(4, 9) = Label49

        LAnswer(5, 1) = Label51
        LAnswer(5, 2) = Label52
        LAnswer(5, 3) = Label53
        LAnswer(5, 4) = Label54
        LAnswer(5, 5) = Label55
        LAnswer(5, 6) = Label56
        LAnswer(5, 7) = Label57
        LAnswer(5, 8) = Label58
        LAnswer(5, 9) = Label59

        LAnswer(6, 1) = Label61
        LAnswer(6, 2) = Label62
        LAnswer(6, 3) = Label63
        LAnswer(6, 4) = Label64
        LAnswer(6, 5) = Label65
        LAnswer(6, 6) = Label66
        LAnswer(6, 7) = Label67
        LAnswer(6, 8) = Label68
        LAnswer(6, 9) = Label69

        LAnswer(7, 1) = Label71
        LAnswer(7, 2) = Label72
        LAnswer(7, 3) = Label73
        LAnswer(7, 4) = Label74
        LAnswer(7, 5) = Label75
        LAnswer(7, 6) = Label76
        LAnswer(7, 7) = CellLabel77
        LAnswer(7, 8) = CellLabel78
        LAnswer(7, 9) = CellLabel79

        LAnswer(8, 1) = CellLabel81
        LAnswer(8, 2) = CellLabel82
        LAnswer(8, 3) = CellLabel83
        LAnswer(8, 4) = CellLabel84
        LAnswer(8, 5) = CellLabel85
        LAnswer(8, 6) = CellLabel86
        LAnswer(8, 7) = CellLabel87
        LAnswer(8, 8) = CellLabel88
        LAnswer(8, 9) = CellLabel89

        LAnswer(9, 1) = CellLabel91
        LAnswer(9, 2) = CellLabel92
        LAnswer(9, 3) = CellLabel93
        LAnswer(9, 4) = CellLabel94
        LAnswer(9, 5) = CellLabel95
        LAnswer(9, 6) = CellLabel96
        LAnswer(9, 7) = CellLabel97
        LAnswer(9, 8) = CellLabel98
        LAnswer(9, 9) = CellLabel99
        ' タイム表示
        タイム表示()
        ' StrConv with vbWide turns the level into full-width characters to match the surrounding
        ' full-width text.
        GcLabelLv.Text = "＜" + gTitle + "　レベル" + StrConv(gMonLv, vbWide) + "＞"

        GcLabel.Text = "もくひょうタイム" & wCon.ENS_Mcnt & "秒"
        ' Gives the start button the initial focus.
        GcButtonStartB.Select()
    End Sub
    ''' <summary>
    ''' タイム表示
    ''' </summary>
    Private Sub タイム表示()
        ' Works between Connect_Data and Close_Data, reading one master row for gMkbn; each time
        ' label gets its raw value in Tag, which ベストチェック compares, and the value with 秒 in Text.
        Dim wSql As String                  'ＳＱＬ
        Dim wCom As OleDb.OleDbCommand      'コマンド
        Dim dr As OleDb.OleDbDataReader     'レコード
        Dim wTime(4) As Integer

        Connect_Data()
        ' The playback button starts disabled with an empty Tag and is enabled only when a saved
        ' E_Data value is found.
        GcButtonPlayback.Tag = ""
        GcButtonPlayback.Enabled = False
        ' SQLの設定
        wSql = ""
        wSql = wSql & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' Both correlated subqueries look up the same user's progress row for this kind, ISNULL
        ' giving 0 for the best time and an empty string for the data when the user has no row.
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

        ' SQLの設定
        wCom = New OleDb.OleDbCommand(wSql, DbConnection)
        ' OleDb placeholders are positional, so these six values must stay in this order, the
        ' identifier triple once for each subquery; appending an empty string turns Nothing into
        ' an empty string.
        wCom.Parameters.AddWithValue("?", gHId & "")
        wCom.Parameters.AddWithValue("?", gSId & "")
        wCom.Parameters.AddWithValue("?", gUId & "")
        wCom.Parameters.AddWithValue("?", gHId & "")
        wCom.Parameters.AddWithValue("?", gSId & "")
        wCom.Parameters.AddWithValue("?", gUId & "")
        Try
            dr = wCom.ExecuteReader()
            If dr.Read() Then
                GcLTime1.Tag = dr("SUT_Time1")
                GcLTime2.Tag = dr("SUT_Time2")
                GcLTime3.Tag = dr("SUT_Time3")
                GcLBTime.Tag = dr("E_BTime")
                GcLTime1.Text = dr("SUT_Time1") & "秒"
                GcLTime2.Text = dr("SUT_Time2") & "秒"
                GcLTime3.Text = dr("SUT_Time3") & "秒"
                GcLBTime.Text = dr("E_BTime") & "秒"
                GcButtonPlayback.Tag = dr("E_Data")
                If Len(GcButtonPlayback.Tag) <> 0 Then
                    GcButtonPlayback.Enabled = True
                End If
                ' gBTime is set only when a master row exists; otherwise it keeps its earlier
                ' value.
                gBTime = dr("E_BTime")
            Else
                ' With no master row every time shows as zero, and the zero best time makes
                ' ベストチェック mark nothing.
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
            ' Errors are only shown in a message box; Close_Data and ベストチェック still run afterwards.
            MessageBox.Show(ex.Message)
        End Try
        Close_Data()
        'タイムチェック
        ベストチェック()
        Me.Refresh()        '再描画
    End Sub
    ''' <summary>
    ''' タイムチェック
    ''' </summary>
    Private Sub ベストチェック()
        ' gOkbn(1) ends as the highest-numbered target met, or 0 when none is met or no best time
        ' is recorded; the checks run 1, 2, 3 and each match overwrites the last, so targets 60,
        ' 45 and 30 with a best of 40 show labels 1 and 2 and leave gOkbn(1) at 2.
        gOkbn(1) = 0
        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then
                CounterLabel1.Visible = True
                gOkbn(1) = 1
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then
                CounterLabel2.Visible = True
                gOkbn(1) = 2
            End If
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then
                CounterLabel3.Visible = True
                gOkbn(1) = 3
            End If
        End If
        Me.Refresh()        '再描画
    End Sub
    ''' <summary>
    ''' Start and again both call 開始処理 with True, so a retry takes the same start path as the first
    ''' run.
    ''' </summary>
    Private Sub GcButtonStartB_Click(sender As Object, e As EventArgs) Handles GcButtonStartB.Click
        Call 開始処理(True)
    End Sub
    Private Sub GcButtonAgainB_Click(sender As Object, e As EventArgs) Handles GcButtonAgainB.Click
        Call 開始処理(True)
    End Sub
    ''' <summary>
    ''' The end button passes control to 終了処理.
    ''' </summary>
    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        Call 終了処理()
    End Sub

End Class
