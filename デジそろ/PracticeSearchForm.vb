' Runs a timed drill on a 4 by 4 grid of labels in which the player must select every cell whose
' top number and left number add up to 5. On load the form records each control's design-time
' layout, rescales it to the maximized window, and reads the three target times and the user's
' best time from the database. The start and retry buttons shuffle 1 to 4 along the top and left
' edges, store each cell's sum in its Tag and start the stopwatch. Clicks toggle a cell between
' white and yellow only while Timer1 runs. The decide button stops timing, marks the cells, writes
' a log record and, on an all-correct run faster than the stored best, saves the new best and
' progress.
Imports System.Data.OleDb

Public Class PracticeSearchForm

    '//リサイズ用の変数//
    Dim all As Control()    'すべてのコントロールを列挙
    ''' <summary>
    ''' Cursor into alData shared by iniResize and Set_Resize; both reset it to 0 and step it once
    ''' per control.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' Entry 0 holds only the form's own size; entries 1 onward hold one ControlState per control.
    ''' </summary>
    Dim alData As ArrayList
    Private Structure ControlState
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean
    End Structure

    ''' <summary>
    ''' These arrays are used from index 1 to 4; index 0 is left empty.
    ''' </summary>
    Dim LT(4)     'Label Top
    Dim LL(4)     'Label Left
    ''' <summary>
    ''' Row index follows LL (left numbers) and column index follows LT (top numbers).
    ''' </summary>
    Dim LAnswer(4, 4) 'Label Table
    ''' <summary>
    ''' Filled by GetwSu with one ordering of the numbers 1 to 4 in slots 1 to 4.
    ''' </summary>
    Dim wSu(4) As Integer
    Dim sw As New Stopwatch()   '//コードで宣言//

    '//リサイズ　イニシャル//
    Private Sub iniResize()
        'All に全てのコントロールを収納する
        all = GetAllControls(Me)
        alData = New ArrayList()   '初期の位置、サイズ、フォントを収納
        inCnt = 0 'カウントの初期化
        Dim wAry As ControlState
        ' Only the size is set here, so entry 0 carries the form size that Set_Resize uses for
        ' centering.
        wAry.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(wAry)
        For Each c As Control In Me.all
            Console.WriteLine(c.Name & c.Location.X)
            inCnt = inCnt + 1
            wAry.inPoint = New Point(c.Location.X, c.Location.Y)         '　位置
            wAry.inSizet = New Size(c.Size.Width, c.Size.Height)         '　グラフィックオブジェクトのサイズ
            wAry.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style, c.Font.Unit)             '　フォント情報
            wAry.inVisible = c.Visible
            ' Controls stay hidden until Set_Resize restores each saved visibility, so the
            ' unscaled layout is never shown.
            c.Visible = False
            alData.Add(wAry)
        Next
        wAry = alData.Item(0)
    End Sub
    '//再帰的にコントロールをすべて取得するメソッド//
    Public Function GetAllControls(ByVal top As Control) _
        As Control()

        Dim al As System.Collections.ArrayList =
            New System.Collections.ArrayList()
        ' Each child is added before its own children, a depth-first order that Set_Resize relies
        ' on to match alData.
        For Each c As Control In top.Controls
            '子コントロールをリストに追加
            al.Add(c)
            '子コントロールに再帰する
            al.AddRange(GetAllControls(c))
        Next

        Return DirectCast(al.ToArray(GetType(Control)), Control())
    End Function

    '//画面表示のリサイズ（ウィンドウのサイズに合わせて拡大・縮小）//
    Private Sub Set_Resize()
        inCnt = 0
        Dim wLP As Double             '//比率計算//
        Dim wEF As Double             '//比率計算//
        Dim htw As ControlState = CType(alData.Item(inCnt), ControlState)                 '//寸法のため//
        Dim hf As Double
        Dim hw As Double
        Dim hw2 As Double
        ' The scale is the smaller of width/960 and height/540, so the layout keeps its
        ' proportions and fits both ways. For a 1920 by 1200 window, hf = 2 and wEF ≈ 2.22, so wLP
        ' = 2.
        hf = Me.Size.Width / 960     '//横の比率//
        wEF = Me.Size.Height / 540   '//縦の比率//
        hw = 0
        hw2 = 0
        ' The axis with spare room gets a centering offset from the stored form size; in the
        ' example above, with a stored height of 540, hw2 = (1200 - 1080) / 2 = 60.
        If hf > wEF Then
            wLP = wEF
            hw = (Me.Size.Width - (htw.inSizet.Width * wLP)) / 2
        Else
            wLP = hf
            hw2 = (Me.Size.Height - (htw.inSizet.Height * wLP)) / 2  '//基準との差//
        End If
        For Each wAllControl In Me.all
            inCnt = inCnt + 1
            htw = CType(alData.Item(inCnt), ControlState)
            '//ここで画像とサイズを表示//
            wAllControl.Location = New Point(((htw.inPoint.X * wLP) + hw), (htw.inPoint.Y * wLP) + hw2)
            wAllControl.Size = New Size(htw.inSizet.Width * wLP, htw.inSizet.Height * wLP)
            ' Fonts are rebuilt from the saved design size each time rather than from the current
            ' font, so repeated resizes do not compound.
            wAllControl.Font = New Font(htw.inFont.Name, CSng(htw.inFont.Size * wLP), htw.inFont.Style, htw.inFont.Unit)
            wAllControl.Visible = htw.inVisible
        Next
    End Sub

    Private Sub PracticeSearchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wEC As ContentsData = arContentsData.Item(CurrentRow)   '//教材ヘッダー//

        ' iniResize must run before the window is maximized so it captures the design-time layout
        ' that Set_Resize scales from.
        iniResize()   ' INI リサイズ
        Me.WindowState = FormWindowState.Maximized
        Lname.Text = "５さがし"


        Set_Resize()    '//コントロール全体のリサイズ//
        Me.Refresh()

        ' The grid labels are put into arrays so the drill code can reach them by row and column
        ' in loops.
        LT(1) = GcLT1
        LT(2) = GcLT2
        LT(3) = GcLT3
        LT(4) = GcLT4
        LL(1) = GcLL1
        LL(2) = GcLL2
        LL(3) = GcLL3
        LL(4) = GcLL4
        LAnswer(1, 1) = GcL11
        LAnswer(1, 2) = GcL12
        LAnswer(1, 3) = GcL13
        LAnswer(1, 4) = GcL14
        LAnswer(2, 1) = GcL21
        LAnswer(2, 2) = GcL22
        LAnswer(2, 3) = GcL23
        LAnswer(2, 4) = GcL24
        LAnswer(3, 1) = GcL31
        LAnswer(3, 2) = GcL32
        LAnswer(3, 3) = GcL33
        LAnswer(3, 4) = GcL34
        LAnswer(4, 1) = GcL41
        LAnswer(4, 2) = GcL42
        LAnswer(4, 3) = GcL43
        LAnswer(4, 4) = GcL44

        'タイム表示
        タイム表示()

        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"
        GcLabel.Text = "もくひょうタイム" & wEC.ENS_Mcnt & "秒　　たして５になるマスをクリック"
        GcButtonStartB.Select()   '//スタートボタンにカラーソルをセットする//
    End Sub

    '//タイム表示処理//
    Private Sub タイム表示()
        Dim wSQL As String
        Dim wCOM As OleDbCommand
        Dim wRD As OleDbDataReader
        Dim wBTime(4) As Integer

        Connect_Data()

        wSQL = ""
        ' The subquery returns this user's stored best time for the same drill category, or 0 when
        ' no progress row exists.
        wSQL = wSQL & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        wSQL = wSQL & " 		        ISNULL((SELECT    	SUD_Time"
        wSQL = wSQL & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        wSQL = wSQL & "                       WHERE       SUD_Kbn = SUT_Kbn"
        wSQL = wSQL & " 					                AND SUD_Hid = ?"
        wSQL = wSQL & " 					                AND SUD_Sid = ?"
        wSQL = wSQL & " 			                        AND SUD_Uid = ?"
        wSQL = wSQL & "                       ), 0) AS E_BTime"
        wSQL = wSQL & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        wSQL = wSQL & " WHERE         SUT_Kbn = ?"


        ' OleDb binds "?" placeholders by position, not by name, so the parameters must be added
        ' in the order Hid, Sid, Uid, Kbn.
        wCOM = New OleDbCommand(wSQL, DbConnection)
        wCOM.Parameters.AddWithValue("@Hid", gHId & "")
        wCOM.Parameters.AddWithValue("@Sid", gSId & "")
        wCOM.Parameters.AddWithValue("@Uid", gUId & "")
        wCOM.Parameters.AddWithValue("@Kbn", gMkbn)

        Try
            wRD = wCOM.ExecuteReader
            If wRD.Read Then
                ' Tags keep the raw numbers for later comparisons, while Text carries the display
                ' string with the seconds suffix.
                GcLTime1.Tag = wRD.Item("SUT_Time1")
                GcLTime2.Tag = wRD.Item("SUT_Time2")
                GcLTime3.Tag = wRD.Item("SUT_Time3")
                GcLBTime.Tag = wRD.Item("E_BTime")
                GcLTime1.Text = wRD.Item("SUT_Time1") & "秒"
                GcLTime2.Text = wRD.Item("SUT_Time2") & "秒"
                GcLTime3.Text = wRD.Item("SUT_Time3") & "秒"
                GcLBTime.Text = wRD.Item("E_BTime") & "秒"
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

        ' The Catch does not leave the method, so the connection is closed even after a query
        ' error.
        Close_Data()

        ベストチェック()
        Me.Refresh()

    End Sub

    Private Sub ベストチェック()
        ' Checks run in order 1 to 3, so gOkbn(1) ends as the highest target met. For example,
        ' with a best of 12.5 and targets 20, 15 and 10, markers 1 and 2 appear and gOkbn(1) = 2.
        ' This method only turns markers on.
        gOkbn(1) = 0

        If GcLBTime.Tag <> 0 Then
            If CDec(GcLBTime.Tag) <= CDec(GcLTime1.Tag) Then GcLC1.Visible = True : gOkbn(1) = 1
            If CDec(GcLBTime.Tag) <= CDec(GcLTime2.Tag) Then GcLC2.Visible = True : gOkbn(1) = 2
            If CDec(GcLBTime.Tag) <= CDec(GcLTime3.Tag) Then GcLC3.Visible = True : gOkbn(1) = 3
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

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        PlaySound(My.Resources.sousa)
        f演習コンテンツ.Show()
        Me.Close()
    End Sub

    Private Sub 開始処理()
        Dim wI As Integer
        Dim wJ As Integer

        GcLTime.Text = "0.00秒"
        For wI = 1 To 4
            LT(wI).Text = ""
            LL(wI).Text = ""
        Next
        For wI = 1 To 4
            For wJ = 1 To 4
                LAnswer(wI, wJ).Text = ""
                LAnswer(wI, wJ).BackColor = Color.White
                LAnswer(wI, wJ).Image = Nothing
            Next
        Next
        ' Refresh shows the cleared board before the UI thread blocks in the sleep below.
        Me.Refresh()

        PlaySound(My.Resources.countdown)

        ' Blocks the UI thread for 3.25 seconds, so no input is handled until the new numbers
        ' appear.
        Threading.Thread.Sleep(3250)

        ' Called twice to give the top and left edges independent orderings of 1 to 4.
        GetwSu()

        For wI = 1 To 4     '//上の数字の作成
            LT(wI).Text = wSu(wI)
        Next

        GetwSu()

        For wI = 1 To 4     '//左の数字の作成
            LL(wI).Text = wSu(wI)
        Next


        For wI = 1 To 4
            For wJ = 1 To 4
                ' Each Tag holds its column's top number plus its row's left number. Because both
                ' edges hold 1 to 4, each row and each column has exactly one cell that sums to 5
                ' (left 2 needs top 3). That gives four correct cells.
                LAnswer(wI, wJ).Tag = CInt(LT(wJ).Text) + CInt(LL(wI).Text)   '//フラグの設定//
            Next
        Next

        GcButtonDecide.Visible = True
        GcButtonDecide.Select()   '//けっていにカラーソルをセットする//
        Me.Refresh()

        '//ストップウオッチスタート//
        Timer1.Enabled = True
        ' Reset clears the time from the previous round before timing starts again.
        sw.Reset()        'ストップウオッチをリセット
        sw.Start()
    End Sub

    Private Sub 採点処理()
        Dim wI As Integer
        Dim wJ As Integer
        Dim wOK As Boolean
        Dim wR As ContentsData

        ' Timing stops first, and disabling Timer1 also stops GcLAnswer_Click from toggling cells
        ' during marking.
        sw.Stop()         '//競技終了//
        Timer1.Enabled = False
        GcButtonDecide.Visible = False

        wOK = True      '//採点のための準備//
        For wI = 1 To 4
            For wJ = 1 To 4
                ' A yellow cell is a selected one. Image kind 1 goes to a correct selection and
                ' kind 2 to a wrong selection or a missed 5. White cells that are not 5 get no
                ' mark, so wOK stays True only when the selection matches the set of 5 cells
                ' exactly.
                If CType(LAnswer(wI, wJ).BackColor, Color) = Color.Yellow And LAnswer(wI, wJ).Tag = 5 Then
                    LAnswer(wI, wJ).Image = Get_MarubatuSmall(LAnswer(wI, wJ), 1, 60, LAnswer(wI, wJ).Tag)
                ElseIf CType(LAnswer(wI, wJ).BackColor, Color) = Color.Yellow And LAnswer(wI, wJ).Tag <> 5 Then
                    LAnswer(wI, wJ).Image = Get_MarubatuSmall(LAnswer(wI, wJ), 2, 60, LAnswer(wI, wJ).Tag)
                    wOK = False     '//まちがいフラグ//
                ElseIf CType(LAnswer(wI, wJ).BackColor, Color) <> Color.Yellow And LAnswer(wI, wJ).Tag = 5 Then
                    LAnswer(wI, wJ).Image = Get_MarubatuSmall(LAnswer(wI, wJ), 2, 60, LAnswer(wI, wJ).Tag)
                    wOK = False     '//まちがいフラグ//
                End If
            Next
        Next
        GcButtonAgainB.Visible = True
        GcButtonAgainB.Select()   '//もういちどボタンにカラーソルをセットする//
        GcLM4.Text = ""           '//しんきろくのみクリア//


        wR = arContentsData.Item(CurrentRow)  '//ヘッダーの読込//

        ' After a full success the retry button is hidden again, leaving only the end button.
        If wOK = True Then   '//全問正解の場合//
            GcButtonAgainB.Visible = False
            GcButtonEnd.Focus()
            If gContents <> -1 Then
                Set_進捗演習(gMaxContents - gContents)
            End If
        End If

        If wOK = True Then
            gLOG_Akbn = 1
            ' Only a successful run logs its elapsed time; a failure logs 0.
            gLOG_Atime = GcLTime.Tag
            gLOG_Data = "1"
            Call Log_Insert()
        Else
            gLOG_Akbn = 2
            gLOG_Atime = 0
            gLOG_Data = "2"
            Call Log_Insert()
        End If


        ' A time counts as a new best when it is lower than the stored best, or when the stored
        ' best is 0, meaning none has been recorded yet.
        If wOK = True And (CDec(GcLTime.Tag) < CDec(GcLBTime.Tag) Or CDec(GcLBTime.Tag) = 0) Then
            GcLM4.Text = "しんきろく！"
            GcLBTime.Text = GcLTime.Text
            GcLBTime.Tag = GcLTime.Tag
            gBTime = GcLTime.Tag
            Me.Refresh()
            '//　ベストチェック//
            ベストチェック()
            Set_進捗すうトレ()
        End If

    End Sub
    Private Sub GetwSu()

        Dim wSt(4) As Boolean
        Dim wI As Integer
        Dim wRW As Integer

        For wI = 1 To 4   '//初期化//
            wSt(wI) = False
        Next

        wRW = 0
        wI = 1
        ' Draws until three distinct values fill wSu(1) to wSu(3); a repeat is discarded without
        ' advancing wI. Values from GetRandom index wSt, so they must stay within 1 to 4.
        Do
            wRW = GetRandom(wRW, 1, 4)
            If wSt(wRW) = False Then
                wSt(wRW) = True
                wSu(wI) = wRW
                wI = wI + 1
            End If
        Loop While wI < 4
        ' The only value never drawn goes last. For example, draws 3, 3, 1, 4 give 3, 1, 4, and
        ' the unmarked 2 becomes wSu(4).
        For wI = 1 To 4
            If wSt(wI) = False Then
                wSu(4) = wI
            End If
        Next
    End Sub

    Private Sub GcLAnswer_Click(sender As Object, e As EventArgs) Handles GcL11.Click, GcL12.Click, GcL13.Click, GcL14.Click, GcL21.Click, GcL22.Click, GcL23.Click, GcL24.Click, GcL31.Click, GcL32.Click, GcL33.Click, GcL34.Click, GcL41.Click, GcL42.Click, GcL43.Click, GcL44.Click
        ' Timer1 is enabled only between 開始処理 and 採点処理, so clicks outside a round are ignored.
        If Timer1.Enabled = True Then
            If CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White Then
                CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.Yellow
            Else
                CType(sender, GrapeCity.Win.Buttons.GcLabel).BackColor = Color.White
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Time is cut down, not rounded, to hundredths: 12345 ms gives Fix(1234.5) = 1234, shown
        ' as 12.34. The Tag keeps the number without the seconds suffix for the comparisons in
        ' 採点処理.
        GcLTime.Tag = Format((Fix(sw.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00")
        GcLTime.Text = Format((Fix(sw.ElapsedMilliseconds / 10)) / 100, "##,###,##0.00秒")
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
        ' gMsgFlg is set by the dialog; 1 returns to the menu and 0 keeps the drill open.
        Select Case gMsgFlg
            Case 0
            Case 1
                fそろばんメニュー.Show()
                Me.Close()
        End Select
    End Sub

End Class
