' Shows a level-selection screen for one of four practice categories, chosen by gGakuKbn. On load
' it records every nested control's original layout, maximizes the form and rescales all controls
' to fit a 960x540 design. It then queries the database for each level's progress and draws three
' images for each level button. Buttons Lv1–Lv15 are held in OBBt, indexed by level code. A click
' stores the chosen level in globals, opens the content form for the category and closes this
' form. iniResize must run before Set_Resize, which sets the wRitu scale that レベル表示 relies on.
Option Explicit On
Imports System.Data.OleDb

Public Class fそろばんLv

    ' ボタン番号
    Dim OBBt() As Object = New Object(16) {}
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub


    '一覧のリサイズ対象コントロールを格納する
    Private all() As Control
    ''' <summary>
    ''' Cursor into alData during a pass; index 0 is the form-size entry, so control n of all sits
    ''' at alData index n+1.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' Original geometry of one control, kept so that every resize starts from the design values
    ''' and not from already-scaled ones, which would compound rounding.
    ''' </summary>
    Private Structure ControlSnapshot
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure
    Dim wRitu As Double
    ''' <summary>
    ''' Entry 0 holds the form's size at load; each later entry is a ControlSnapshot for the control
    ''' at the same position in all, so alData has all.Length + 1 entries.
    ''' </summary>
    Dim alData As ArrayList

    ''' <summary>
    ''' Snapshots every control and hides it; the controls stay hidden until Set_Resize restores
    ''' their recorded visibility.
    ''' </summary>
    Private Sub iniResize()

        '引数は全てのコントロールを取得するコントロール名
        all = GetAllControls(Me)

        alData = New ArrayList
        inCnt = 0
        Dim wkEdit As ControlSnapshot
        ' Only the size is meaningful in entry 0; Set_Resize uses it to center the layout.
        wkEdit.inSizet = New Drawing.Size(Me.Size.Width, Me.Size.Height)
        alData.Add(wkEdit)

        For Each ctl As Control In all
            Console.WriteLine(ctl.Name & ctl.Location.X)

            inCnt += 1
            wkEdit.inPoint = New Drawing.Point(ctl.Location.X, ctl.Location.Y)
            wkEdit.inSizet = New Drawing.Size(ctl.Size.Width, ctl.Size.Height)
            ' A separate Font copy keeps the stored design font independent of the scaled fonts
            ' that Set_Resize assigns later.
            wkEdit.inFont = New Font(ctl.Font.Name, ctl.Font.Size, ctl.Font.Style)
            wkEdit.inVisible = ctl.Visible
            ctl.Visible = False

            alData.Add(wkEdit)

        Next
        wkEdit = CType(alData.Item(0), ControlSnapshot)
    End Sub

    '指定されたコントロールのすべての子コントロールを取得する
    Public Function GetAllControls(ByVal top As Control) As Control()
        'ArrayListオブジェクトを作成
        Dim al As New ArrayList()
        ' Depth-first walk: each control is followed by all of its descendants, so the array order
        ' matches the snapshot order in alData as long as the same array is reused.
        Dim i As System.Collections.IEnumerator = top.Controls.GetEnumerator()
        While i.MoveNext()
            Dim c As Control = CType(i.Current, Control)
            'コレクションに追加
            al.Add(c)
            '子コントロールを取得
            al.AddRange(Me.GetAllControls(c))
        End While

        'コレクションを配列にして返す
        Return CType(al.ToArray(GetType(Control)), Control())
    End Function

    '配置を変える
    Private Sub Set_Resize()

        Dim wkEdit As ControlSnapshot
        Dim DokonoControl As Control
        inCnt = 0
        wkEdit = CType(alData.Item(inCnt), ControlSnapshot)

        ' Scale factors relative to the 960x540 design size.
        Dim wX As Double = Me.Size.Width / 960
        Dim wY As Double = Me.Size.Height / 540

        Dim wLeft As Double = 0
        Dim wTop As Double = 0
        ' The smaller factor wins so that everything fits, and the spare space on the other axis
        ' is split evenly. Example: a 1920x1200 form gives wX=2 and wY≈2.22, so wRitu=2; with a
        ' recorded form height of 540, wTop=(1200-1080)/2=60.
        If wX > wY Then
            wRitu = wY
            wLeft = (Me.Size.Width - wkEdit.inSizet.Width * wRitu) / 2
        Else
            wRitu = wX
            wTop = (Me.Size.Height - wkEdit.inSizet.Height * wRitu) / 2
        End If

        For Each DokonoControl In all

            inCnt += 1
            wkEdit = CType(alData.Item(inCnt), ControlSnapshot)

            ' Position and size are scaled from the stored design values, so calling this
            ' repeatedly gives the same result for the same form size.
            DokonoControl.Location = New Point((wkEdit.inPoint.X * wRitu) + wLeft, (wkEdit.inPoint.Y * wRitu) + wTop)
            DokonoControl.Size = New Size(wkEdit.inSizet.Width * wRitu, wkEdit.inSizet.Height * wRitu)
            ' GraphicsUnit.Pixel makes the scaled number a pixel size, whatever unit the original
            ' font used.
            DokonoControl.Font = New Font(wkEdit.inFont.Name, CSng(wkEdit.inFont.Size * wRitu), wkEdit.inFont.Style, GraphicsUnit.Pixel)
            ' Undoes the hiding done in iniResize.
            DokonoControl.Visible = wkEdit.inVisible
        Next

    End Sub


    Private Sub fそろばんLv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'リサイズでコントロールの配置を最初のサイズに合わせる準備
        iniResize()

        ' Set before Set_Resize, which reads Me.Size to compute wRitu.
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

        'タイトル
        Select Case gGakuKbn
            ' The title comes from the category's name array, indexed by gGakunen; any other
            ' gGakuKbn leaves Lname unchanged.
            Case 0
                Lname.Text = gStr演習(gGakunen)
            Case 1
                Lname.Text = gStr読上算(gGakunen)
            Case 2
                Lname.Text = gStr読上暗算(gGakunen)
            Case 3
                Lname.Text = gStrフラッシュ暗算(gGakunen)
        End Select

        ' サイズ合わせる
        Set_Resize()

        ' レベル表示
        レベル表示()
    End Sub

    ''' <summary>
    ''' Composes each level button's normal, hover and disabled bitmaps from category artwork, a
    ''' crown for the progress grade and the level text, and disables levels beyond the first
    ''' unfinished one.
    ''' </summary>
    Private Sub レベル表示()

        Dim wWK1 As New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
        Dim wWK2 As New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
        Dim wWK3 As New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
        Dim gWK1 As Graphics
        Dim gWK2 As Graphics
        Dim gWK3 As Graphics
        Dim wB1 As Image
        Dim wB2 As Image
        Dim wBG As Image
        Dim wBK(4) As Image
        Dim wx, wY, wsx, wsy, w1x, w1y, wbx, wby, wGx, wGy, wKx, wKy As Integer
        Dim cmr As New Imaging.ImageAttributes
        Dim cm As New Imaging.ColorMatrix
        Dim wFont As Font
        Dim wFontL As Font
        Dim ww As Decimal
        Dim aLV, SEQ As Integer
        Dim sSQL As String
        Dim myCM As OleDbCommand
        Dim myDR As OleDbDataReader
        Dim wb As Boolean
        Dim wBrushL As SolidBrush
        Dim wBrush As SolidBrush
        ' Defaults for both brushes; wBrushL is replaced with the category color below, and wBrush
        ' keeps this color for the disabled image's number.
        wBrushL = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(181, Byte), Integer)))
        wBrush = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(181, Byte), Integer)))

        Select Case gGakuKbn
            Case 0
                wB1 = My.Resources.そろばんのきほん_レベル選択_通常
                wB2 = My.Resources.そろばんのきほん_レベル選択_マウスオン
                wBrushL = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(64, Byte), Integer)))
            Case 1
                wB1 = My.Resources.よみあげざん_レベル選択_通常
                wB2 = My.Resources.よみあげざん_レベル選択_マウスオン
                wBrushL = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(152, Byte), Integer)))
            Case 2
                wB1 = My.Resources.よみあげあんざん_レベル選択_通常
                wB2 = My.Resources.よみあげあんざん_レベル選択_マウスオン
                wBrushL = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(50, Byte), Integer)))
            Case 3
                wB1 = My.Resources.フラッシュあんざん_レベル選択_通常
                wB2 = My.Resources.フラッシュあんざん_レベル選択_マウスオン
                wBrushL = New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(204, Byte), Integer)))
        End Select
        wBG = My.Resources.レベル選択_共通グレーアウト

        ' Crowns are indexed by the progress value 1–4; slot 0 is left empty because a crown is
        ' drawn only when progress is above 0.
        wBK(1) = My.Resources.王冠小_金
        wBK(2) = My.Resources.王冠小_銀
        wBK(3) = My.Resources.王冠小_銅
        wBK(4) = My.Resources.王冠小_緑

        OBBt(1) = GcButtonLv1
        OBBt(2) = GcButtonLv2
        OBBt(3) = GcButtonLv3
        OBBt(4) = GcButtonLv4
        OBBt(5) = GcButtonLv5
        OBBt(6) = GcButtonLv6
        OBBt(7) = GcButtonLv7
        OBBt(8) = GcButtonLv8
        OBBt(9) = GcButtonLv9
        OBBt(10) = GcButtonLv10
        OBBt(11) = GcButtonLv11
        OBBt(12) = GcButtonLv12
        OBBt(13) = GcButtonLv13
        OBBt(14) = GcButtonLv14
        OBBt(15) = GcButtonLv15

        ' Font and image sizes are half their base value times wRitu. Example: with wRitu=2 the
        ' level font is 27*2/2 = 27, and with wRitu=1 a 400-pixel-wide background is drawn 200
        ' wide.
        ww = CType(27 * wRitu / 2, Decimal)
        wFont = New System.Drawing.Font("メイリオ", CType(ww, Single), FontStyle.Bold)
        ww = CType(18 * wRitu / 2, Decimal)
        wFontL = New System.Drawing.Font("メイリオ", CType(ww, Single), FontStyle.Bold)
        wGx = CType(wBG.Width * wRitu / 2, Integer)
        wGy = CType(wBG.Height * wRitu / 2, Integer)
        wKx = CType(wBK(1).Width * wRitu / 2, Integer)
        wKy = CType(wBK(1).Height * wRitu / 2, Integer)

        Select Case gGakuKbn
            Case 0
                ' Each query lists every master level code as E_Lv with this user's progress value
                ' as E_Okbn, giving 0 when there is no progress row.
                sSQL = ""
                sSQL &= " SELECT        ENS_Cd AS E_Lv,"
                sSQL &= "   		    ISNULL((Select END_Okbn FROM [演習進捗ﾃﾞｰﾀ]"
                sSQL &= "                       WHERE END_Hid = ? AND END_Sid = ? AND END_Uid = ?"
                sSQL &= "                       AND END_Ecd = ENS_Cd"
                sSQL &= "                       GROUP BY END_Okbn), 0) As E_Okbn"
                sSQL &= " FROM       	[演習ﾏｽﾀｰ]"
                sSQL &= " GROUP BY      ENS_Cd"
                sSQL &= " ORDER BY      ENS_Cd"
            Case 1
                sSQL = ""
                sSQL &= " SELECT        YZA_Cd AS E_Lv,"
                sSQL &= "   		    ISNULL((Select YZD_Okbn FROM [読上算進捗ﾃﾞｰﾀ]"
                sSQL &= "                       WHERE YZD_Hid = ? AND YZD_Sid = ? AND YZD_Uid = ?"
                sSQL &= "                       AND YZD_Mcd = YZA_Cd), 0) As E_Okbn"
                sSQL &= " FROM       	[読上算ﾏｽﾀｰ]"
                sSQL &= " ORDER BY   	YZA_Jyun"
            Case 2
                sSQL = ""
                sSQL &= " SELECT        YAN_Cd AS E_Lv,"
                sSQL &= "   		    ISNULL((Select YAD_Okbn FROM [読上暗算進捗ﾃﾞｰﾀ]"
                sSQL &= "                       WHERE YAD_Hid = ? AND YAD_Sid = ? AND YAD_Uid = ?"
                sSQL &= "                       AND YAD_Mcd = YAN_Cd), 0) As E_Okbn"
                sSQL &= " FROM       	[読上暗算ﾏｽﾀｰ]"
                sSQL &= " ORDER BY   	YAN_Jyun"
            Case 3
                sSQL = ""
                sSQL &= " SELECT        FAN_Cd AS E_Lv,"
                sSQL &= "   		    ISNULL((Select FAD_Okbn FROM [ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]"
                sSQL &= "                       WHERE FAD_Hid = ? AND FAD_Sid = ? AND FAD_Uid = ?"
                sSQL &= "                       AND FAD_Mcd = FAN_Cd), 0) As E_Okbn"
                sSQL &= " FROM       	[ﾌﾗｯｼｭ暗算ﾏｽﾀｰ]"
                sSQL &= " ORDER BY   	FAN_Jyun"
        End Select

        SEQ = -1
        ' Tracks whether an unfinished level has been seen. The first level with E_Okbn 0 stays
        ' enabled and later unfinished ones are disabled; for progress 1,2,0,0, Lv3 is playable
        ' and Lv4 is not.
        wb = False
        Database.Connect_Data()
        myCM = New OleDbCommand(sSQL, Database.DbConnection)
        ' OleDb binds ? markers by position, so these three must stay in the order Hid, Sid, Uid;
        ' appending "" turns Nothing into an empty string.
        myCM.Parameters.AddWithValue("@Hid", gHId & "")
        myCM.Parameters.AddWithValue("@Sid", gSId & "")
        myCM.Parameters.AddWithValue("@Uid", gUId & "")
        Try
            myDR = myCM.ExecuteReader
            Do While myDR.Read
                ' ボタン作成
                wWK1 = New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
                wWK2 = New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
                wWK3 = New Bitmap(GcButtonLv1.Width, GcButtonLv1.Height)
                gWK1 = Graphics.FromImage(wWK1)
                gWK2 = Graphics.FromImage(wWK2)
                gWK3 = Graphics.FromImage(wWK3)

                ' Ｌｖ部分
                wsx = CType((32 * wRitu / 2), Integer)
                wsy = CType((GcButtonLv1.Height - 6) / 2 - 9 * wRitu, Integer)

                ' Ｌｖの番号部分
                If myDR("E_Lv") >= 10 Then
                    w1x = CType(200 * wRitu / 2 + 9 * wRitu / 2 - 3 * wRitu, Integer)
                    w1x = CType(200 * wRitu / 2 + (2.5 * wRitu / 2), Integer)
                    w1y = CType((GcButtonLv1.Height - 6) / 2 - 7 * wRitu - 1, Integer)
                Else
                    w1x = CType(200 * wRitu / 2 + (9 * wRitu / 2), Integer)
                    w1x = CType(200 * wRitu / 2 + (10.5 * wRitu / 2), Integer)
                    w1y = CType((GcButtonLv1.Height - 6) / 2 - 7 * wRitu - 1, Integer)
                End If

                ' 王冠部分
                wbx = CType(151 * wRitu, Integer)
                ' Centers the crown vertically on the button's height minus 6.
                wby = CType((GcButtonLv1.Height - 6) / 2 - (wBK(1).Height / 2 * wRitu / 2), Integer)


                gWK1.DrawImage(wB1, 0, 0, wGx, wGy)
                gWK2.DrawImage(wB2, 0, 0, wGx, wGy)
                gWK3.DrawImage(wBG, 0, 0, wGx, wGy)

                ' レベル達成状況
                If myDR("E_Okbn") > 0 Then
                    gWK1.DrawImage(wBK(myDR("E_Okbn")), wbx, wby, wKx, wKy)
                    gWK2.DrawImage(wBK(myDR("E_Okbn")), wbx, wby, wKx, wKy)
                Else
                    If wb Then
                        OBBt(myDR("E_Lv")).Enabled = False
                    Else
                        wb = True
                    End If
                End If

                ' Ｌｖ部分
                wsx = CType((72 * wRitu / 2), Integer)
                wsy = CType((GcButtonLv1.Height - 6) / 2 - 11 * wRitu, Integer)

                gWK1.DrawString("レベル", wFont, Brushes.White, wsx, wsy)
                gWK2.DrawString("レベル", wFont, Brushes.White, wsx, wsy)

                ' Ｌｖの番号部分
                gWK1.DrawString(myDR("E_Lv"), wFontL, wBrushL, w1x, w1y)
                gWK2.DrawString(myDR("E_Lv"), wFontL, wBrushL, w1x, w1y)

                ' The disabled image's text is moved down by 3*wRitu relative to the enabled
                ' images.
                wsy = CType(wsy + 6 * wRitu / 2, Integer)
                w1y = CType(w1y + 6 * wRitu / 2, Integer)

                gWK3.DrawString("レベル", wFont, Brushes.White, wsx, wsy)
                gWK3.DrawString(myDR("E_Lv"), wFontL, wBrush, w1x, w1y)

                ' メモリ解放
                gWK1.Dispose()
                gWK2.Dispose()
                gWK3.Dispose()

                ' E_Lv must be between 1 and 15 to reach a button; normal and active share one
                ' image, and pressed and hover share another.
                OBBt(myDR("E_Lv")).NormalImage = wWK1
                OBBt(myDR("E_Lv")).ActiveImage = wWK1
                OBBt(myDR("E_Lv")).PressedImage = wWK2
                OBBt(myDR("E_Lv")).HoverImage = wWK2
                OBBt(myDR("E_Lv")).DisableImage = wWK3

            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Database.Close_Data()

        ' Repaints so that the new button images appear at once.
        Me.Refresh()
    End Sub

    Private Sub Bend_Click(sender As Object, e As EventArgs)

        fそろばんメニュー.Show()
        Me.Close()

    End Sub


    Private Sub BLv_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PiHome_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GcButtonLv15_Click(sender As Object, e As EventArgs) Handles GcButtonLv15.Click

    End Sub

    Private Sub GcButtonBack_Click(sender As Object, e As EventArgs) Handles GcButtonBack.Click

        ' 効果音
        PlaySound(My.Resources.sousa)

        fそろばんメニュー.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Handles all fifteen level buttons; each button's Tag must hold its level number.
    ''' </summary>
    Private Sub GcButtonLv_Click(sender As Object, e As EventArgs) Handles GcButtonLv1.Click, GcButtonLv10.Click, GcButtonLv11.Click, GcButtonLv12.Click, GcButtonLv13.Click, GcButtonLv14.Click, GcButtonLv15.Click, GcButtonLv2.Click, GcButtonLv3.Click, GcButtonLv4.Click, GcButtonLv5.Click, GcButtonLv6.Click, GcButtonLv7.Click, GcButtonLv8.Click, GcButtonLv9.Click

        ' 学年セット
        gMonLv = CType(CType(sender, Button).Tag, Integer)

        ' タイトル
        gTitle = Lname.Text

        ' ログ
        gLOG_Lv = gMonLv
        ' A newly chosen level starts with its log codes reset to 0.
        gLOG_Ccd = 0
        gLOG_Sccd = 0

        ' 効果音
        PlaySound(My.Resources.sousa)

        ' Categories 1 and 2 open the same form and rely on the globals set above to tell them
        ' apart; only category 0 sets wPg.
        Select Case gGakuKbn
            Case 0
                wPg = 1
                f演習コンテンツ.Show()
            Case 1
                f読上算.Show()
            Case 2
                f読上算.Show()
            Case 3
                fフラッシュ暗算.Show()
        End Select
        ' The next form is shown before this one closes.
        Me.Close()
    End Sub
End Class
