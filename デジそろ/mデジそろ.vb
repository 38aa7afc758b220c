' Holds the program's shared state as public module fields: login identity, the selected menu
' content, the current log record, teacher-screen arrays and on-screen label tables. It also
' provides helpers for random numbers, sound, form switching and database writes. Each database
' helper opens the shared connection with Connect_Data, runs its SQL on DbConnection and closes it
' with Close_Data. Callers first fill the gLOG_ fields and then call Log_Insert; Log_Update later
' finds that row by the gLOG_Time that Log_Insert stamped. Any call that resets gLOG_Time in
' between (Log_Insert, 研修Log_Insert, 研修Log_Update) changes which row Log_Update targets.
Imports System.IO
Imports System.Reflection
Imports System.Resources

Module mデジそろ

    ' -------------------------------------
    ' 変数定義（モジュール）
    ' -------------------------------------

    ' -------------------------------------
    ' 外部変数定義（グローバル）
    ' -------------------------------------

    ' ログイン情報 
    Public gHId As String        ' 塾／サークルID
    Public gHName As String      ' 塾／サークル名

    Public gSId As String        ' スクールID
    Public gSName As String      ' スクール名
    Public gUId As String        ' ユーザID
    Public gUPass As String        ' ユーザパスワード
    Public gUName As String      ' ユーザ名
    Public gKFlg As Integer     ' 0:解除,1:管理モード　2:計算機ON 3:向き指定
    Public gKId As String        ' 管理者ID
    Public gGakuKbn As Integer   ' 学習区分 1:デジそろ 2:スマ養

    ' メニュー項目データ
    Public gTitle As String      ' コンテンツ名
    Public gMonLv As Integer   ' 教材レベル
    Public gMonCcnt As Integer
    Public gCkbn As Integer   ' 1:ランダム,2:連続
    Public gMkbn As Integer   ' 1:改定で新規追加したカリキュラム
    Public gBTime As Decimal ' ブランク時間
    Public gRData As String      ' 連続データ
    Public gContents As Integer  ' 選択データ
    Public gMaxContents As Integer  ' 選択
    Public gContentsnm As String   ' 選択名称

    Public gMonMin As Decimal ' 教材最小け数
    Public gMonMax As Decimal ' 教材最大け数
    Public gMonKuti As Decimal  ' 口数
    Public gMonSpeed As Decimal  ' Speed

    Public gGakunen As Integer  ' 学年

    Public gMeterStr As String     ' 計算機 ロゴ

    ' 学習開始時のデータ保存用
    Structure ContentsData
        ''' <summary>
        ''' Snapshot of the content chosen when study starts; instances are meant to be kept in the
        ''' untyped ArrayList arContentsData, so readers must cast items back to ContentsData.
        ''' </summary>
        Public ENS_Name As String
        Public ENS_Cname As String
        Public ENS_Title As String
        Public ENS_Gyo As Decimal
        Public ENS_Mcnt As Decimal
        Public ENS_Kbn As Integer
        Public ENS_Soroban As Decimal
        Public ENS_Css As Decimal
        Public ENS_CSoroban As Decimal
        Public ENS_SGcd As Decimal
        Public ENS_Gcd As Decimal
        Public ENS_Hkbn As Integer
        Public ENS_Repeat As Integer
        Public ENS_R As String
        Public ENS_Mon As String
    End Structure
    Public arContentsData As Collections.ArrayList

    ' 学習開始時の種別
    Public gOkbn() As Integer = New Integer(1) {}  ' 0:選択区分　1:ランダム区分

    Public gCalculatorFlg As Boolean ' True:Open　False:Close

    Public gKRen As Integer  ' 1:ランダムで１度出題した時　2:連続で１度出題した時

    Public gMsgFlg As Integer  ' 0:非表示　1:表示

    Public wPg As Integer     ' 1:まるつけ 数ページ目
    Public wSCH_Ccnt As Integer  ' SCH比較考査コード
    Public wkSCH_Ccnt As Integer '変更前のSCH比較考査コード
    Public wSCH_CFlg As Integer  ' StudyTimer用追加 0:通常処理 1:研修以外の教材実施＝ログ出さない

    Public gMsgKbn As Integer   ' コメント　データ区分 1:コメント 2:成績 3:進歩
    Public gMsgT As String     ' コメントタイトル
    Public gMsg1 As String
    Public gMsg2 As String
    Public gMsg3 As String
    Public gMsg4 As String

    ' ログ用項目
    Public gGLogSTime As DateTime  ' 学習開始時刻
    Public gLOG_Kbn As Integer      ' データ区分 1:StudyStart　2:StudyTimer 3:StudyY-Create 4:ReadingStart
    Public gLOG_Lv As Integer     ' コンテンツレベル
    Public gLOG_Ccd As Integer
    Public gLOG_Sccd As Integer
    Public gLOG_Time As DateTime   ' 計測時刻
    Public gLOG_Akbn As Integer      ' 回答区分　0:回答なし　1:正解　2:不正解　3:手直し（m1ページ）
    Public gLOG_Atime As Decimal    ' 回答時刻　時:分:秒:1/100秒
    Public gLOG_Data As String      ' データ
    Public gLOG_Ote As Integer       '　手の数
    Public gLogKai As Integer   ' log保存回数
    Public gLOG_Mon As String   ' 教材no
    Public gLOG_Guid As String   ' SINGLE KEY
    ' ログ用項目(1回のクリック内のデータ保存用)
    Structure Logkey
        ''' <summary>
        ''' Copies the gLOG_ fields so one click's log values can be kept apart from the globals,
        ''' which are overwritten or reset after every save.
        ''' </summary>
        Public inGLogSTime As DateTime  ' 学習開始時刻
        Public inLOG_Kbn As Integer      ' データ区分 1:StudyStart　2:StudyTimer 3:StudyY-Create 4:ReadingStart
        Public inLOG_Lv As Integer     ' コンテンツレベル
        Public inLOG_Ccd As Integer
        Public inLOG_Sccd As Integer
        Public inLOG_Time As DateTime   ' 計測時刻
        Public inLOG_Akbn As Integer      ' 回答区分　0:回答なし　1:正解　2:不正解　3:手直し（m1ページ）
        Public inLOG_Atime As Decimal    ' 回答時刻　時:分:秒:1/100秒
        Public inLOG_Data As String      ' データ
        Public inLOG_Ote As Integer       '　手の数
    End Structure
    Public alLogData As Collections.ArrayList
    Public alLogDataW As Collections.ArrayList ' INSERT・UPDATEデータ

    ' コメント成績データ用項目
    Public wCOM_Mcnt As Long  ' 成績での問題数
    Public wCOM_Ccnt As Long  ' 成績での正解数
    Public wCOM_Speed As Decimal  ' 成績での速さ
    Public gComArr As String()  ' 成績進歩出力時のログ作成用（L3：各コメントの設定値から最小値を取得する）

    Public gManagerKbn As Integer ' 管理区分（生徒編集画面から時間を変更できるかを判断する区分）  1:変更可 2:変更不可
    Public gAddFlg As Boolean   ' 新規追加時*True
    ' 印刷管理
    Public gPrintFlg As Boolean
    ' 印刷から呼ばれた時の戻り先を設定 0:戻るボタンなし 1:デジそろ,2:そろばんのきほん
    Public gBackFrom学習記録詳細 As String
    Public gBackFrom印刷 As String


    '印刷区分 1:デジタル 2:そろばんのきほん  3
    Public gPrintKbn As Integer
    Public gPSQLStr As String

    Public wEndFlg As Boolean  '他のタスクに終了不可の場合に処理を中止し終了できなくする時に使用

    Public gLogInsertMainFlg As Boolean = False   'UploadDataのLOG追加で文書のINSERTがエラーだった時に強制抜け

    Public gLogSaveCnt As Integer = 0   'LOGのSAVE回数（noにする）


    ' 校閲モードフラグ
    Public gPrereleaseFlg As Boolean = False

    ''' <summary>
    ''' Holds at most one active SoundPlayer; PlaySound replaces it and StopSound sets it back to
    ''' Nothing.
    ''' </summary>
    Public player As System.Media.SoundPlayer = Nothing '// サウンドプレーヤー

    ' -------------------------------------
    ' 外部変数定義（先生システム用）
    ' -------------------------------------

    ' 　、　済チェック保存Array
    Public gTama(15, 5) As Decimal

    ' !!!! 管理者画面　複数ページ　アドレス同時アクセス対応 !!!
    Public gTamaB(15, 5) As Decimal
    '   gTamaB(0,0)-[項目用]Page
    '   gTamaB(0,1)-[項目用]Col
    '   gTamaB(0,2)-[項目用]Row
    '   gTamaB(0,3)-[項目用]コメント番号1
    '   gTamaB(0,4)-[項目用]コメント番号2

    '   gTamaB(1,0)-[項目用]Page
    '   gTamaB(1,1)-[項目用]Col
    '   gTamaB(1,2)-[項目用]Row
    '   gTamaB(1,3)-[項目用]コメント番号1
    '   gTamaB(1,4)-[項目用]コメント番号2

    '   gTamaB(9,0)-[1,2:コメント]Page
    '   gTamaB(9,1)-[1,2:コメント]Col
    '   gTamaB(9,2)-[1,2:コメント]Row

    '   gTamaB(n,3)-[項目用]塾用成績コメントデータ
    '   gTamaB(n,4)-[項目用]塾用個別成績コメントデータ
    '   gTamaB(n,5)-[項目用]塾用個別進歩コメントデータ

    'メニュー文字列（通常数学）
    Public gStr終わる() As String = New String() {"-", "おわる", "おわる", "終わる", "終わる", "終わる", "終わる"}
    Public gStr終了() As String = New String() {"-", "しゅうりょう", "しゅうりょう", "終りょう", "終りょう", "終りょう", "終りょう"}
    Public gStr開始() As String = New String() {"-", "かいし", "かいし", "開始", "開始", "開始", "開始"}
    Public gStr演習() As String = New String() {"-", "そろばんのきほん", "そろばんのきほん", "そろばんのきほん", "そろばんのきほん", "そろばんのきほん", "そろばんのきほん"}
    Public gStr読上算() As String = New String() {"-", "よみ上げざん", "読上算", "読上算", "読上算", "読上算", "読上算"}
    Public gStr読上暗算() As String = New String() {"-", "よみ上げあんざん", "読上あん算", "読上暗算", "読上暗算", "読上暗算", "読上暗算"}
    Public gStrフラッシュ暗算() As String = New String() {"-", "フラッシュけいさん", "フラッシュけいさん", "フラッシュけいさん", "フラッシュけいさん", "フラッシュけいさん", "フラッシュけいさん"}
    Public gStr検定への道() As String = New String() {"-", "けんていへのみち", "けんていへの道", "けん定への道", "けん定への道", "検定への道", "検定への道"}
    Public gStr次の問題へ() As String = New String() {"-", "つぎのもんだいへ", "つぎのもんだいへ", "次の問題へ", "次の問題へ", "次の問題へ", "次の問題へ"}
    Public gStr解説() As String = New String() {"-", "かいせつ", "かいせつ", "かいせつ", "かい説", "解説", "解説"}
    Public gStr答え() As String = New String() {"-", "こたえ", "答え", "答え", "答え", "答え", "答え"}
    Public gStr正解() As String = New String() {"-", "正かい", "正かい", "正かい", "正かい", "正解", "正解"}
    Public gStr不正解() As String = New String() {"-", "ふ正かい", "ふ正かい", "ふ正かい", "不正かい", "不正解", "不正解"}
    Public gStr合格() As String = New String() {"-", "ごうかく", "合かく", "合かく", "合かく", "合格", "合格"}
    ''' <summary>
    ''' Unlike the other label arrays, every entry after index 0 here is an empty string.
    ''' </summary>
    Public gStr10() As String = New String() {"-", "", "", "", "", "", ""}

    ''' <summary>
    ''' New Integer(10) creates 11 slots, filled with the values 1 through 11.
    ''' </summary>
    Public gMeiriH() As Integer = New Integer(10) {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11}

    ' 管理者画面　翌月処理用　ログイン区分
    Public gLogKbn() As String = {"ログイン", "そろばんのきほん", "よみあげざん", "よみあげあんざん", "フラッシュけいさん", "すうトレ"}

    '================================================================================================================
    '============================================ Function ==========================================================
    '================================================================================================================

    ' ◎ランダムで数値を取得
    ' 　（直前の値は出ない）
    Function GetRandom(ByVal wkbefore As Decimal, ByVal wMin As Decimal, ByVal wMax As Decimal) As Decimal

        Dim num2 As Decimal

        Dim r As System.Random
        r = New System.Random()

        Do

            ' Reseeds VB's Rnd from the system timer on every pass; the loop draws from Rnd, not
            ' from r.
            Randomize()
            ' 0～(Max-Min) の整数乱数を発生。その後最小値（Min）を加算することにより
            ' Min～Max の整数乱数を生成する。
            num2 = Int(Rnd() * (wMax - wMin + 1)) + wMin

            ' The loop exits on a value different from wkbefore, or at once when wMin = wMax,
            ' since the range then holds only one value.
            If wkbefore <> num2 OrElse wMin = wMax Then

                ' wkbefore is passed ByVal, so this assignment does not change the caller's
                ' variable; the caller must pass the returned value back on the next call.
                wkbefore = num2
                GetRandom = num2

                Exit Do
            End If

        Loop

    End Function

    ' ◎音声再生　PlaySound
    Sub PlaySound(ByVal waveFile As IO.Stream)

        ' 既に流している音声があれば停止する
        If player IsNot Nothing Then StopSound()

        ' 音声を流す
        player = New System.Media.SoundPlayer(waveFile)
        ' Play returns at once while the sound continues, so callers are not blocked; a later
        ' PlaySound or StopSound ends it early.
        player.Play()        ' 非同期再生

    End Sub

    ' ◎音声停止
    Sub StopSound()

        If player IsNot Nothing Then
            player.Stop()
            ' Dispose and then Nothing, so the next PlaySound always builds a fresh player and
            ' StopSound can be called repeatedly without effect.
            player.Dispose()
            player = Nothing
        End If

    End Sub

    ' ◎生徒のログイン年月日更新
    '   wkLoginYmd
    Sub SetLoginYmd(ByVal wkNo As Integer, ByVal wkLoginYmd As DateTime)

        'DBオープン
        Connect_Data()

        'セット値
        Dim sSQL As String
        sSQL = ""
        sSQL &= " UPDATE                [登録ﾃﾞｰﾀ]"
        ' The DateTime goes into the SQL through VB's default date-to-text conversion, which
        ' follows the current culture, not the explicit yyyy/MM/dd pattern the log methods use.
        sSQL &= " SET                   KTO_LoginYmd = '" & wkLoginYmd & "'"
        sSQL &= " WHERE                 KTO_No = " & wkNo

        'cmd作成
        Dim cmd1 As System.Data.OleDb.OleDbCommand
        ' Runs without a transaction or error handler, so an exception here leaves the sub before
        ' Close_Data.
        cmd1 = DbConnection.CreateCommand()
        cmd1.CommandText = sSQL
        cmd1.ExecuteNonQuery()

        'DBクローズ
        Close_Data()

    End Sub


    ' ***************************************
    ' *      Log用のデータINSERT               *
    ' ***************************************
    Sub Log_Insert()

        Dim key(12, 1)

        gLOG_Time = Now

        ' -------------------------------------
        ' DB処理
        ' -------------------------------------
        ' DBのコネクション確立
        Connect_Data()

        ' GLogStartから更新
        ' INSERT SQL作成
        Dim sSQL As String
        sSQL = ""
        sSQL = sSQL & " INSERT INTO     [Log明細ﾃﾞｰﾀ]"
        ' The INSERT lists no columns, so its 16 values must follow the table's column order
        ' exactly; the five ? placeholders are filled positionally by the AddWithValue calls
        ' below.
        sSQL = sSQL & " VALUES          (?,"
        sSQL = sSQL & "                  ?,"

        sSQL = sSQL & "                  '" & Format(gGLogSTime, "yyyy/MM/dd") & "',"
        sSQL = sSQL & "                  '" & Format(gGLogSTime, "yyyy/MM/dd HH:mm:ss") & "',"


        sSQL = sSQL & "                  " & gLOG_Kbn & ","
        sSQL = sSQL & "                  " & gLOG_Lv & ","
        sSQL = sSQL & "                  " & gLOG_Ccd & ","
        sSQL = sSQL & "                  " & gLOG_Sccd & ","
        sSQL = sSQL & "                  '" & Format(gLOG_Time, "yyyy/MM/dd HH:mm:ss") & "',"

        sSQL = sSQL & "                  " & gLOG_Akbn & ","
        sSQL = sSQL & "                   " & gLOG_Atime & ","
        sSQL = sSQL & "                  ?,"
        sSQL = sSQL & "                   " & gLOG_Ote & ","
        sSQL = sSQL & "                   " & gLogSaveCnt & ","
        sSQL = sSQL & "                  ?,"
        sSQL = sSQL & "                  ?)"

        ' cmd作成
        Dim cmd102 As System.Data.OleDb.OleDbCommand
        cmd102 = DbConnection.CreateCommand()
        cmd102.CommandText = sSQL
        ' OleDb binds ? markers by position, not by name, so these five calls must stay in the
        ' same order as the placeholders: Sid, Uid, Data, Mon, Guid. Each If(x, "") replaces a
        ' Nothing string with an empty one.
        cmd102.Parameters.AddWithValue("@LOG_Sid", If(gSId, ""))
        cmd102.Parameters.AddWithValue("@LOG_Uid", If(gUId, ""))
        cmd102.Parameters.AddWithValue("@LOG_Data", If(gLOG_Data, ""))
        cmd102.Parameters.AddWithValue("@LOG_Mon", If(gLOG_Mon, ""))
        cmd102.Parameters.AddWithValue("@LOG_Guid", If(gLOG_Guid, ""))
        cmd102.ExecuteNonQuery()

        ' The counter advances only after ExecuteNonQuery succeeds, so each saved row in a session
        ' gets the next number, starting at 0.
        gLogSaveCnt = gLogSaveCnt + 1

        ' DBクローズ
        Close_Data()

        ' Resets the move count so the next logged action counts from zero; gLOG_Data is left as
        ' it is here, unlike in Log_Update.
        gLOG_Ote = 0

    End Sub

    ' ***************************************
    ' *      Log用のデータUPDATE               *
    ' ***************************************
    Sub Log_Update()

        Dim wKeys(2, 1)
        Dim wKey As String = ""

        ' -------------------------------------
        ' DB処理
        ' -------------------------------------
        ' DBのコネクション確立
        Connect_Data()

        ' Each row pairs a column name (index 0) with its new value (index 1); rows 0 to 2 set the
        ' answer kind, answer time and data.
        wKeys(0, 0) = "LOG_Akbn"
        wKeys(0, 1) = gLOG_Akbn

        wKeys(1, 0) = "LOG_Atime"
        wKeys(1, 1) = gLOG_Atime

        wKeys(2, 0) = "LOG_Data"
        wKeys(2, 1) = gLOG_Data

        ' Armed only after Connect_Data, so a connection failure is not caught by this handler.
        On Error GoTo ErrorHandler

        ' トランザクション開始
        Dim dbTran As System.Data.OleDb.OleDbTransaction
        dbTran = DbConnection.BeginTransaction()

        wKey = " SELECT                  *"
        wKey += " FROM                     [Log明細ﾃﾞｰﾀ]"
        wKey += " WHERE                   LOG_Sid = '" & SQLEscape(If(gSId, "")) & "'"
        wKey += "                         AND LOG_Uid = '" & SQLEscape(If(gUId, "")) & "'"
        ' Matches the row that Log_Insert wrote, by the exact second stored in gLOG_Time, together
        ' with the school, user and Guid.
        wKey += "                         AND LOG_Time = '" & Format(gLOG_Time, "yyyy/MM/dd HH:mm:ss") & "'"
        wKey += "                         AND LOG_Guid = '" & SQLEscape(If(gLOG_Guid, "")) & "'"

        ' UPDATE実行
        Call TB_Update(DbConnection, "Log明細ﾃﾞｰﾀ", wKey, wKeys, dbTran)

        ' コミット
        dbTran.Commit()

        ' DBクローズ
        Close_Data()

        ' Cleared only on success; after the error path the old data and move count remain for the
        ' next call.
        gLOG_Data = ""
        gLOG_Ote = 0

        Exit Sub

ErrorHandler:
        ' ロールバック
        dbTran.Rollback()
        Call RuntimeErrDsp()

        ' DBクローズ
        Close_Data()
    End Sub

    ' ***************************************
    ' *      研修Log用のデータINSERT               *
    ' ***************************************
    Sub 研修Log_Insert()

        ' A flag value of 1 marks work outside training, so neither the insert nor the update
        ' writes a training log row.
        If wSCH_CFlg = 1 Then
            Exit Sub
        End If


        gLOG_Time = Now

        ' -------------------------------------
        ' DB処理
        ' -------------------------------------
        ' DBのコネクション確立
        Connect_Data()

        ' GLogStartから更新
        ' INSERT SQL作成
        Dim sSQL As String
        sSQL = ""
        sSQL = sSQL & " INSERT INTO     [研修Logﾃﾞｰﾀ]"
        sSQL = sSQL & " VALUES          (?,"
        sSQL = sSQL & "                  '" & Format(gGLogSTime, "yyyy/MM/dd") & "',"
        ' Writes wkSCH_Ccnt, not wSCH_Ccnt.
        sSQL = sSQL & "                  " & wkSCH_Ccnt & ","
        sSQL = sSQL & "                  '" & Format(gGLogSTime, "yyyy/MM/dd HH:mm:ss") & "',"
        ' gLOG_Time, set just above, becomes the row's current-time value, which 研修Log_Update
        ' later moves forward.
        sSQL = sSQL & "                  '" & Format(gLOG_Time, "yyyy/MM/dd HH:mm:ss") & "',"

        sSQL = sSQL & "                  ?)"

        ' cmd作成
        Dim cmd As System.Data.OleDb.OleDbCommand
        cmd = DbConnection.CreateCommand()

        cmd.CommandText = sSQL
        cmd.Parameters.AddWithValue("@KLO_Sid", If(gSId, ""))
        cmd.Parameters.AddWithValue("@KLO_Guid", If(gLOG_Guid, ""))
        cmd.ExecuteNonQuery()

        ' DBクローズ
        Close_Data()

    End Sub

    ' ***************************************
    ' *      研修Log用のデータUPDATE               *
    ' ***************************************
    Sub 研修Log_Update()

        If wSCH_CFlg = 1 Then
            Exit Sub
        End If

        ' -------------------------------------
        ' DB処理
        ' -------------------------------------
        ' DBのコネクション確立
        gLOG_Time = Now
        Connect_Data()

        Dim sSQL As String
        ' UPDATE SQL作成
        sSQL = ""
        sSQL = sSQL & " UPDATE          [研修Logﾃﾞｰﾀ]"
        sSQL = sSQL & " SET             KLO_Time = '" & Format(gLOG_Time, "yyyy/MM/dd HH:mm:ss") & "'"
        sSQL = sSQL & " WHERE           KLO_Sid = ?"
        ' The row is found by school id, session start and Guid, so gGLogSTime and gLOG_Guid must
        ' still hold the values used at insert time; if no row matches, nothing is updated and no
        ' error is raised.
        sSQL = sSQL & "                 AND KLO_Stime = '" & Format(gGLogSTime, "yyyy/MM/dd HH:mm:ss") & "'"
        sSQL = sSQL & "                 AND KLO_Guid = ?"

        ' cmd作成
        Dim cmd As System.Data.OleDb.OleDbCommand
        cmd = DbConnection.CreateCommand()

        cmd.CommandText = sSQL
        cmd.Parameters.AddWithValue("@KLO_Sid", If(gSId, ""))
        cmd.Parameters.AddWithValue("@KLO_Guid", If(gLOG_Guid, ""))
        cmd.ExecuteNonQuery()

        ' DBクローズ
        Close_Data()

    End Sub


    ' ***************************************
    ' *      該当個数カウント                 *
    ' ***************************************
    ' 文字列配列と検索ワードを渡すと、検索ワードに一致した物の個数を返す。
    Function Get_ValuesCnt(ByVal ary() As String, ByVal searchWord As String) As Integer

        Dim cnt As Integer = 0
        Dim ret As Integer = -1  '該当インデックス

        'はじめの該当インデックスを返す
        ret = Array.IndexOf(ary, searchWord)

        ' Example: ary {"a","b","a"} and "a". Index 0 gives count 1, the search from 1 finds 2 and
        ' gives count 2, and then 3 is not greater than 3, so the loop exits and returns 2.
        Do Until ret < 0
            ' Writes each matching index to the console as a side effect.
            Console.WriteLine(ret)
            cnt = cnt + 1

            If ary.Length > ret + 1 Then
                ret = Array.IndexOf(ary, searchWord, ret + 1)
            Else
                Exit Do
            End If
        Loop

        Get_ValuesCnt = cnt

    End Function

    ' ***************************************
    ' *      コメント成績データ保存           *
    ' ***************************************
    Sub CommentSave(ByVal wkUId As String, ByVal wkGLogSTime As String, ByVal wkCom1 As String, ByVal wkCom2 As String, ByVal wkCom3 As String)

        Dim key(5, 1) As Object

        ' -------------------------------------
        ' DB処理
        ' -------------------------------------

        ' DBのコネクション確立
        Connect_Data()

        ReDim key(5, 1)

        key(0, 0) = "COM_Sid"
        key(0, 1) = gSId

        key(1, 0) = "COM_Uid"
        key(1, 1) = wkUId

        key(2, 0) = "COM_Stime"
        ' CDate runs before the error handler is armed, so an unparsable start time raises out of
        ' the sub from here.
        key(2, 1) = Format(CDate(wkGLogSTime), "yyyy/MM/dd HH:mm:ss")

        key(3, 0) = "COM_Data1"
        key(3, 1) = wkCom1
        key(4, 0) = "COM_Data2"
        key(4, 1) = wkCom2
        key(5, 0) = "COM_Data3"
        key(5, 1) = wkCom3

        On Error GoTo ErrorHandler

        ' トランザクション開始
        Dim dbTran As System.Data.OleDb.OleDbTransaction
        dbTran = DbConnection.BeginTransaction()

        Dim sSQL As String
        ' DELETE文作成
        sSQL = ""
        ' Deleting first and then inserting in one transaction means repeated saves for the same
        ' school, user and start time leave a single comment row.
        sSQL = sSQL & " DELETE FROM           [ｺﾒﾝﾄﾃﾞｰﾀ]"
        sSQL = sSQL & " WHERE                 COM_Sid = ?"
        sSQL = sSQL & "                       AND COM_Uid = ?"
        sSQL = sSQL & "                       AND COM_Stime = '" & Format(CDate(wkGLogSTime), "yyyy/MM/dd HH:mm:ss") & "'"

        ' cmd作成
        Dim cmd1 As System.Data.OleDb.OleDbCommand
        cmd1 = DbConnection.CreateCommand()
        ' Both commands must be enlisted in dbTran; OleDb rejects a command on a connection with
        ' an open transaction unless its Transaction is set.
        cmd1.Transaction = dbTran
        cmd1.CommandText = sSQL
        cmd1.Parameters.AddWithValue("@COM_Sid", If(gSId, ""))
        cmd1.Parameters.AddWithValue("@COM_Uid", If(wkUId, ""))
        cmd1.ExecuteNonQuery()


        ' INSERT SQL文作成
        sSQL = ""
        sSQL = sSQL & " INSERT INTO     [ｺﾒﾝﾄﾃﾞｰﾀ]"
        sSQL = sSQL & " 		(COM_Sid, COM_Uid, COM_Stime, COM_Data1, COM_Data2, COM_Data3)"
        sSQL = sSQL & " VALUES      	("
        sSQL = sSQL & " 		?,"
        sSQL = sSQL & " 		?,"
        sSQL = sSQL & " 		'" & Format(CDate(wkGLogSTime), "yyyy/MM/dd HH:mm:ss") & "',"
        ' The N prefix marks the text as Unicode, and SQLEscape is applied to each comment before
        ' it is placed between the quotes.
        sSQL = sSQL & " 		N'" & SQLEscape(wkCom1) & "',"
        sSQL = sSQL & " 		N'" & SQLEscape(wkCom2) & "',"
        sSQL = sSQL & " 		N'" & SQLEscape(wkCom3) & "'"
        sSQL = sSQL & " 		)"

        ' cmd作成
        cmd1 = DbConnection.CreateCommand()
        cmd1.Transaction = dbTran
        cmd1.CommandText = sSQL
        ' Positional again: the first ? is the school id and the second is the user id.
        cmd1.Parameters.AddWithValue("@COM_Sid", If(gSId, ""))
        cmd1.Parameters.AddWithValue("@COM_Uid", If(wkUId, ""))
        cmd1.ExecuteNonQuery()

        ' コミット
        dbTran.Commit()

        ' DBクローズ
        Close_Data()

        Exit Sub

ErrorHandler:
        ' ロールバック
        dbTran.Rollback()
        ' After the rollback the error is shown and the connection is closed; the sub returns
        ' normally, so callers get no sign that the save failed.
        Call RuntimeErrDsp()

        ' DBクローズ
        Close_Data()

    End Sub

    ' ***************************************
    ' *       フォーム遷移                   *
    ' ***************************************
    Sub FormShow(ByVal fFM As Form, tFM As Form, ByVal Cflg As Boolean)

        If Cflg = True Then
            '現フォームを閉じ、新しいフォーム表示
            tFM.Show()
            fFM.Close()
        Else
            ' 配置換モーダルフォームの表示
            tFM.ShowDialog()
            tFM.Dispose()
        End If

    End Sub

End Module
