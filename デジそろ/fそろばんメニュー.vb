' Shows the abacus course menu. On load it records every control's original layout, maximizes the
' form and scales all controls to fit. It then draws a 15-cell level strip for each of four
' courses from the user's highest finished problem code in the database. alData is indexed in the
' order GetAllControls returns controls, so iniResize must run before Set_Resize, and Set_Resize
' before レベル表示, which scales by wRitu. Course buttons reset shared global log fields, set
' gGakuKbn, open the next screen and close this one; the back button confirms through fMsgbox and
' logs out.
Imports DTtts
Imports System.Data.Common
Imports System.Drawing.Text
Public Class fそろばんメニュー

#Region "フォームサイズ自動調整"
    ' 画面部品
    Private all() As System.Windows.Forms.Control
    ''' <summary>
    ''' Original position, size, font and visibility of one control; entry 0 of alData uses only
    ''' inSizet, for the form itself.
    ''' </summary>
    Private Structure ControlLayout
        ' オリジナルサイズ
        Dim inPoint As System.Drawing.Point '位置
        Dim inSizet As System.Drawing.Size
        Dim inFont As System.Drawing.Font   'フォント
        Dim inVisible As Boolean            '表示・非表示
    End Structure
    ''' <summary>
    ''' Running index into alData; iniResize and Set_Resize both reset it to 0 and advance it once
    ''' per control.
    ''' </summary>
    Private inCnt As Integer    'コントロール数（Form含む）
    ' コントロール設定保持（Form含む）
    Private wRitu As Double
    ''' <summary>
    ''' Boxed ControlLayout copies: index 0 is the form's size and index n is the nth control in
    ''' all.
    ''' </summary>
    Private alData As System.Collections.ArrayList


    ''' <summary>
    ''' 初期時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub iniResize()
        ' コントロール設定
        all = GetAllControls(Me)
        alData = New System.Collections.ArrayList()
        inCnt = 0
        Dim wData As ControlLayout
        wData.inSizet = New System.Drawing.Size(Me.Size.Width, Me.Size.Height)
        ' Adding a Structure to an ArrayList boxes a copy, so reusing wData for every control
        ' below does not overwrite earlier entries.
        alData.Add(wData)
        ' 画面に配置されるコントロールの初期設定を読み込む。
        For Each con As System.Windows.Forms.Control In all
            ' Writes each control's name followed by its X position to the console; it has no
            ' effect on layout.
            Console.WriteLine(con.Name & con.Location.X)
            inCnt = inCnt + 1
            '   コントロールの位置と大きさをインスタンスに格納
            wData.inPoint = New Point(con.Location.X, con.Location.Y)
            wData.inSizet = New Size(con.Size.Width, con.Size.Height)
            ' The font name, numeric size and style are kept here.
            wData.inFont = New Font(con.Font.Name, con.Font.Size, con.Font.Style)
            wData.inVisible = con.Visible
            ' Controls are hidden while the layout is captured; only Set_Resize shows them again,
            ' using the saved inVisible, so calling this without Set_Resize leaves the form blank.
            con.Visible = False
            ' コレクションに追加
            alData.Add(wData)
        Next
        wData = alData(0)
    End Sub
    ''' <summary>
    ''' 全てのコントロールを返す
    ''' </summary>
    ''' <param name="top"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllControls(ByVal top As System.Windows.Forms.Control) _
    As System.Windows.Forms.Control()
        ' Pre-order walk: each child is added before its own descendants, so a container always
        ' comes before the controls inside it.
        Dim buf As System.Collections.ArrayList = New System.Collections.ArrayList()
        For Each ctl As System.Windows.Forms.Control In top.Controls
            buf.Add(ctl)
            buf.AddRange(GetAllControls(ctl))
        Next
        ' A control with no children yields an empty array, which ends the recursion.
        Return DirectCast(buf.ToArray(GetType(System.Windows.Forms.Control)), System.Windows.Forms.Control())
    End Function
    'リサイズ設定
    Private Sub Set_Resize()
        Dim wData As ControlLayout
        inCnt = 0
        ' Entry 0 holds the form's designed size, used for the centering offset below.
        wData = alData(inCnt)
        Dim rX As Double = Me.Size.Width / 960
        Dim rY As Double = Me.Size.Height / 540
        Dim lX As Double = 0
        Dim lY As Double = 0

        ' The smaller ratio is used so the layout fits both ways, and it is centered along the
        ' other axis. Example: a designed 960x540 form maximized to 1920x1200 gives rX=2 and
        ' rY≈2.22, so wRitu=2 and lY=(1200-540*2)/2=60, shifting every control down 60 pixels.
        If rX > rY Then
            wRitu = rY
            lX = (Me.Size.Width - (wData.inSizet.Width * wRitu)) / 2

        Else
            wRitu = rX
            lY = (Me.Size.Height - (wData.inSizet.Height * wRitu)) / 2
        End If
        ' Walks the same array captured in iniResize, so entry inCnt of alData belongs to con.
        For Each con As System.Windows.Forms.Control In all
            inCnt = inCnt + 1
            wData = alData(inCnt)
            ' Coordinates are scaled and then offset; the Double results are implicitly converted,
            ' with rounding, to Point's Integer parameters.
            con.Location = New Point(wData.inPoint.X * wRitu + lX, wData.inPoint.Y * wRitu + lY)
            con.Size = New Size(wData.inSizet.Width * wRitu, wData.inSizet.Height * wRitu)
            ' The stored size is multiplied by wRitu and applied in pixel units, whatever unit the
            ' original font used.
            con.Font = New Font(wData.inFont.Name, CType((wData.inFont.Size * wRitu), Single), wData.inFont.Style, GraphicsUnit.Pixel)
            ' Restores the visibility hidden during iniResize.
            con.Visible = wData.inVisible
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Order matters: capture the layout, maximize, scale, then draw the strips, because レベル表示
    ''' sizes its drawing by wRitu.
    ''' </summary>
    Private Sub fそろばんメニュー_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 初期時サイズ保持
        iniResize()
        Me.WindowState = FormWindowState.Maximized
        ' リサイズ処理
        Call Set_Resize()
        'プログレスバー表示
        レベル表示(1, 0)
        レベル表示(2, 0)
        レベル表示(3, 0)
        レベル表示(4, 0)
        ' Paints the all-grey strips before the database query starts in ボタン表示処理.
        Me.Refresh()
        '進捗レベル表示処理

        ボタン表示処理()
        ' ボタン役目終わり
        gMeterStr = ""
    End Sub

    Private Sub Bensyu_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Byomiage_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Byomiagean_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Bflash_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Reads the user's progress from the four progress tables and redraws the four level strips
    ''' with it. The connection is opened at the start and closed at the end.
    ''' </summary>
    Private Sub ボタン表示処理()
        'ボタン表示処理.
        Dim strSQL As String
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader

        ' Indices 1 to 4 match the Kbn values of レベル表示, and index 0 is unused. Values stay 0 if
        ' the query fails or returns no row.
        Dim wMondai(4) As Integer

        'データベースへ接続
        Connect_Data()

        ''''''''''''''''''''''''
        '学年別演習進捗データ取得
        ''''''''''''''''''''''''

        strSQL = ""
        ' Each subquery takes the highest code among the user's rows with Okbn above 0, and ISNULL
        ' turns a user with no such row into 0.
        strSQL = strSQL & " SELECT" &
                          "            ISNULL((SELECT 		TOP (1) END_Ecd" &
                          "                           FROM		[演習進捗ﾃﾞｰﾀ]" &
                          "                           WHERE  		END_Okbn > 0" &
                          "                                       AND END_Hid = USE_Hid" &
                          "                                       AND END_Sid = USE_Sid" &
                          "                                       AND END_Uid = USE_Id" &
                          "                           ORDER BY  	END_Ecd DESC), 0) AS E_Mcd1," &
                          " 			        ISNULL((SELECT    	TOP (1) YZD_Mcd" &
                          "                           FROM        [読上算進捗ﾃﾞｰﾀ]" &
                          "                           WHERE       YZD_Okbn > 0" &
                          " 						                AND YZD_Hid = USE_Hid" &
                          " 						                AND YZD_Sid = USE_Sid" &
                          " 						                AND YZD_Uid = USE_Id" &
                          "                           ORDER BY    YZD_Mcd DESC), 0) AS E_Mcd2," &
                          " 			        ISNULL((SELECT    	TOP (1) YAD_Mcd" &
                          "                           FROM        [読上暗算進捗ﾃﾞｰﾀ]" &
                          "                           WHERE       YAD_Okbn > 0" &
                          " 						                AND YAD_Hid = USE_Hid" &
                          " 						                AND YAD_Sid = USE_Sid" &
                          " 						                AND YAD_Uid = USE_Id" &
                          "                           ORDER BY    YAD_Mcd DESC), 0) AS E_Mcd3," &
                          " 			        ISNULL((SELECT    	TOP (1) FAD_Mcd" &
                          "                           FROM        [ﾌﾗｯｼｭ暗算進捗ﾃﾞｰﾀ]" &
                          "                           WHERE       FAD_Okbn > 0" &
                          " 						                AND FAD_Hid = USE_Hid" &
                          " 						                AND FAD_Sid = USE_Sid" &
                          " 						                AND FAD_Uid = USE_Id" &
                          "                           ORDER BY    FAD_Mcd DESC), 0) AS E_Mcd4" &
                          " FROM  		    [ﾕｰｻﾞｰﾏｽﾀｰ]"
        strSQL = strSQL & " WHERE        	" &
                                     "    USE_Hid = ?" &
                                     "          	        AND USE_Sid = ?" &
                                     " 			        AND USE_Id = ?"

        'データベースから値を取得
        cmd = New OleDb.OleDbCommand(strSQL, Database.DbConnection)
        ' OleDb placeholders are positional, so these three values must be added in the same order
        ' as the ? marks; the names are not matched. Concatenating with an empty string passes a
        ' string even when the global is Nothing.
        cmd.Parameters.AddWithValue("@USE_Hid", gHId & "")
        cmd.Parameters.AddWithValue("@USE_Sid", gSId & "")
        cmd.Parameters.AddWithValue("@USE_Id", gUId & "")
        Try
            dr = cmd.ExecuteReader()
            If dr.Read = True Then
                wMondai(1) = dr("E_Mcd1")
                wMondai(2) = dr("E_Mcd2")
                wMondai(3) = dr("E_Mcd3")
                wMondai(4) = dr("E_Mcd4")
            Else
                'レコードがなかった場合
                wMondai(1) = 0
                wMondai(2) = 0
                wMondai(3) = 0
                wMondai(4) = 0
            End If

        Catch se As Exception
            ' On failure the message is shown and processing continues, so the strips are drawn
            ' from whatever values were set before the error.
            Dim messageString As String = se.Message()
            MessageBox.Show(messageString)

        End Try

        '学習コース、レベルの設定
        'そろばんのきほん
        レベル表示(1, wMondai(1))
        'よみあげざん
        レベル表示(2, wMondai(2))
        'よみあげあんざん
        レベル表示(3, wMondai(3))
        'フラッシュあんざん
        レベル表示(4, wMondai(4))
        Me.Refresh()
        'データベースを閉じる
        Close_Data()

    End Sub

    ''' <summary>
    ''' Plays the click sound, asks for logout confirmation through the shared message dialog, and
    ''' acts on the flag the dialog leaves in gMsgFlg.
    ''' </summary>
    Private Sub GcButtonBack_Click(sender As Object, e As EventArgs) Handles GcButtonBack.Click
        Call PlaySound(My.Resources.sousa)

        gMsgKbn = 0
        'ヘッダー
        gMsgT = ""
        'ﾒｯｾｰｼﾞ１
        gMsg1 = "ログアウト　しますが"
        'ﾒｯｾｰｼﾞ２
        gMsg2 = "よろしいですか？"
        'ﾒｯｾｰｼﾞ３
        gMsg3 = ""
        'ﾒｯｾｰｼﾞ４
        gMsg4 = ""
        ' ShowDialog blocks until the dialog closes, so gMsgFlg is read only after the user
        ' answers; any value other than 1 leaves the menu open.
        fMsgbox.ShowDialog()
        Select Case gMsgFlg
            Case 0
            '   何もしない
            Case 1
                'ログイン画面へ
                'LOG処理
                gLOG_Kbn = 9999
                'レベル
                gLOG_Lv = 0
                'カリキュラムコード
                gLOG_Ccd = 0
                '小カリキュラムコード
                gLOG_Sccd = 0
                '正解区分(0:不正解、1:正解）
                gLOG_Akbn = 0
                '正解タイム
                gLOG_Atime = 0
                '回答数
                gLOG_Ote = 0
                'モンダイ
                gLOG_Mon = ""
                ' Writes a logout record with code 9999 and every other log field zeroed before
                ' leaving for the login screen.
                Call Log_Insert()
                fログイン.Show()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Each course button sets gLOG_Kbn and gGakuKbn, clears the log fields, plays the sound, opens
    ''' the level screen and closes the menu. Here gLOG_Kbn is 1 and gGakuKbn is 0; the next three
    ''' buttons use 2/1, 3/2 and 4/3.
    ''' </summary>
    Private Sub GcButtonKihon_Click(sender As Object, e As EventArgs) Handles GcButtonKihon.Click
        gLOG_Kbn = 1
        gLOG_Data = ""
        'レベル
        gLOG_Lv = 0
        'カリキュラムコード
        gLOG_Ccd = 0
        '小カリキュラムコード
        gLOG_Sccd = 0
        'モンダイ
        gLOG_Mon = ""
        Call PlaySound(My.Resources.sousa)
        gGakuKbn = 0
        'メニューからコースボタン選択
        fそろばんLv.Show()
        '   メニュー画面を閉じる
        Me.Close()
    End Sub

    Private Sub GcButtonYomiage_Click(sender As Object, e As EventArgs) Handles GcButtonYomiage.Click
        gLOG_Kbn = 2
        gLOG_Data = ""
        'レベル
        gLOG_Lv = 0
        'カリキュラムコード
        gLOG_Ccd = 0
        '小カリキュラムコード
        gLOG_Sccd = 0
        'モンダイ
        gLOG_Mon = ""
        Call PlaySound(My.Resources.sousa)
        gGakuKbn = 1
        'メニューからコースボタン選択
        fそろばんLv.Show()
        '   メニュー画面を閉じる
        Me.Close()
    End Sub

    Private Sub GcButtonYomiagean_Click(sender As Object, e As EventArgs) Handles GcButtonYomiagean.Click
        gLOG_Kbn = 3
        gLOG_Data = ""
        'レベル
        gLOG_Lv = 0
        'カリキュラムコード
        gLOG_Ccd = 0
        '小カリキュラムコード
        gLOG_Sccd = 0
        'モンダイ
        gLOG_Mon = ""
        Call PlaySound(My.Resources.sousa)
        gGakuKbn = 2
        'メニューからコースボタン選択
        fそろばんLv.Show()
        '   メニュー画面を閉じる
        Me.Close()
    End Sub

    Private Sub GcButtonFlash_Click(sender As Object, e As EventArgs) Handles GcButtonFlash.Click
        gLOG_Kbn = 4
        gLOG_Data = ""
        'レベル
        gLOG_Lv = 0
        'カリキュラムコード
        gLOG_Ccd = 0
        '小カリキュラムコード
        gLOG_Sccd = 0
        'モンダイ
        gLOG_Mon = ""
        Call PlaySound(My.Resources.sousa)
        gGakuKbn = 3
        'メニューからコースボタン選択
        fそろばんLv.Show()
        '   メニュー画面を閉じる
        Me.Close()
    End Sub

    Private Sub PiHome_Click(sender As Object, e As EventArgs)
        'HOME

    End Sub
    Private Sub fそろばんメニュー_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        'リサイズ処理


    End Sub
    ''' <summary>
    ''' Draws 15 level cells in a row. Cells 1 to Lv use the course image for Kbn and the rest use
    ''' the grey image, each labeled with its number. Lv 0 gives an all-grey strip and Lv 15 or more
    ''' a fully coloured one. The bitmap takes PicKihon's size whatever Kbn is.
    ''' </summary>
    Private Sub レベル表示(Kbn As Integer, Lv As Integer)
        'レベル表示処理
        Dim myBitmap = New Bitmap(PicKihon.Width, PicKihon.Height)
        Dim g As Graphics = Graphics.FromImage(myBitmap)

        Dim wZi1 As Image = My.Resources.そろばんのきほん_レベル
        Dim wZi2 As Image = My.Resources.よみあげざん_レベル
        Dim wZi3 As Image = My.Resources.よみあげあんざん_レベル
        Dim wZi4 As Image = My.Resources.フラッシュあんざん_レベル
        Dim wZi9 As Image = My.Resources.レベル共通グレー
        Dim wY As Integer
        Dim wX As Integer
        Dim wSize As Integer
        Dim ia As New System.Drawing.Imaging.ImageAttributes()
        Dim cm As New System.Drawing.Imaging.ColorMatrix()
        ' The font size follows the scale: at wRitu 2 it is 18*2/2 = 18.
        Dim wDec As Decimal = 18 * wRitu / 2
        Dim fnt As New Font("メイリオ", wDec, FontStyle.Bold)

        ' Images are drawn at half their pixel size times wRitu.
        wSize = wZi1.Width * wRitu / 2
        Dim wSizeY As Integer = wZi1.Height * wRitu / 2
        For W1 = 1 To 15
            ' wY is passed as the x argument of DrawImage, so the cells advance horizontally. At
            ' wRitu 2 each cell starts 50 pixels after the previous one, and cell 10 starts at
            ' 450.
            wY = (W1 - 1) * (50 * wRitu / 2)
            wX = 0
            If W1 <= Lv Then
                Select Case Kbn
                    Case 1
                        g.DrawImage(wZi1, wY, wX, wSize, wSizeY)
                    Case 2
                        g.DrawImage(wZi2, wY, wX, wSize, wSizeY)
                    Case 3
                        g.DrawImage(wZi3, wY, wX, wSize, wSizeY)
                    Case 4
                        g.DrawImage(wZi4, wY, wX, wSize, wSizeY)
                End Select
            Else
                g.DrawImage(wZi9, wY, wX, wSize, wSizeY)
            End If
            ' One-digit labels start further right (9 versus 2, scaled) than two-digit labels.
            If W1 < 10 Then
                g.DrawString(W1, fnt, Brushes.White, wY + 9 * wRitu / 2, wX + 6 * wRitu / 2)
            Else
                g.DrawString(W1, fnt, Brushes.White, wY + 2 * wRitu / 2, wX + 6 * wRitu / 2)
            End If

        Next W1
        ' The Graphics, font and loaded images are released here, but the bitmap is kept because
        ' the picture box displays it.
        g.Dispose()
        fnt.Dispose()
        wZi1.Dispose()
        wZi2.Dispose()
        wZi3.Dispose()
        wZi4.Dispose()
        wZi9.Dispose()

        ' For Kbn outside 1 to 4 the bitmap is assigned to no picture box, and its coloured cells
        ' are left undrawn.
        Select Case Kbn
            Case 1
                PicKihon.Image = myBitmap
            Case 2
                PicYomiage.Image = myBitmap
            Case 3
                PicYomiagean.Image = myBitmap
            Case 4
                PicFlash.Image = myBitmap
        End Select

    End Sub
    Private Sub Lname_Click(sender As Object, e As EventArgs) Handles Lname.Click

    End Sub

    ''' <summary>
    ''' Follows the course-button pattern with gLOG_Kbn 5 and gGakuKbn 4, but opens fすうトレコンテンツ
    ''' instead of the level screen.
    ''' </summary>
    Private Sub GcButtonSutr_Click(sender As Object, e As EventArgs) Handles GcButtonSutr.Click
        gLOG_Kbn = 5
        gLOG_Data = ""
        'レベル
        gLOG_Lv = 0
        'カリキュラムコード
        gLOG_Ccd = 0
        '小カリキュラムコード
        gLOG_Sccd = 0
        'モンダイ
        gLOG_Mon = ""
        Call PlaySound(My.Resources.sousa)
        gGakuKbn = 4
        'メニューからコースボタン選択
        fすうトレコンテンツ.Show()
        '   メニュー画面を閉じる
        Me.Close()
    End Sub
End Class
