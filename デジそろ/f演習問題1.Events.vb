' Code-behind for a drill form: scales every control to the window, loads the current row's
' problems from the database, and sends button presses on to 表示処理 by setting _displayMode. It
' moves to the next content form, or ends, based on the shared contents list and the current row.
' 終了処理 checks gMeterStr against the row's required count to decide whether the level is cleared.
' Set_Resize must run before the buttons are re-parented in Load, because that step converts their
' already-scaled positions.
Imports GrapeCity.Win.Editors

Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    Private Sub Set_Resize()
        ' Entry 0 of alData holds the base form layout, and entries 1 onward match the controls in
        ' `all` in order. The loop pre-increments, so alData needs one more entry than `all`.
        inCnt = 0
        Dim mkey As ControlLayout = CType(alData(inCnt), ControlLayout)
        ' The scale is the smaller of the width/960 and height/540 ratios, and the slack on the
        ' other axis is split evenly. For example, at 1920x1200 the ratios are 2.0 and 2.22, so
        ' wRitu is 2.0; with a base height of 540, vheight = (1200-1080)/2 = 60.
        Dim vWritu1 As Double = Me.Size.Width / 960
        Dim vWritu2 As Double = Me.Size.Height / 540
        Dim vwidth As Double = 0
        Dim vheight As Double = 0
        If vWritu1 > vWritu2 Then
            wRitu = vWritu2
            vwidth = (Me.Size.Width - (mkey.inSizet.Width * wRitu)) / 2
        Else
            wRitu = vWritu1
            vheight = (Me.Size.Height - (mkey.inSizet.Height * wRitu)) / 2
        End If
        For Each ctl As Control In all
            inCnt += 1
            mkey = CType(alData(inCnt), ControlLayout)
            ctl.Location = New System.Drawing.Point(CInt(mkey.inPoint.X * wRitu + vwidth), CInt(mkey.inPoint.Y * wRitu + vheight))
            ctl.Size = New System.Drawing.Size(CInt(mkey.inSizet.Width * wRitu), CInt(mkey.inSizet.Height * wRitu))
            ' The font is rebuilt in pixel units so text scales by the same factor as the control.
            ctl.Font = New System.Drawing.Font(mkey.inFont.Name, CSng(mkey.inFont.Size * wRitu), mkey.inFont.Style, System.Drawing.GraphicsUnit.Pixel)
            ctl.Visible = mkey.inVisible
        Next
        ''＃067
        _answerOffsetX = GcNumAnswer.Location.X - NumberInput.Location.X
        _answerOffsetY = (GcNumAnswer.Location.Y - GcButtonDecideB.Location.Y - GcButtonDecideB.Size.Height) - (20 * wRitu)
        _answerOffsetY = (144 * wRitu) - NumberInput.Location.Y
        _answerOffsetX = GcNumAnswer.Location.X - NumberInput.Location.X    '差分
        ' The Y offset ends as 165.5 base units upward, scaled: at wRitu 2.0 it is -331.
        _answerOffsetY = 165.5 * wRitu * -1
    End Sub
    Private Sub f演習問題1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        iniResize()
        ' Set_Resize reads Me.Size, so it runs after the window is maximized.
        Me.WindowState = FormWindowState.Maximized

        Set_Resize()

        問題情報取得()

        ' A child's Location is relative to its parent. Subtracting PicSoroban's position keeps
        ' these buttons where they were on screen.
        PicSoroban.Controls.Add(GcButtonEnd)
        PicSoroban.Controls.Add(GcButtonneNext)
        GcButtonEnd.Location = New Point(GcButtonEnd.Location.X - PicSoroban.Location.X, GcButtonEnd.Location.Y - PicSoroban.Location.Y)
        GcButtonneNext.Location = New Point(GcButtonneNext.Location.X - PicSoroban.Location.X, GcButtonneNext.Location.Y - PicSoroban.Location.Y)

        mSoroban.OB_EV_Set(GcLabelMaru, False, False) '＃073
        mSoroban.OB_EV_Set(GcLabelBatu, False, False) '＃073
        GcLabelMaru.Image = mSoroban.Get_Marubatu(GcLabelMaru, 1) '＃073
        GcLabelBatu.Image = mSoroban.Get_Marubatu(GcLabelMaru, 2) '＃073

        ' 終了処理 counts the "1" characters in this string, so it starts empty for each form.
        gMeterStr = "" '＃075

        'レベル、タイトルをラベルに表示
        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(CStr(gMonLv), VbStrConv.Wide) & "＞"
        GcLabelTitle.Visible = True
        GcLabelLv.Visible = True

        mSQL = New clSQL

        ' The debug label appears only for this exact session and user id pair.
        If gSId = "CYRIBEX" And gUId = "0" Then '＃070
            GcLabelDebug.Visible = True
        End If

    End Sub

    Private Sub GcButtonDecideB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonDecideB.Click '＃73

        PlaySound(My.Resources.sousa)
        _displayMode = 4
        表示処理()

    End Sub

    Private Sub NumberInput_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumberInput.KeyDown
        ' Enter follows the same path as the decide button, but only while the input is editable.
        If e.KeyCode = Keys.Enter And NumberInput.ReadOnly = False Then
            PlaySound(My.Resources.sousa)
            _displayMode = 4
            表示処理()
        End If
    End Sub

    Private Sub GcButtonneNextQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonneNextQ.Click
        PlaySound(My.Resources.sousa)
        ' The index moves forward before mode 2, so 表示処理 shows the following problem.
        _currentProblemIndex = _currentProblemIndex + 1
        _displayMode = 2
        表示処理()
    End Sub
    Private Sub GcButtonModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonModel.Click

        PlaySound(My.Resources.sousa)
        _displayMode = 5
        表示処理()

    End Sub

    Private Sub GcButtonAgainL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonAgainL.Click

        PlaySound(My.Resources.sousa)
        ' This does the same as the model button: both use mode 5.
        _displayMode = 5
        表示処理()

    End Sub

    Private Sub GcButtonGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonGrade.Click

        PlaySound(My.Resources.sousa)
        ' Mode 7 is passed to 表示処理 like the other buttons' modes.
        _displayMode = 7
        表示処理()

    End Sub

    Private Sub GcButtonneNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonneNext.Click
        ' CurrentRow is advanced before the bounds check and moved back when no next
        ' entry exists.
        CurrentRow += 1

        Dim mCont As ContentsData
        ' For example, with 5 entries and CurrentRow at 4, the row becomes 5, the check fails, and
        ' the row goes back to 4.
        If arContentsData.Count > CurrentRow Then
            mCont = CType(arContentsData.Item(CurrentRow), ContentsData)
        Else
            CurrentRow -= 1
            Exit Sub
        End If
        ' ENS_Kbn of the next row picks the form to open. Kinds 0–3 and 5 open f演習 and kinds 12
        ' and 13 open f演習問題2, closing this form; kinds 11 and 21 leave the user here.
        Select Case mCont.ENS_Kbn

            Case 0, 1, 2, 3, 5 '＃064
                f演習.Show()
                Me.Close() '＃064

            Case 11, 21 : Exit Sub '＃064
            Case 12, 13
                f演習問題2.Show()
                Me.Close() '＃064
            Case 4
            Case 6
            Case 7
            Case 8
            Case 9
            Case 10
        End Select
    End Sub

    Private Sub GcButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonEnd.Click
        終了処理()
    End Sub
    Private Sub 終了処理()

        Dim mCont As ContentsData = CType(arContentsData.Item(CurrentRow), ContentsData)

        PlaySound(My.Resources.sousa)

        ' The row counts as done when the number of "1" marks in gMeterStr equals the row's
        ' ENS_Mcnt.
        If CountChar(gMeterStr, "1"c) = mCont.ENS_Mcnt Then

            ' Progress is recorded unless gContents is already -1.
            If gContents <> -1 Then Set_進捗演習(gMaxContents - gContents)

            If gMaxContents = gContents Then

                '' ゴールド演出、レベルクリア演出

                PlaySound(My.Resources.level_clear)

                ' Setting -1 marks the level as cleared. On the next click, gContents no longer
                ' equals gMaxContents (unless gMaxContents is -1), so the form goes on to
                ' f演習コンテンツ.
                gContents = -1
                OB_EV_Set(GcLabelLv, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonEnd, True, True)
                OB_EV_Set(NumberInput, False, False)
                OB_EV_Set(GcButtonCalculator, False, False)

                gCalculatorFlg = False
                電卓表示処理(False)


                OB_EV_Set(GcLabelMaru, False, False)              '＃67
                OB_EV_Set(GcLabelBatu, False, False)              '＃67

                OB_EV_Set(PictureMon, False, False)
                OB_EV_Set(GcLabel1, False, False)
                OB_EV_Set(GcLabel2, False, False)
                OB_EV_Set(GcButtonAgainL, False, False)
                OB_EV_Set(GcButtonModel, False, False)
                OB_EV_Set(GcLabelAnswer, False, False)
                OB_EV_Set(GcNumAnswer, False, False)

                PicSoroban.Image = Nothing
                OB_EV_Set(PicSoroban, True, True)

                ' Only the end button, the emptied picture, _circlePicture and the two message
                ' labels stay visible, and the method returns without leaving the form.
                OB_EV_Set(_circlePicture, True, True)

                GcLabelMsg1.Text = "レベル" & StrConv(CStr(gMonLv), VbStrConv.Wide) & "をクリアしました"
                GcLabelMsg2.Text = "きんのおうかんを　かくとく"
                OB_EV_Set(GcLabelMsg1, True, True)
                OB_EV_Set(GcLabelMsg2, True, True)
                Exit Sub

            End If
        End If

        ' This is reached when the level is not cleared or has already been cleared, and it
        ' returns to the contents form.
        f演習コンテンツ.Show()
        Me.Close()
    End Sub
#Region "Class Data"

    Private Sub 問題情報取得()
        alMondaiiti = New ArrayList()

        Dim Answer As Decimal = 0    '数を入れる変数
        wkAnswer = 0
        Database.Connect_Data()

        Dim mSQL As String
        mSQL = ""
        mSQL &= " SELECT		ENM_Nai, ENM_Font"
        mSQL &= " FROM   		[演習問題ﾏｽﾀｰ]"
        mSQL &= " WHERE      	ENM_Cd = ?"
        mSQL &= "               AND ENM_Contentscd = ?"
        mSQL &= "               AND ENM_Gyo = ?"
        mSQL &= " ORDER BY           ENM_No"
        ' OleDb fills "?" placeholders by position, so the AddWithValue calls must stay in this
        ' order.
        Dim cmd As New OleDb.OleDbCommand(mSQL, Database.DbConnection)
        cmd.Parameters.AddWithValue("@ENM_Cd", gMonLv)
        cmd.Parameters.AddWithValue("@ENM_Contentscd", gContents)
        ' The row column is 1-based while CurrentRow is 0-based.
        cmd.Parameters.AddWithValue("@ENM_Gyo", CurrentRow + 1)
        Dim dr As OleDb.OleDbDataReader
        Try
            dr = cmd.ExecuteReader()
            ' Only ENM_Nai is read. Rows arrive in ENM_No order, so the list index follows that
            ' order.
            While dr.Read()
                Dim moni As moniti
                moni.mondai = CStr(dr("ENM_Nai"))
                alMondaiiti.Add(moni)
            End While

        Catch e As Exception
            ' On an error the message is shown, and the list keeps whatever rows were read before
            ' it.
            MessageBox.Show(e.Message)
        End Try
        ' The starting problem is picked by GetRandom, using the number of loaded problems.
        _currentProblemIndex = CInt(GetRandom(-1, 0, alMondaiiti.Count))

        Database.Close_Data()

    End Sub
#End Region
End Class
