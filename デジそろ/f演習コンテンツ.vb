' Lists the practice contents of the current level from the 演習ﾏｽﾀｰ table, twelve to a page, and
' marks which ones the user has passed or may start. Progress comes from the 演習進捗ﾃﾞｰﾀ table. On
' load the form records every control's design layout, maximizes, and rescales all controls to
' fit. It then counts the pages, fills the twelve button slots for page wPg, and applies the
' progress marks. The page buttons change wPg and rebuild the slots. A content button stores its
' code and name in globals, loads that content, opens the matching practice form and closes this
' one.
Option Explicit On

Imports System.Data.OleDb

Public Class f演習コンテンツ

    ''' <summary>
    ''' Slot arrays indexed by position on the page; only indexes 1 to 12 are assigned here, and
    ''' index 0 and 13 to 16 stay empty.
    ''' </summary>
    Dim OBBt(16) As Object
    Dim OBPic(16) As Object
    ''' <summary>
    ''' Per-slot maximum ENS_Kbn from the page query, filled by ボタン表示処理.
    ''' </summary>
    Dim Ekbn(16) As Integer

    ''' <summary>
    ''' Flattened control list; its order must match alData entries 1 onward, because Set_Resize
    ''' pairs them by position.
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' Cursor into alData while recording or applying layouts.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' Page count, computed in PG処理 and used to decide which page buttons show.
    ''' </summary>
    Dim wMpg As Integer
    ''' <summary>
    ''' Scaled font of LevelButton1, captured in Set_Resize and used as the base font for content
    ''' buttons.
    ''' </summary>
    Dim wFont As Font

#Region "Resize処理"

    ''' <summary>
    ''' Design-time snapshot of one control: position, size, font and visibility.
    ''' </summary>
    Private Structure ResizeState
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As Font
        Dim inVisible As Boolean
    End Structure
    ''' <summary>
    ''' Element 0 holds only the form's original size; element k holds the snapshot of the k-th
    ''' control in all.
    ''' </summary>
    Private alData As ArrayList

    ''' <summary>
    ''' Must run before the window is maximized so that it records design-time geometry. It hides
    ''' each control so the unscaled layout is never shown; Set_Resize restores the recorded
    ''' visibility.
    ''' </summary>
    Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0

        Dim data As ResizeState
        data.inSizet = New Size(Me.Size.Width, Me.Size.Height)

        alData.Add(data)
        For Each c As Control In all
            Console.WriteLine(c.Name & CStr(c.Location.X))

            inCnt += 1

            data.inPoint = New Point(c.Location.X, c.Location.Y)
            data.inSizet = New Size(c.Size.Width, c.Size.Height)
            ' A new Font is built so the snapshot keeps the original name, size and style after
            ' later font changes.
            data.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style)
            data.inVisible = c.Visible

            c.Visible = False

            alData.Add(data)

        Next
        data = CType(alData(0), ResizeState)
    End Sub



    ''' <summary>
    ''' Depth-first: each child is added before its own descendants, so repeated calls on an
    ''' unchanged tree return the same order.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim buf As New ArrayList

        For Each c As Control In top.Controls
            buf.Add(c)
            buf.AddRange(GetAllControls(c))
        Next
        Return (DirectCast(buf.ToArray(GetType(Control)), Control()))
    End Function

    ''' <summary>
    ''' Uses one scale factor, the smaller of width/960 and height/540, so the aspect ratio is kept,
    ''' then centers on the other axis. Example: for a 1920x1200 form, wsize is 2 and hsize is about
    ''' 2.22, so wdx is 2. If the recorded form height was 540, padding_v is (1200 - 1080) / 2 = 60.
    ''' </summary>
    Private Sub Set_Resize()
        inCnt = 0
        Dim data As ResizeState = CType(alData(inCnt), ResizeState)
        Dim wsize As Double = Me.Size.Width / 960
        Dim hsize As Double = Me.Size.Height / 540
        Dim padding_h As Double = 0
        Dim padding_v As Double = 0
        Dim wdx As Double

        If wsize > hsize Then
            wdx = hsize
            ' Padding is computed from the form's recorded original size, not from 960x540.
            padding_h = ((Me.Size.Width) - data.inSizet.Width * wdx) / 2
        Else
            wdx = wsize
            padding_v = ((Me.Size.Height) - data.inSizet.Height * wdx) / 2
        End If

        For Each c As Control In all
            inCnt += 1
            data = CType(alData(inCnt), ResizeState)

            c.Location = New Point(CInt(data.inPoint.X * wdx + padding_h), CInt(data.inPoint.Y * wdx + padding_v))
            c.Size = New Size(CInt(data.inSizet.Width * wdx), CInt(data.inSizet.Height * wdx))
            ' The recorded size is reused as a pixel size times wdx, so fonts scale with the
            ' controls regardless of the original unit.
            c.Font = New System.Drawing.Font(data.inFont.Name, CSng(data.inFont.Size * wdx), data.inFont.Style, GraphicsUnit.Pixel)
            c.Visible = data.inVisible

            ' The content buttons later take this font, so their text scales the same way.
            If c.Name = "LevelButton1" Then
                wFont = New System.Drawing.Font(data.inFont.Name, CSng(data.inFont.Size * wdx), data.inFont.Style, GraphicsUnit.Pixel)
            End If

        Next

    End Sub

#End Region
    ''' <summary>
    ''' Order matters: record the layout, maximize, then scale. PG処理 must come before ボタン表示処理
    ''' because it sets wMpg, and Set_Resize must come first because it sets wFont.
    ''' </summary>
    Private Sub f演習コンテンツ_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        iniResize()
        Me.WindowState = FormWindowState.Maximized

        ' The level number is converted to full-width digits to match the full-width title text.
        Lname.Text = gTitle & "　レベル" & StrConv(CStr(gMonLv), VbStrConv.Wide, 0)
        Call Set_Resize()

        Call PG処理()
        Call ボタン表示処理()
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Returns to the level selection form and closes this one.
    ''' </summary>
    Private Sub GcButtonBack_Click(sender As Object, e As EventArgs) Handles GcButtonBack.Click
        Call PlaySound(My.Resources.sousa)              'ボタン音

        fそろばんLv.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Finds the highest content code for the level and derives the page count and gMaxContents
    ''' from it.
    ''' </summary>
    Private Sub PG処理()
        Dim sql As String

        Connect_Data()
        '最後行の取得
        sql = ""
        sql &= " Select            MAX(ENS_Contentscd) As E_Max"
        sql &= " FROM              [演習ﾏｽﾀｰ]"
        sql &= " WHERE             ENS_Cd = " & gMonLv

        '  SQL実行
        Dim com As New OleDbCommand(sql, DbConnection)

        Try
            ' データベースからデータを取得
            Dim dr As OleDbDataReader = com.ExecuteReader()
            Do While dr.Read = True
                ' Rounds up to whole pages of twelve. For example, E_Max 25 gives 2.083 + 0.99999,
                ' which truncates to 3, while E_Max 24 gives 2.99999, which truncates to 2.
                wMpg = CInt(Fix(dr("E_Max") / 12 + 0.99999))
                gMaxContents = CInt(dr("E_Max"))
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Close_Data()

    End Sub

    ''' <summary>
    ''' Maps each content code c to slot c - (wPg - 1) * 12. On page 2, code 15 goes to slot 3.
    ''' </summary>
    Private Sub ボタン表示処理()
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

        OBPic(1) = LevelPicture1
        OBPic(2) = LevelPicture2
        OBPic(3) = LevelPicture3
        OBPic(4) = LevelPicture4
        OBPic(5) = LevelPicture5
        OBPic(6) = LevelPicture6
        OBPic(7) = LevelPicture7
        OBPic(8) = LevelPicture8
        OBPic(9) = LevelPicture9
        OBPic(10) = LevelPicture10
        OBPic(11) = LevelPicture11
        OBPic(12) = LevelPicture12


        ' All slots are hidden first, so slots with no content on this page stay hidden.
        For i = 1 To 12
            OBBt(i).Visible = False
            OBPic(i).Visible = False
        Next
        Connect_Data()

        Dim sql As String
        '課題取得
        sql = ""
        sql &= " SELECT            TOP (12) ENS_Contentscd, ENS_Cname, MAX(ENS_Kbn) AS E_EKbn"
        sql &= " FROM              [演習ﾏｽﾀｰ]"
        sql &= " WHERE             ENS_Cd = " & gMonLv
        ' Takes codes above the previous pages' range; for wPg 2 that is codes greater than 12.
        sql &= "                   AND (ENS_Contentscd > " & wPg & " * 12 - 12)"  '次マスターのレコード参照用
        sql &= " GROUP BY          ENS_Contentscd, ENS_Cname"
        sql &= " ORDER BY          ENS_Contentscd"

        '  SQL実行
        Dim com As New OleDbCommand(sql, DbConnection)

        Try
            ' データベースからデータを取得
            Dim dr As OleDbDataReader = com.ExecuteReader()
            Do While dr.Read = True
                OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Text = "　" & dr("ENS_Cname")
                OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).font = wFont

                ' Names longer than 17 characters, counting the leading full-width space, get a
                ' smaller font of width / (length + 1) pixels. For a 360-pixel button and 19
                ' characters, that is 18 pixels.
                If Len(OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Text) > 17 Then
                    Dim x As Decimal
                    x = CDec(Fix(OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Size.Width / (Len(OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Text) + 1)))
                    OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).font = New System.Drawing.Font(wFont.Name, Convert.ToSingle(x) _
                                                                                                     , wFont.Style, GraphicsUnit.Pixel)
                End If
                ' The content code is kept in Tag; 合格処理 compares it with progress, and the click
                ' handler reads it.
                OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).tag = (dr("ENS_Contentscd"))
                OBBt(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Visible = True
                OBPic(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))).Visible = False

                Ekbn(CInt(dr("ENS_Contentscd") - ((wPg - 1) * 12))) = CInt(dr("E_EKbn"))    '演習区分をセット

            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Close_Data()

        '前ページへのボタンコントロール
        PrevButton.Visible = False
        NextButton.Visible = False

        ' Page buttons show only when there is more than one page and a neighbouring page exists
        ' in that direction.
        If wMpg = 1 Then        'ページ数が１以外は表示
        Else
            If wMpg > wPg then  '上位ページがある
                NextButton.Text = CStr(wPg + 1) & "ページへ"
                NextButton.Visible = True
            end if
            if wPg > 1 then     '下位ページがある
                PrevButton.Text = CStr(wPg - 1) & "ページへ"
                PrevButton.Visible = True
            end if

        end if


        '完了課題かコントロール 

        Call 合格処理()

    End Sub
    ''' <summary>
    ''' Reads the highest content code that the user has marked complete (END_Mkbn = 1) at this
    ''' level. Buttons up to that code get the pass picture, and buttons up to one code beyond it
    ''' are enabled. Example: wMcd 5 shows pictures on codes 1 to 5 and enables codes 1 to 6. With
    ''' no progress row, wMcd stays 0, so only code 1 is enabled.
    ''' </summary>
    Private Sub 合格処理()
        Dim sql As String
        '完了課題すう取得
        Connect_Data()
        Dim wMcd As Integer         '課題ページ完了すう
        Dim wMkbn As Integer        'コンテンツ完了区分

        Dim wMcnt As Integer        '進捗完了数

        wMcd = 1
        For i = 1 To 12

            OBBt(i).Enabled = False
        Next
        wMcd = 0
        sql = ""
        sql &= " Select" & vbTab & vbTab & "TOP (1) END_Contentscd As Mcd, END_Mcnt As Mcnt, END_Mkbn As Mkbn"
        sql &= " FROM   " & vbTab & vbTab & "[演習進捗ﾃﾞｰﾀ]"
        sql &= " WHERE      " & vbTab & "END_Hid = ?"
        sql &= "            " & vbTab & "AND END_Sid = ?"
        sql &= "   " & vbTab & vbTab & "    AND END_Uid = ?"
        sql &= "               AND END_Ecd = " & gMonLv
        sql &= "               AND END_Mkbn = 1"
        sql &= " ORDER BY      END_Ecd DESC, END_Contentscd DESC"

        ' SQL実行
        Dim com As New OleDbCommand(sql, DbConnection)
        ' OleDb parameters are positional, so they must be added in the order of the ?
        ' placeholders; a Nothing id is sent as an empty string.
        com.Parameters.AddWithValue("?", If(gHId, ""))
        com.Parameters.AddWithValue("?", If(gSId, ""))
        com.Parameters.AddWithValue("?", If(gUId, ""))

        Try
            ' データベースからデータを取得
            Dim dr As OleDbDataReader = com.ExecuteReader()
            Do While dr.Read = True
                wMcd = CInt(dr("Mcd"))
                wMcnt = CInt(dr("Mcnt"))
            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Close_Data()

        ' Only visible slots are updated, so slots left empty on this page keep their hidden
        ' picture.
        For i = 1 To 12
            If OBBt(i).Visible Then
                If OBBt(i).tag <= wMcd Then
                    OBPic(i).Visible = True
                Else
                    OBPic(i).Visible = False
                End If
            End If
        Next

        For i = 1 To 12
            If OBBt(i).Visible Then
                If OBBt(i).tag <= wMcd + 1 Then
                    OBBt(i).Enabled = True
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Records the chosen content in globals, loads it, and opens the form that matches its kind.
    ''' </summary>
    Private Sub LevelButton_Click(sender As Object, e As EventArgs) Handles LevelButton1.Click, LevelButton10.Click, LevelButton11.Click, LevelButton12.Click, LevelButton2.Click, LevelButton3.Click, LevelButton4.Click, LevelButton5.Click, LevelButton6.Click, LevelButton7.Click, LevelButton8.Click, LevelButton9.Click
        Call PlaySound(My.Resources.sousa)              'ボタン音
        gContents = CInt(DirectCast(sender, Button).Tag)
        gContentsnm = DirectCast(sender, Button).Text
        gLOG_Ccd = gContents
        gLOG_Data = ""
        gLOG_Mon = ""

        Dim dt As ContentsData
        Dim wType As Integer
        ' wType is the slot number of the clicked button, used to read that slot's pass picture.
        Select Case DirectCast(sender, Button).Name
            Case "LevelButton1"
                wType = 1
            Case "LevelButton2"
                wType = 2
            Case "LevelButton3"
                wType = 3
            Case "LevelButton4"
                wType = 4
            Case "LevelButton5"
                wType = 5
            Case "LevelButton6"
                wType = 6
            Case "LevelButton7"
                wType = 7
            Case "LevelButton8"
                wType = 8
            Case "LevelButton9"
                wType = 9
            Case "LevelButton10"
                wType = 10
            Case "LevelButton11"
                wType = 11
            Case "LevelButton12"
                wType = 12
            Case "LevelButton13"
                wType = 13
            Case "LevelButton14"
                wType = 14
            Case "LevelButton15"
                wType = 15
            Case "LevelButton16"
                wType = 16

        End Select

        ' gCkbn is 1 when the content is already passed, shown by the slot's pass picture, and 0
        ' otherwise.
        gCkbn = 1
        If OBPic(wType).Visible = False Then
            gCkbn = 0
        End If

        Call mSoroban.Getコンテンツ()

        ' Reads the content row through arContentsData and CurrentRow as they stand after the
        ' Getコンテンツ call.
        dt = CType(arContentsData(CurrentRow), ContentsData)

        ' Kinds without a subtype leave gLOG_Sccd at 0; each subtype case copies gMkbn into it for
        ' logging.
        gLOG_Sccd = 0
        ' A kind not listed here opens no form, but this form still closes.
        Select Case dt.ENS_Kbn
            Case 0, 1, 2, 3, 5, 6, 7 'ノーマル
                f演習.Show()
            Case 11, 21  '問題
                f演習問題1.Show()
            Case 12, 13
                f演習問題2.Show()

            Case 31      'すうトレ５さがし
                gMkbn = 1
                gLOG_Sccd = gMkbn
                PracticeSearchForm.Show()
            Case 32      'すうトレ１０さがし
                gMkbn = 2
                gLOG_Sccd = gMkbn
                MakeTenSearchForm.Show()
            Case 33      'すうトレともだち
                gMkbn = 3
                gLOG_Sccd = gMkbn
                f演習すうトレともだち.Show()
            Case 34      'すうトレたしてひく
                gMkbn = 4
                gLOG_Sccd = gMkbn
                f演習すうトレともだち.Show()
            Case 35      'すうトレひいてたす
                gMkbn = 5
                gLOG_Sccd = gMkbn
                f演習すうトレともだち.Show()
            Case 36      'すうトレかけたりない
                gMkbn = 6
                gLOG_Sccd = gMkbn
                f演習すうトレたりないかず.Show()
            Case 37      'すうトレじゅうます
                gMkbn = 7
                gLOG_Sccd = gMkbn
                f演習すうトレ十ます.Show()
            Case 38      'すうトレひゃくます
                gMkbn = 8
                gLOG_Sccd = gMkbn
                f演習すうトレ百ます.Show()
            Case 39      'すうトレともだち
                gMkbn = 9
                gLOG_Sccd = gMkbn
                f演習すうトレともだち.Show()

            Case 41      '九＋？
                gMkbn = 21
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 42      '？＋九
                gMkbn = 22
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 43      '？－？
                gMkbn = 23
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 44      '？×？
                gMkbn = 24
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 45      '？÷？
                gMkbn = 25
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 46      '？＋九（ゆっくり）
                gMkbn = 26
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 47      '？×？ 筆算
                gMkbn = 27
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 48      '？÷？ 筆算
                gMkbn = 28
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 49      '？×？ 筆算2/2
                gMkbn = 29
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 50      '？÷？ 筆算2/2
                gMkbn = 30
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 51      'かけ６
                gMkbn = 31
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 52      'かけ７
                gMkbn = 32
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 61     'ます計算100
                gMkbn = 11
                gLOG_Sccd = gMkbn
                f演習九九ます計算.Show()
            Case 62     'ます計算１万
                gMkbn = 12
                gLOG_Sccd = gMkbn
                f演習九九ます計算.Show()
            Case 63     'ます計算１００万
                gMkbn = 13
                gLOG_Sccd = gMkbn
                f演習九九ます計算.Show()
            Case 64      '九＋？
                gMkbn = 33
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 65      '？＋九
                gMkbn = 34
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
            Case 66      '？－？
                gMkbn = 35
                gLOG_Sccd = gMkbn
                f演習九九トレ.Show()
        End Select
        Me.Close()  'フォームを閉じて、親に返す
    End Sub

    ''' <summary>
    ''' Moves to the next page and rebuilds the slots and progress marks for it.
    ''' </summary>
    Private Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click
        wPg += 1
        Call ボタン表示処理()
    End Sub

    ''' <summary>
    ''' Moves to the previous page; the button is shown only when wPg is above 1.
    ''' </summary>
    Private Sub PrevButton_Click(sender As Object, e As EventArgs) Handles PrevButton.Click
        wPg -= 1
        Call ボタン表示処理()
    End Sub
End Class
