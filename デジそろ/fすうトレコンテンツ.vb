''' <summary>
''' Shows a menu of thirteen drill buttons, marks each drill the current user has already passed,
''' and opens the chosen drill form. On load, iniResize records every nested control's layout and
''' hides it. The form is then maximized, and Set_Resize rescales everything from those records.
''' PG処理 then fills the button and icon arrays, which 合格処理 needs before it can match database rows
''' to icons. Clicking a level button sets the shared drill kind and log fields, opens a form and
''' closes this one.
''' </summary>
Public Class fすうトレコンテンツ
    ''' <summary>
    ''' OBBt, OBPic and Ekbn are used at indexes 1 to 13 only; slot 0 stays empty, and the same
    ''' index ties a button, its pass icon and its drill kind together.
    ''' </summary>
    Private OBBt(16)
    Private OBPic(16)
    Private Ekbn(16) As Integer
    '-------------------------------------------------------------
    '   画面サイズ自動変更処理
    Private Structure ControlLayoutInfo
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
    ''' <summary>
    ''' all and alData must stay in the same order, because Set_Resize pairs each control with its
    ''' recorded layout by position alone.
    ''' </summary>
    Private all() As Control
    Private inCnt As Integer
    Private wMpg As Integer
    Private wPg As Integer
    Private wFont As Font
    Private alData As ArrayList
    '   ■コメント■
    '   画面全体を再表示を行う場合、効果的なタイミングで処理をCALLすればOK(アクセス可能)

    '---------------------------------------------------------

    ' サイズとフォント変更のための初期処理
    Private Sub iniResize()

        Dim data As ControlLayoutInfo                   'フォーム情報の取得
        all = GetAllControls(Me)                        '配下の全コントロール数をセット
        alData = New ArrayList

        inCnt = 0
        ' Entry 0 holds only the form's own starting size; control entries start at index 1, which
        ' is why both loops increment inCnt before reading.
        data.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(data)

        For Each ct As Control In all
            Console.WriteLine(ct.Name & ct.Location.X)
            inCnt += 1
            data.inPoint = New Point(ct.Location.X, ct.Location.Y)
            data.inSizet = New Size(ct.Size.Width, ct.Size.Height)
            data.inFont = New Font(ct.Font.Name, ct.Font.Size, ct.Font.Style)
            data.inVisible = ct.Visible
            ' Controls stay hidden until Set_Resize restores their recorded visibility, so they
            ' never show at their unscaled positions.
            ct.Visible = False
            alData.Add(data)
        Next

        data = CType(alData(0), ControlLayoutInfo)

    End Sub

    '  すべてのコントロールを取得
    Public Function GetAllControls(ByVal top As Control) As Control()

        Dim tree As New ArrayList
        For Each child As Control In top.Controls
            tree.Add(child)
            ' The walk is depth-first with each parent before its descendants, and iniResize and
            ' Set_Resize both rely on this fixed order.
            tree.AddRange(GetAllControls(child))

        Next
        Return tree.ToArray(GetType(Control))

    End Function

    '   画面のリサイズ情報セット
    Private Sub Set_Resize()

        Dim nowresize, nowresize1, nowresize2 As Double
        Dim heightadd As Double = 0
        Dim widthadd As Double = 0
        Dim data As ControlLayoutInfo
        inCnt = 0
        data = CType(alData(inCnt), ControlLayoutInfo)

        ' The scale is taken against a 960x540 base, and the smaller ratio wins so everything
        ' fits. The leftover space on the other axis is split evenly as a margin, based on the
        ' recorded form size. For example, 1920x1200 gives ratios 2.0 and about 2.22, so the scale
        ' is 2.0, and a recorded height of 540 leaves heightadd = (1200 - 1080) / 2 = 60.
        nowresize1 = Me.Size.Width / 960
        nowresize2 = Me.Size.Height / 540
        If nowresize1 > nowresize2 Then
            nowresize = nowresize2
            widthadd = (Me.Size.Width - data.inSizet.Width * nowresize) / 2
        Else
            nowresize = nowresize1
            heightadd = (Me.Size.Height - data.inSizet.Height * nowresize) / 2
        End If

        For Each ct As Control In all
            inCnt += 1
            data = CType(alData(inCnt), ControlLayoutInfo)
            ct.Location = New Point(data.inPoint.X * nowresize + widthadd, data.inPoint.Y * nowresize + heightadd)
            ct.Size = New Size(data.inSizet.Width * nowresize, data.inSizet.Height * nowresize)
            ' The recorded font size is multiplied by the scale and applied as pixels, so text
            ' grows with the control.
            ct.Font = New Font(data.inFont.Name, data.inFont.Size * nowresize, data.inFont.Style, GraphicsUnit.Pixel)
            ct.Visible = data.inVisible
            If ct.Name = "LevelButton1" Then
                wFont = New Font(data.inFont.Name, data.inFont.Size * nowresize, data.inFont.Style, GraphicsUnit.Pixel)
            End If
        Next

    End Sub

    Private Sub fすうトレコンテンツ_Load(sender As Object, e As EventArgs) Handles Me.Load
        iniResize()                         ' サイズ変更を行う場合にコール（必須）

        ' Maximizing after iniResize means the recorded size is the pre-maximize one, and
        ' Set_Resize then scales up to the maximized window.
        Me.WindowState = FormWindowState.Maximized


        Lname.Text = "すうトレ"

        Set_Resize()                        'サイズ変更を行う場合にコール（必須）
        '★初期処理
        PG処理()
        ボタン表示処理()
        Me.Refresh()

    End Sub
    Private Sub GcButtonBack_Click(sender As Object, e As EventArgs) Handles GcButtonBack.Click
        PlaySound(My.Resources.sousa)
        fそろばんメニュー.Show()
        Me.Close()
    End Sub
    Private Sub PG処理()
        OBBt(1) = LevelButton1
        OBBt(2) = LevelButton2
        OBBt(3) = LevelButton3
        OBBt(4) = LevelButton4
        OBBt(5) = LevelButton5
        OBBt(6) = LevelButton6
        OBBt(7) = LevelButton7
        OBBt(8) = LevelButton8
        OBBt(9) = LevelButton9
        OBBt(10) = LevelButton10
        OBBt(11) = LevelButton11
        OBBt(12) = LevelButton12
        OBBt(13) = LevelButton13

        OBPic(1) = CountIcon1
        OBPic(2) = CountIcon2
        OBPic(3) = CountIcon3
        OBPic(4) = CountIcon4
        OBPic(5) = CountIcon5
        OBPic(6) = CountIcon6
        OBPic(7) = CountIcon7
        OBPic(8) = CountIcon8
        OBPic(9) = CountIcon9
        OBPic(10) = CountIcon10
        OBPic(11) = CountIcon11
        OBPic(12) = CountIcon12
        OBPic(13) = CountIcon13

        ' A button's Tag is the drill kind it opens (gMkbn), which is SUD_Kbn in [すうﾄﾚ進捗ﾃﾞｰﾀ].
        For i = 1 To 13
            ' Each button's Tag must convert to an integer; a missing or non-numeric Tag makes
            ' CInt throw here during load.
            Ekbn(i) = CInt(OBBt(i).Tag)     'すうトレ区分をセット
        Next
    End Sub

    Private Sub ボタン表示処理()
        Call 合格処理()
    End Sub

    Private Sub 合格処理()
        Dim sql As String
        Connect_Data()
        ' A drill is passed when its best time is set (not 0) and within SUT_Time1, as the
        ' drills judge it in their ベストチェック.
        sql = ""
        sql &= " SELECT        SUD_Kbn"
        sql &= " FROM          [すうﾄﾚ進捗ﾃﾞｰﾀ] INNER JOIN [すうﾄﾚﾏｽﾀｰ] ON SUT_Kbn = SUD_Kbn"
        sql &= " WHERE         SUD_Hid = ?"
        sql &= "               AND SUD_Sid = ?"
        sql &= "               AND SUD_Uid = ?"
        sql &= "               AND SUD_Time <> 0"
        sql &= "               AND SUD_Time <= SUT_Time1"
        Dim com As New OleDb.OleDbCommand(sql, DbConnection)
        ' OleDb parameters bind by position, so these three must stay in the same order as the ?
        ' marks; a Nothing ID is sent as an empty string.
        com.Parameters.AddWithValue("?", If(gHId, ""))
        com.Parameters.AddWithValue("?", If(gSId, ""))
        com.Parameters.AddWithValue("?", If(gUId, ""))
        Try
            Dim dr As OleDb.OleDbDataReader = com.ExecuteReader()
            Do While dr.Read = True
                ' Each passed drill kind is checked against all thirteen buttons. Icons are only
                ' ever made visible here and never hidden.
                For i = 1 To 13
                    If Ekbn(i) = CInt(dr("SUD_Kbn")) Then
                        OBPic(i).Visible = True
                    End If
                Next
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Close_Data runs after the Try block, so the connection is closed whether the query
        ' succeeded or showed an error.
        Close_Data()
    End Sub

    Private Sub BLv_Click(sender As Object, e As EventArgs) Handles LevelButton8.Click, LevelButton7.Click, LevelButton6.Click,
        LevelButton1.Click, LevelButton2.Click, LevelButton3.Click, LevelButton4.Click, LevelButton5.Click, LevelButton9.Click, LevelButton10.Click,
        LevelButton11.Click, LevelButton12.Click, LevelButton13.Click

        PlaySound(My.Resources.sousa)
        gLOG_Data = ""
        gMkbn = CInt(CType(sender, Button).Tag)
        gLOG_Sccd = gMkbn

        ' Kinds 3, 4, 5 and 9 open the same form, as do 11 to 13; gMkbn set above tells that form
        ' which variant to run. A Tag outside 1 to 13 opens nothing, but this menu still closes.
        Select Case (CType(sender, Button).Tag)
            Case 1
                NumberSearch5Form.Show()
            Case 2
                NumberSearchDrillForm.Show()
            Case 3
                fすうトレともだち.Show()
            Case 4
                fすうトレともだち.Show()
            Case 5
                fすうトレともだち.Show()
            Case 6
                fすうトレたりないかず.Show()
            Case 7
                fすうトレ十ます.Show()
            Case 8
                fすうトレ百ます.Show()
            Case 9
                fすうトレともだち.Show()
            Case 10
                '九九トレ
                '2018/09/19 九九ますに変更
                f九九トレコンテンツ.Show()
            Case 11
                f九九ます計算.Show()
            Case 12
                f九九ます計算.Show()
            Case 13
                f九九ます計算.Show()
        End Select
        ' Closing this menu after showing the drill leaves only the newly opened form on screen.
        Me.Close()
    End Sub

    Private Sub LevelButton12_Click(sender As Object, e As EventArgs) Handles LevelButton12.Click

    End Sub

End Class
