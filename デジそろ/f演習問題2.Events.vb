' Drives one drill-question screen: it scales its controls to the window, loads the question rows
' for the current level, content and row from the database, and routes button and Enter-key events
' to 表示処理 through a numeric _displayMode. GetAllControls flattens the control tree. Set_Resize
' then relies on alData holding one layout entry per control in that same order. CurrentRow,
' gContents, gMonLv and gMeterStr are shared with other forms and select both the queried data and
' the next screen. 終了処理 decides between a level-clear display and a return to the content list.
Option Strict Off

Imports System.ComponentModel
Imports DTtts

Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the tree depth-first, adding each control before its descendants, so a parent always
    ''' precedes its children in the returned array.
    ''' </summary>
    Function GetAllControls(ByVal top As Control) As Control()

        Dim controlList As New ArrayList

        For Each ctrl As Control In top.Controls
            controlList.Add(ctrl)
            controlList.AddRange(GetAllControls(ctrl))
        Next

        Return DirectCast(controlList.ToArray(GetType(Control)), Control())

    End Function
    ''' <summary>
    ''' alData(0) holds the design-time form layout, and alData(1..n) hold the controls in the order
    ''' of `all`. inCnt is incremented before each lookup, so alData needs one more entry than
    ''' `all`, and the two must stay in the same order.
    ''' </summary>
    Private Sub Set_Resize()
        Dim Key As ControlLayout
        inCnt = 0
        Key = alData(inCnt)
        Dim wFormRitu As Double = Size.Width / 960     ' ユーザー指定のフォームサイズ/開発時のフォームサイズ
        Dim wFormRitu1 As Double = Size.Height / 540     ' ユーザー指定のフォームサイズ/開発時のフォームサイズ
        Dim wBaseX As Double = 0
        Dim wBaseY As Double = 0
        ' The smaller of the two ratios wins so the layout fits, and the leftover space on the
        ' other axis is split equally. Example: a 1920x540 window gives ratios 2 and 1, so wRitu
        ' is 1. With a stored form width of 960, wBaseX is (1920-960)/2 = 480.
        If wFormRitu > wFormRitu1 Then
            wRitu = wFormRitu1
            wBaseX = (Size.Width - Key.inSizet.Width * wRitu) / 2
        Else
            wRitu = wFormRitu
            wBaseY = (Size.Height - Key.inSizet.Height * wRitu) / 2
        End If
        For Each ctl As Control In all
            inCnt = inCnt + 1
            Key = alData(inCnt)
            ctl.Location = New Point(Key.inPoint.X * wRitu + wBaseX, Key.inPoint.Y * wRitu + wBaseY)
            ctl.Size = New Size(Key.inSizet.Width * wRitu, Key.inSizet.Height * wRitu)
            ' The font keeps its unit and grows by the same factor as the control.
            ctl.Font = New Font(Key.inFont.Name, Key.inFont.Size * wRitu, Key.inFont.Style, Key.inFont.Unit)
            ctl.Visible = Key.inVisible
        Next

        _labelOffsetX = 0


        ' Each later assignment of _labelOffsetY and _labelOffsetY2 replaces the earlier one, so
        ' only the last values, scaled by wRitu, stay in effect.
        _labelOffsetY = ((GcNumAnswer.Location.Y - GcButtonDecideB.Location.Y) - GcButtonDecideB.Size.Height - 29) * wRitu


        _labelOffsetY = ((GcLabel1.Location.Y - GcLabelTitle.Location.Y) - GcLabelTitle.Size.Height + (-1 * wRitu)) * (-1)


        _labelOffsetY2 = ((GcLabelTMon.Location.Y - (41 + 96) * wRitu)) * (-1)

        'ピクチャーの設定

        _labelOffsetY = 102 * wRitu * (-1)

        _labelOffsetY2 = 83 * wRitu * (-1)

        Mfont = GcLabelMon.Font
    End Sub

    'フォーム　ロード時の処理 　デザイン時で設定

    '■演習問題2

    Private Sub f演習問題2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The layout is captured before the form is maximized, so Set_Resize scales from the
        ' design-time sizes to the maximized size.
        Call iniResize()    'すべてのサイズを初期化
        Me.WindowState = FormWindowState.Maximized

        Call Set_Resize()

        ' Runs after Set_Resize, so the question data is loaded once the controls are already
        ' scaled.
        Call 問題情報取得()

        mSoroban.OB_EV_Set(Me.GcLabelMaru, False, False)
        mSoroban.OB_EV_Set(Me.GcLabelBatu, False, False)
        Me.GcLabelMaru.Image = mSoroban.Get_Marubatu(Me.GcLabelMaru, 1)
        Me.GcLabelBatu.Image = mSoroban.Get_Marubatu(Me.GcLabelMaru, 2)


        gMeterStr = ""

        Me.GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, VbStrConv.Wide) & "＞"
        Me.GcLabelTitle.Visible = True
        Me.GcLabelLv.Visible = True
        mSQL = New clSQL()


        ' The debug label becomes visible only for this exact session ID and user ID pair.
        If (mデジそろ.gSId = "CYRIBEX" And mデジそろ.gUId = "0") Then
            Me.GcLabelDebug.Visible = True
        End If

    End Sub

    Private Sub GcButtonDecideB_Click(sender As Object, e As EventArgs) Handles GcButtonDecideB.Click
        PlaySound(My.Resources.sousa)
        ' Each handler sets _displayMode before calling 表示処理, which uses the value to choose what
        ' to show: 4 for answer checking, 2 for a new question, 5 for the model, and 7 for
        ' grading.
        _displayMode = 4
        Call 表示処理()
    End Sub

    Private Sub InputNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles InputNumber.KeyDown
        ' Enter counts as pressing the decide button only while the input box is editable.
        If e.KeyCode = Keys.Enter And InputNumber.ReadOnly = False Then
            PlaySound(My.Resources.sousa)
            _displayMode = 4
            Call 表示処理()
        End If
    End Sub

    Private Sub GcButtonneNextQ_Click(sender As Object, e As EventArgs) Handles GcButtonneNextQ.Click
        PlaySound(My.Resources.sousa)
        ' _questionNo is advanced before 表示処理 runs in mode 2, so the new question number is
        ' already in place.
        _questionNo = _questionNo + 1
        _displayMode = 2
        Call 表示処理()
    End Sub

    Private Sub GcButtonModel_Click(sender As Object, e As EventArgs) Handles GcButtonModel.Click
        PlaySound(My.Resources.sousa)
        _displayMode = 5
        Call 表示処理()
    End Sub

    Private Sub GcButtonAgainL_Click(sender As Object, e As EventArgs) Handles GcButtonAgainL.Click
        PlaySound(My.Resources.sousa)
        _displayMode = 5
        Call 表示処理()
    End Sub

    Private Sub GcButtonGrade_Click(sender As Object, e As EventArgs) Handles GcButtonGrade.Click
        PlaySound(My.Resources.sousa)
        _displayMode = 7
        Call 表示処理()
    End Sub

    Private Sub GcButtonneNext_Click(sender As Object, e As EventArgs) Handles GcButtonneNext.Click
        Dim ContentsData As ContentsData

        ' Moving past the last row is undone. Example: with 3 rows and CurrentRow 2, it becomes 3,
        ' 3 <= 3 is true, so it goes back to 2 and the handler exits.
        CurrentRow = CurrentRow + 1
        If arContentsData.Count <= CurrentRow Then
            CurrentRow = CurrentRow - 1
            Exit Sub
        End If
        ContentsData = arContentsData.Item(CurrentRow)

        ' Only kinds 0–3 and 5, and 11 and 21, open another form. The other listed kinds leave
        ' this form open with CurrentRow already advanced.
        Select Case ContentsData.ENS_Kbn
            Case 0 To 3, 5

                f演習.Show()
                Me.Close()
            Case 11, 21

                f演習問題1.Show()
                Me.Close()
            Case 12

            Case 13

            Case 4

            Case 6

            Case 7

            Case 8

            Case 9

            Case 10

        End Select
    End Sub

    Private Sub GcButtonEnd_Click(sender As Object, e As EventArgs) Handles GcButtonEnd.Click
        Call 終了処理()
    End Sub
    Private Sub 終了処理()

        Dim ContentsData As ContentsData
        ContentsData = arContentsData.Item(CurrentRow)
        PlaySound(My.Resources.sousa)
        ' Counts the "1" characters in gMeterStr. Example: "1101" gives 3, which must equal
        ' ENS_Mcnt before progress is recorded.
        If CountChar(gMeterStr, CChar("1")) = ContentsData.ENS_Mcnt Then
            '進捗処理
            If gContents = -1 Then

            Else
                Call Set_進捗演習(gMaxContents - gContents)
            End If

            ' When the last content is finished, gContents is set to -1, the drill controls are
            ' hidden, and the clear message is shown. Exit Sub keeps this form open instead of
            ' returning to the content list.
            If gMaxContents = gContents Then
                PlaySound(My.Resources.level_clear)
                gContents = -1
                OB_EV_Set(Me.GcLabelLv, False, False)
                OB_EV_Set(Me.GcButtonAgainL, False, False)
                OB_EV_Set(Me.GcButtonEnd, True, True)
                OB_EV_Set(Me.InputNumber, False, False)
                OB_EV_Set(Me.GcButtonCalculator, False, False)

                gCalculatorFlg = False
                Call 電卓表示処理(False)

                OB_EV_Set(Me.GcLabelMaru, False, False)
                OB_EV_Set(Me.GcLabelBatu, False, False)
                OB_EV_Set(Me.GcLabelTMon, False, False)
                OB_EV_Set(Me.GcLabelMon, False, False)
                OB_EV_Set(Me.LabelMon2, False, False)
                OB_EV_Set(Me.GcLabelEqual, False, False)
                OB_EV_Set(Me.GcLabel1, False, False)
                OB_EV_Set(Me.GcLabel2, False, False)
                OB_EV_Set(Me.GcButtonAgainL, False, False)
                OB_EV_Set(Me.GcButtonModel, False, False)
                OB_EV_Set(Me.GcLabelAnswer, False, False)
                OB_EV_Set(Me.GcNumAnswer, False, False)

                OB_EV_Set(Me.PicSoroban, False, False)
                OB_EV_Set(Me.ClearPicture, True, True)
                GcLabelMsg1.Text = "レベル" & StrConv(gMonLv, VbStrConv.Wide) & "をクリアしました"
                GcLabelMsg2.Text = "きんのおうかんを　かくとく"

                OB_EV_Set(Me.GcLabelMsg1, True, True)
                OB_EV_Set(Me.GcLabelMsg2, True, True)

                Exit Sub
            End If
        End If

        f演習コンテンツ.Show()
        Me.Close()
    End Sub
    Private Sub 問題情報取得()
        Dim Order As String
        Dim DBCMD As OleDb.OleDbCommand
        Dim DBReader As OleDb.OleDbDataReader
        Dim Buf As moniti

        alMondaiiti = New ArrayList

        wkAnswer = 0

        Database.Connect_Data()    'データーのオープン
        Order = ""
        Order = Order & " SELECT		ENM_Nai, ENM_Font"
        Order = Order & " FROM   		[演習問題ﾏｽﾀｰ]"
        ' OleDb binds ? placeholders by position, so the AddWithValue calls must stay in the order
        ' code, content, row.
        Order = Order & " WHERE      	ENM_Cd = ?"
        Order = Order & "               AND ENM_Contentscd = ?"
        Order = Order & "               AND ENM_Gyo = ?"
        Order = Order & " ORDER BY           ENM_No"

        DBCMD = New OleDb.OleDbCommand(Order, Database.DbConnection)
        DBCMD.Parameters.AddWithValue("@ENM_Cd", gMonLv)
        DBCMD.Parameters.AddWithValue("@ENM_Contentscd", gContents)
        ' The database row number is one-based, while CurrentRow is zero-based.
        DBCMD.Parameters.AddWithValue("@ENM_Gyo", CurrentRow + 1)
        Try
            DBReader = DBCMD.ExecuteReader()

            Do Until DBReader.Read() = False
                Buf.mondai = DBReader("ENM_Nai")
                alMondaiiti.Add(Buf)
            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)  'エラー内容を出力

        End Try

        _questionNo = GetRandom(-1, 0, alMondaiiti.Count)
        Call Database.Close_Data()

    End Sub

End Class
