' Fits the drill screen's controls to the window and loads its time records. On load, iniResize
' walks every nested control depth-first and stores each one's design position, size, font and
' visibility in alData, after the form's own size at index 0, hiding each control as it goes.
' Set_Resize then replays that list in the same order, scaling everything from a 960×540 base and
' centering the content. The load handler also fills the 1-based label arrays, and タイム表示 reads the
' three target times and the user's best time into label Tags and Texts.
Partial Public Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

#Region "Resize処理"
    ''' <summary>
    ''' Must run once before any Set_Resize call, while controls still have their designer sizes,
    ''' because every later resize scales from these stored values rather than from the current
    ''' ones.
    ''' </summary>
    Private Sub iniResize()
        Dim k As New ControlLayout

        all = GetAllControls(Me)        'すべてのコントロール取得
        alData = New ArrayList()
        ' After the loop inCnt equals the number of controls recorded, so alData holds inCnt + 1
        ' entries with the form at index 0.
        inCnt = 0

        'フォームの初期Sizeを保存
        k.inSizet = New System.Drawing.Size(Me.Size.Width, Me.Size.Height)
        alData.Add(k)

        '全てのコントロール情報を保存
        For Each p As Control In all
            Console.WriteLine(p.Name & p.Location.X)
            inCnt = inCnt + 1
            k.inPoint = New System.Drawing.Point(p.Location.X, p.Location.Y)
            k.inSizet = New System.Drawing.Size(p.Size.Width, p.Size.Height)
            k.inFont = New System.Drawing.Font(p.Font.Name, p.Font.Size, p.Font.Style, p.Font.Unit)
            k.inVisible = p.Visible
            ' Each control stays hidden until Set_Resize places it and puts back the Visible value
            ' recorded here.
            p.Visible = False
            alData.Add(k)
        Next
        k = alData(0)
    End Sub

    ''' <summary>
    ''' Returns controls in pre-order: each child comes just before its own descendants, and a
    ''' control with no children yields an empty array. Set_Resize relies on this order matching
    ''' alData.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim al As New ArrayList()

        For Each c As Control In top.Controls
            '再帰的に子コントロールを取得
            al.Add(c)
            al.AddRange(GetAllControls(c))
        Next
        Return DirectCast(al.ToArray(GetType(Control)), Control())
    End Function

    Private Sub Set_Resize()
        Dim k As New ControlLayout

        '最初の1回
        inCnt = 0
        ' Index 0 is the form's initial size saved by iniResize and is used only for the centering
        ' offset below.
        k = alData(inCnt)
        Dim baseW As Double = CDbl(Me.Size.Width) / 960
        Dim baseH As Double = CDbl(Me.Size.Height) / 540
        Dim baseR As Double
        Dim X0 As Double = 0
        Dim Y0 As Double = 0

        ' The smaller of the two ratios is used so the layout fits both ways. For example, a
        ' 1920×1200 window gives baseW 2 and baseH about 2.22, so baseR is 2, and with a 540-high
        ' initial form Y0 = (1200 − 1080) / 2 = 60 px of top margin.
        If baseW > baseH Then
            baseR = baseH
            X0 = (Me.Size.Width - k.inSizet.Width * baseR) / 2
        Else
            baseR = baseW
            Y0 = (Me.Size.Height - k.inSizet.Height * baseR) / 2
        End If

        '全てのコントロール情報を変更
        For Each p As Control In all
            ' Walks `all` in the same order iniResize stored it, so alData(inCnt) is the record
            ' for p.
            inCnt = inCnt + 1           '0はFormなので1から処理する
            k = alData(inCnt)
            ' Every control gets the scaled design position plus the centering offset, rounded to
            ' whole pixels by CInt.
            p.Location = New System.Drawing.Point(CInt(k.inPoint.X * baseR + X0), CInt(k.inPoint.Y * baseR + Y0))
            p.Size = New System.Drawing.Size(CInt(k.inSizet.Width * baseR), CInt(k.inSizet.Height * baseR))
            ' The font size is scaled by the same ratio, so text grows and shrinks with its
            ' control.
            p.Font = New System.Drawing.Font(k.inFont.Name, k.inFont.Size * baseR, k.inFont.Style, k.inFont.Unit)
            p.Visible = k.inVisible
        Next
    End Sub
#End Region

    ''' <summary>
    ''' The order matters: sizes are recorded before maximizing, and the label arrays are filled
    ''' only after scaling.
    ''' </summary>
    Private Sub HandleFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        'コントロールのサイズ変更対象記録
        iniResize()                     'Form_Loadで記録
        ' Maximizing after iniResize means the stored values stay the designer ones, and
        ' Set_Resize then scales them to the full screen.
        Me.WindowState = FormWindowState.Maximized
        'トレーニングタイトル名設定
        Lname.Text = "１０さがし"

        Set_Resize()                    'Form_Resizeで常に処理
        Me.Refresh()

        ' The arrays are used from index 1, so slot 0 (and row/column 0 of LAnswer) is left empty.
        _cellLabels(1) = GcLT1 : _cellLabels(2) = GcLT2 : _cellLabels(3) = GcLT3
        _cellLabels(4) = GcLT4 : _cellLabels(5) = GcLT5 : _cellLabels(6) = GcLT6
        _cellLabels(7) = GcLT7 : _cellLabels(8) = GcLT8 : _cellLabels(9) = GcLT9
        '
        _labelLeft(1) = GcLL1 : _labelLeft(2) = GcLL2 : _labelLeft(3) = SpareLabel3
        _labelLeft(4) = SpareLabel4 : _labelLeft(5) = SpareLabel5 : _labelLeft(6) = SpareLabel6
        _labelLeft(7) = HintLabel7 : _labelLeft(8) = HintLabel8 : _labelLeft(9) = HintLabel9
        '
        LAnswer(1, 1) = GcL11 : LAnswer(1, 2) = GcL12 : LAnswer(1, 3) = GcL13
        LAnswer(1, 4) = GcL14 : LAnswer(1, 5) = GcL15 : LAnswer(1, 6) = GcL16
        LAnswer(1, 7) = GcL17 : LAnswer(1, 8) = GcL18 : LAnswer(1, 9) = GcL19
        '
        LAnswer(2, 1) = GcL21 : LAnswer(2, 2) = GcL22 : LAnswer(2, 3) = GcL23
        LAnswer(2, 4) = GcL24 : LAnswer(2, 5) = GcL25 : LAnswer(2, 6) = GcL26
        LAnswer(2, 7) = GcL27 : LAnswer(2, 8) = GcL28 : LAnswer(2, 9) = GcL29
        '
        LAnswer(3, 1) = AnswerLabel31 : LAnswer(3, 2) = AnswerLabel32 : LAnswer(3, 3) = AnswerLabel33
        LAnswer(3, 4) = AnswerLabel34 : LAnswer(3, 5) = AnswerLabel35 : LAnswer(3, 6) = AnswerLabel36
        LAnswer(3, 7) = AnswerLabel37 : LAnswer(3, 8) = GcL38 : LAnswer(3, 9) = GcL39
        '
        LAnswer(4, 1) = AnswerLabel41 : LAnswer(4, 2) = AnswerLabel42 : LAnswer(4, 3) = AnswerLabel43
        LAnswer(4, 4) = AnswerLabel44 : LAnswer(4, 5) = AnswerLabel45 : LAnswer(4, 6) = AnswerLabel46
        LAnswer(4, 7) = AnswerLabel47 : LAnswer(4, 8) = AnswerLabel48 : LAnswer(4, 9) = AnswerLabel49
        '
        LAnswer(5, 1) = AnswerLabel51 : LAnswer(5, 2) = AnswerLabel52 : LAnswer(5, 3) = AnswerLabel53
        LAnswer(5, 4) = AnswerLabel54 : LAnswer(5, 5) = AnswerLabel55 : LAnswer(5, 6) = AnswerLabel56
        LAnswer(5, 7) = AnswerLabel57 : LAnswer(5, 8) = AnswerLabel58 : LAnswer(5, 9) = AnswerLabel59
        '
        LAnswer(6, 1) = AnswerLabel61 : LAnswer(6, 2) = AnswerLabel62 : LAnswer(6, 3) = AnswerLabel63
        LAnswer(6, 4) = AnswerLabel64 : LAnswer(6, 5) = AnswerLabel65 : LAnswer(6, 6) = AnswerLabel66
        LAnswer(6, 7) = AnswerLabel67 : LAnswer(6, 8) = AnswerLabel68 : LAnswer(6, 9) = AnswerLabel69
        '
        LAnswer(7, 1) = AnswerLabel71 : LAnswer(7, 2) = AnswerLabel72 : LAnswer(7, 3) = AnswerLabel73
        LAnswer(7, 4) = AnswerLabel74 : LAnswer(7, 5) = AnswerLabel75 : LAnswer(7, 6) = AnswerLabel76
        LAnswer(7, 7) = AnswerLabel77 : LAnswer(7, 8) = AnswerLabel78 : LAnswer(7, 9) = AnswerLabel79
        '
        LAnswer(8, 1) = AnswerLabel81 : LAnswer(8, 2) = AnswerLabel82 : LAnswer(8, 3) = AnswerLabel83
        LAnswer(8, 4) = AnswerLabel84 : LAnswer(8, 5) = AnswerLabel85 : LAnswer(8, 6) = AnswerLabel86
        LAnswer(8, 7) = AnswerLabel87 : LAnswer(8, 8) = AnswerLabel88 : LAnswer(8, 9) = AnswerLabel89
        '
        LAnswer(9, 1) = AnswerLabel91 : LAnswer(9, 2) = AnswerLabel92 : LAnswer(9, 3) = AnswerLabel93
        LAnswer(9, 4) = AnswerLabel94 : LAnswer(9, 5) = AnswerLabel95 : LAnswer(9, 6) = AnswerLabel96
        LAnswer(9, 7) = AnswerLabel97 : LAnswer(9, 8) = AnswerLabel98 : LAnswer(9, 9) = AnswerLabel99


        'ﾀｲﾑ表示
        タイム表示()

        'Select（フォーカス)を移す
        GcButtonStartB.Select()

    End Sub

    Private Sub タイム表示()
        Dim bstm(4) As Integer
        Dim sSql As String
        Dim com As OleDb.OleDbCommand
        Dim dR As OleDb.OleDbDataReader

        Call Database.Connect_Data()

        '２．SQL文の作成
        sSql = ""
        sSql = sSql & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        ' ISNULL returns 0 when the user has no progress row for this kind, so E_BTime is never
        ' null.
        sSql = sSql & " " & vbTab & vbTab & "        ISNULL((SELECT    " & vbTab & "SUD_Time"
        sSql = sSql & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        sSql = sSql & "                       WHERE       SUD_Kbn = SUT_Kbn"
        sSql = sSql & " " & vbTab & vbTab & vbTab & vbTab & vbTab & "                AND SUD_Hid = ?"
        sSql = sSql & " " & vbTab & vbTab & vbTab & vbTab & vbTab & "                AND SUD_Sid = ?"
        sSql = sSql & " " & vbTab & vbTab & vbTab & "                        AND SUD_Uid = ?"
        sSql = sSql & "                       ), 0) AS E_BTime"
        sSql = sSql & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        ' gMkbn is placed straight into the text and picks the master row for the current drill
        ' kind.
        sSql = sSql & " WHERE         SUT_Kbn = " & gMkbn

        '３．SQLコマンドオブジェクトの作成
        '４．クエリーの実行（データリーダーオブジェクトの取得）
        com = New OleDb.OleDbCommand(sSql, Database.DbConnection)
        ' OleDb binds "?" markers by position, so these three must be added in the order Hid, Sid,
        ' Uid. A Nothing ID is sent as an empty string.
        com.Parameters.AddWithValue("@SUD_Hid", If(gHId, ""))
        com.Parameters.AddWithValue("@SUD_Sid", If(gSId, ""))
        com.Parameters.AddWithValue("@SUD_Uid", If(gUId, ""))

        Try
            dR = com.ExecuteReader
            ' Only the first row is read. Tags keep the raw values and Texts show them with a
            ' seconds suffix.
            If dR.Read Then

                GcLTime1.Tag = dR.Item("SUT_Time1")
                GcLTime2.Tag = dR.Item("SUT_Time2")
                GcLTime3.Tag = dR.Item("SUT_Time3")
                GcLBTime.Tag = dR.Item("E_BTime")

                GcLTime1.Text = dR.Item("SUT_Time1") & "秒"
                GcLTime2.Text = dR.Item("SUT_Time2") & "秒"
                GcLTime3.Text = dR.Item("SUT_Time3") & "秒"
                GcLBTime.Text = dR.Item("E_BTime") & "秒"
            Else
                ' No master row for this kind shows every time as zero.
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
            ' A query error only shows its message; the labels keep whatever they held before.
            MessageBox.Show(ex.Message)
        End Try

        ' Runs whether or not the query failed, since it is outside the Try block.
        Call Database.Close_Data()

        'ベストタイム・・・\マーク
        Call ベストチェック()

        Refresh()

    End Sub

End Class
