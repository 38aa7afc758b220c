Imports System.Data.OleDb
Imports System.IO
Imports System.Xml.Serialization
Imports System.Drawing.Drawing2D
Imports System.Configuration


''' <summary>
''' Runs the login screen of the application: on load it rescales every control from a snapshot of
''' its design layout to fill the maximized window, reads the saved classroom ID from
''' settingdata.xml and checks it against the classroom master. The form works in two modes chosen
''' by gSId: while it is empty, the ID and password fields identify a classroom, and a match is
''' saved back to the XML file and switches the form to account mode; otherwise they identify a
''' user, whose password and registration data decide whether a new log entry is written and the
''' menu form opened. A timer that disables itself on its first tick checks the network and compares
''' the assembly version with the version stored in the database, then exits or starts the updater.
''' Each database method opens with Connect_Data and ends with Close_Data, some queries go through
''' the mSQL helper, and login results are passed on in globals such as gSId, gHId, gUId and
''' gGakunen.
''' </summary>
Public Class fログイン

    Public Sub Get_Setting()
        Dim path As String = AppDomain.CurrentDomain.BaseDirectory & "\settingdata.xml"

        'XMLファイルから読み込み
        Dim serializer As XmlSerializer = New XmlSerializer(GetType(SettingClass))
        ' The file is read as UTF-8 without a byte order mark, the same encoding Set_Setting
        ' writes, so the SID round-trips unchanged.
        Dim sr As StreamReader = New StreamReader(path, New System.Text.UTF8Encoding(False))
        Dim sttg As SettingClass = CType(serializer.Deserialize(sr), SettingClass)
        sr.Close()

        gSId = sttg.SID
        ' When the XML has no SID element the deserialized field stays Nothing, so it is
        ' normalised to an empty string, which the rest of the form treats as no classroom chosen.
        If IsNothing(gSId) Then
            gSId = ""
        End If

        Call Connect_Data()


        Dim SQL As String = ""
        SQL = SQL & " SELECT        SCH_Hid, SCH_Name, SCH_Password"
        SQL = SQL & " FROM          [ｽｸｰﾙﾏｽﾀｰ]"
        SQL = SQL & " WHERE         SCH_Id = ?"
        Dim cmd1 As New OleDb.OleDbCommand(SQL, DbConnection)
        cmd1.Parameters.AddWithValue("@SCH_Id", gSId)
        Try
            Dim r1 As OleDb.OleDbDataReader = cmd1.ExecuteReader()
            ' A saved ID that has no row in the classroom master is cleared, so fログイン_Load falls
            ' back to classroom setup mode instead of trusting a stale setting.
            If r1.Read Then
                gHId = r1("SCH_Hid")
                GcLabelSname.Text = r1("SCH_Name")
            Else
                gSId = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        
        Call Close_Data()
    End Sub
    Public Sub Set_Setting()
        Dim path As String = AppDomain.CurrentDomain.BaseDirectory & "\settingdata.xml"


        Dim sttg As New SettingClass
        sttg.SID = gSId

        'XMLシリアル化(書き込み)
        Dim serializer As XmlSerializer = New XmlSerializer(GetType(SettingClass))
        ' The second argument False overwrites any existing file instead of appending, so the file
        ' always holds exactly one SettingClass document.
        Dim sw As StreamWriter = New StreamWriter(path, False, New System.Text.UTF8Encoding(False))
        serializer.Serialize(sw, sttg)
        sw.Close()

    End Sub

    ''' <summary>
    ''' One layout snapshot per control, taken by iniResize before any scaling, so every later
    ''' resize scales from the design values and rounding errors never build up.
    ''' </summary>
    Private Structure ControlLayout
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
        Public inTag As String
    End Structure

    Dim all() As Control                'フォーム内のすべてのコントロールを格納する配列
    ''' <summary>
    ''' Cursor into alData shared by iniResize and Set_Resize; both reset it to 0 and step it once
    ''' per control in the order of all.
    ''' </summary>
    Dim inCnt As Integer
    Dim wx As Long                      'リサイズ時のコントロールの幅
    Dim wy As Long                      '　　　　　　　　　　　　高さ
    Dim graphicFlg As Boolean
    Dim mSQL As clSQL                   'SQL誘導体
    ''' <summary>
    ''' Element 0 holds only the form size at snapshot time; element k holds the snapshot of all(k -
    ''' 1), so all and alData must keep the same order.
    ''' </summary>
    Dim alData As ArrayList
    ''' <summary>
    ''' Must run once before Set_Resize, because Set_Resize reads all and alData and assumes they
    ''' were filled from the same control list.
    ''' </summary>
    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0
        Dim keyId As ControlLayout
        '初期設定(リサイズコントロール初期値として保存)
        keyId.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(keyId)

        ' Every control is hidden after its visibility is recorded, so nothing shows at design
        ' size; Set_Resize restores the recorded visibility after placing it.
        For Each ctrl In all
            Console.WriteLine(ctrl.Name & ctrl.Location.X)
            inCnt = inCnt + 1
            keyId.inPoint = New Point(ctrl.Location.X, ctrl.Location.Y)
            keyId.inSizet = New Size(ctrl.Size.Width, ctrl.Size.Height)
            keyId.inFont = New Font(ctrl.Font.Name, ctrl.Font.Size, ctrl.Font.Style)
            keyId.inVisible = ctrl.Visible
            keyId.inTag = ctrl.Tag
            ctrl.Visible = False
            alData.Add(keyId)
        Next

        keyId = alData.Item(0)
    End Sub

    'Control内のすべてのコントロールを返す
    Public Function GetAllControls( _
            ByVal top As Control) _
            As Control()
        'top内のすべてのコントロールを列挙する
        Dim al As ArrayList = New ArrayList()
        ' Depth-first pre-order: each control is followed at once by all of its descendants, which
        ' gives the stable order the layout snapshot relies on.
        For Each ctrl As Control In top.Controls
            'コントロールを追加
            al.Add(ctrl)
            '再帰的に順番に追加
            al.AddRange(GetAllControls(ctrl))
        Next ctrl

        'Control配列にして返す
        Return CType(al.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Scales every control from its snapshot by a single ratio so the layout keeps its aspect
    ''' ratio, and centres it along the axis that has spare room.
    ''' </summary>
    Private Sub Set_Resize()
        Dim ResizeKeyId As ControlLayout 'リサイズ用
        'コントロールサイズのリサイズ
        inCnt = 0
        ' Element 0 supplies the form size recorded by iniResize, which is used below to compute
        ' the centring offset.
        ResizeKeyId = alData.Item(inCnt)
        'すべての子コントロールをリサイズする
        Dim w As Double
        Dim h As Double

        Dim ratio As Double
        Dim sx As Double
        Dim sy As Double
        ' The ratios compare the current form size with a 960 x 540 base; the smaller one is used
        ' so the scaled layout fits inside the form in both directions.
        w = Me.Size.Width / 960
        h = Me.Size.Height / 540


        'どちらの比率が小さいか調べ、小さい方をratioに設定
        'これで縮尺比率が保たれる
        sy = 0
        sx = 0
        If (w > h) Then
            ratio = h
            ' Example: a recorded size of 960 x 540 and a form of 2400 x 1080 give w = 2.5 and h =
            ' 2, so ratio = 2 and sx = (2400 - 960 * 2) / 2 = 240, shifting every control 240
            ' pixels right.
            sx = ((Me.Size.Width - ResizeKeyId.inSizet.Width * ratio) / 2)

        Else
            ratio = w
            ' Example: a recorded size of 960 x 540 and a form of 1920 x 1200 give w = 2 and h
            ' about 2.22, so ratio = 2 and sy = (1200 - 540 * 2) / 2 = 60.
            sy = ((Me.Size.Height - ResizeKeyId.inSizet.Height * ratio) / 2)
        End If


        ' The loop walks all in the same order iniResize used, so the incremented inCnt lands on
        ' this control's own snapshot.
        For Each ctrl In all
            inCnt = inCnt + 1
            ResizeKeyId = alData.Item(inCnt)
            If TypeOf ctrl Is Label Then
                ctrl.Location = New Point(ResizeKeyId.inPoint.X * ratio + sx, ResizeKeyId.inPoint.Y * ratio + sy)
            Else
                ctrl.Location = New Point(ResizeKeyId.inPoint.X * ratio + sx, ResizeKeyId.inPoint.Y * ratio + sy)
            End If
            ' Controls whose Tag is the string NoSize keep their current size and are only moved
            ' and given a scaled font.
            If ResizeKeyId.inTag <> "NoSize" Then
                ctrl.Size = New Size(ResizeKeyId.inSizet.Width * ratio, ResizeKeyId.inSizet.Height * ratio)
            End If
            ' The design font size is multiplied by ratio and applied in pixel units, so text
            ' grows and shrinks with the layout.
            ctrl.Font = New Font(ResizeKeyId.inFont.Name, ResizeKeyId.inFont.Size * ratio, ResizeKeyId.inFont.Style, GraphicsUnit.Pixel)
            ctrl.Visible = ResizeKeyId.inVisible
        Next
    End Sub

    ''' <summary>
    ''' Each start of this form creates a new GUID for gLOG_Guid, so log entries written by later
    ''' screens share an identifier for this session.
    ''' </summary>
    Private Sub fログイン_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim loginGuid As Guid = System.Guid.NewGuid()


      

        gPrereleaseFlg = False
        gLOG_Guid = loginGuid.ToString
        gHId = ""
        mSQL = New clSQL

        gSId = ""
       
        ' The snapshot must be taken while the form is still at design size; maximizing first
        ' would record the enlarged sizes as the base.
        Call iniResize()
        gLogInsertMainFlg = False
        alLogData = New ArrayList
        Me.WindowState = FormWindowState.Maximized   'フルスクリーン表示
        ' Set_Resize runs after the window is maximized, so the ratio is computed from the
        ' full-screen size.
        Call Set_Resize()
        Call Get_Setting()
        ' Setup mode is entered when no valid classroom was loaded, or when the saved classroom is
        ' testadmin and the user ID held in gUId is not also testadmin; both IDs are cleared so
        ' AccountCheck takes the classroom branch.
        If gHId = "" Or gSId = "" Or (gSId = "testadmin" And gUId <> "testadmin") Then
            Label1.Text = "教室ID"
            GcButtonStart.Text = "設　定"
            gSId = ""
            gHId = ""
        End If
        ' Pre-fills the ID box with gUId, which AccountCheck sets only after it finds a matching
        ' user row.
        AccountIdBox.Text = gUId

        gCalculatorFlg = True

    End Sub


    ''' <summary>
    ''' Timer1 is disabled on entry and not enabled again in this form, so the network and version
    ''' checks run only once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Timer1.Enabled = False
        Try

            Try

                DTttscheck.Show()
                ' Without a network the version query cannot run, so the application ends here.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then

                    Call VersionCheck()

                Else


                    MsgBox("ネットワークに接続されていません。")
                    Application.Exit()

                End If
            Catch

                ' This message is shown for any exception thrown while DTttscheck is shown or
                ' VersionCheck runs, and the application then exits.
                MsgBox("イヤフォンもしくはスピーカーが接続されていません。", MsgBoxStyle.Exclamation, "エラー")
                Application.Exit()
            End Try
        Finally
        End Try
    End Sub

    Private Sub GcShapeButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub imTPass_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Editors.KeyExitEventArgs) Handles imTPass.KeyExit

        Call AccountCheck()
    End Sub
    Private Sub GcButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonStart.Click
        Call AccountCheck()
    End Sub
    ''' <summary>
    ''' Shared by the password box KeyExit and the start button. The branch taken depends on gSId:
    ''' empty means the ID and password identify a classroom, anything else means they identify a
    ''' user of that classroom.
    ''' </summary>
    Private Sub AccountCheck()
        PlaySound(My.Resources.sousa)
        Call Connect_Data()

        gGakunen = 1
        ' The user globals are cleared first, so a failed lookup leaves gUPass empty, and the Len
        ' test below treats that as no match.
        gUId = ""
        gUPass = ""
        gUName = ""

        If gSId = "" Then
            Dim SQL As String = ""
            SQL = SQL & " SELECT        SCH_Hid, SCH_Name, SCH_Password"
            SQL = SQL & " FROM          [ｽｸｰﾙﾏｽﾀｰ]"
            SQL = SQL & " WHERE         SCH_Id = ?"
            Dim cmd1 As New OleDb.OleDbCommand(SQL, DbConnection)
            cmd1.Parameters.AddWithValue("@SCH_Id", AccountIdBox.Text)
            Try
                Dim r1 As OleDb.OleDbDataReader = cmd1.ExecuteReader()
                ' If no row matches, gUPass keeps the empty value set above; a row with an empty
                ' password is therefore also rejected as a wrong classroom ID.
                Do While (r1.Read())
                    GcLabelSname.Text = r1("SCH_Name")
                    gUPass = r1("SCH_Password")
                    gHId = r1("SCH_Hid")
                Loop
                If Len(gUPass) = 0 Then
                    Lerror.Text = "教室IDが間違っています。"
                    AccountIdBox.Select()

                Else
                    ' On success the classroom ID is saved to settingdata.xml, so the next start
                    ' opens directly in account mode, and the fields are cleared for the user
                    ' login.
                    If imTPass.Text = gUPass Then
                        gSId = AccountIdBox.Text
                        Call Set_Setting()
                        Label1.Text = "アカウント"
                        GcButtonStart.Text = "はじめる"
                        PictureBox1.Visible = True
                        Lerror.Text = ""
                        AccountIdBox.Text = ""
                        imTPass.Text = ""
                        AccountIdBox.Select()
                    Else

                        Lerror.Text = "にゅうりょくされたじょうほうがまちがっています"
                        imTPass.Select()
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            ' A user is matched by the classroom's gHId and gSId together with the typed ID, so
            ' the same user ID can exist in different classrooms.
            Dim SQL As String = ""
            SQL = SQL & " SELECT        USE_Password, USE_Name, USE_Birthday, USE_Kbn, USE_KFlg"
            SQL = SQL & " FROM          [ﾕｰｻﾞｰﾏｽﾀｰ]"
            SQL = SQL & " WHERE         USE_Hid = ?"
            SQL = SQL & "               AND USE_Sid = ?"
            SQL = SQL & "               AND USE_Id = ?"
            Dim cmd1 As New OleDb.OleDbCommand(SQL, DbConnection)
            cmd1.Parameters.AddWithValue("@USE_Hid", gHId)
            cmd1.Parameters.AddWithValue("@USE_Sid", gSId)
            cmd1.Parameters.AddWithValue("@USE_Id", AccountIdBox.Text)
            Try
                Dim r1 As OleDb.OleDbDataReader = cmd1.ExecuteReader()
                Do While (r1.Read())
                    gUId = AccountIdBox.Text
                    gUPass = r1("USE_Password")
                    gUName = r1("USE_Name")
                    gKFlg = r1("USE_KFlg")
                    Dim dtw As Date = r1("USE_Birthday")
                    ' The birthday is packed as month * 100 + day, so comparing with 402 splits
                    ' birthdays before 2 April from those on or after it.
                    Dim wn As Integer = dtw.Month * 100 + dtw.Day

                    ' Example for 1 June 2019: a birthday of 10 May 2010 gives wn = 510 and 2019 -
                    ' 2010 - 6 = 3, while a birthday of 15 March 2010 gives wn = 315 and the third
                    ' branch adds one, giving 4.
                    If wn >= 402 And Today.Month >= 4 Then
                        gGakunen = Today.Year - dtw.Year - 6
                    ElseIf wn >= 402 And Today.Month < 4 Then
                        gGakunen = Today.Year - dtw.Year - 6 - 1
                    ElseIf wn < 402 And Today.Month >= 4 Then
                        gGakunen = Today.Year - dtw.Year - 6 + 1
                    Else
                        gGakunen = Today.Year - dtw.Year - 6 - 1 + 1
                    End If

                    ' The computed grade is kept within 1 to 6.
                    If gGakunen < 1 Then
                        gGakunen = 1
                    End If

                    If gGakunen > 6 Then
                        gGakunen = 6
                    End If

                    gGakunen = 1

                  

                Loop

                If Len(gUPass) = 0 Then
                    Lerror.Text = "にゅうりょくされたじょうほうがまちがっています"
                    AccountIdBox.Select()
                Else
                    ' On a matching password every log global is reset and gGLogSTime takes the
                    ' login time, which the session comparisons below measure against.
                    If imTPass.Text = gUPass Then
                        gGLogSTime = Now()
                        gLOG_Kbn = 0
                        gLOG_Lv = 0
                        gLOG_Ccd = 0
                        gLOG_Sccd = 0
                        gLOG_Akbn = 0
                        gLOG_Atime = 0
                        gLOG_Ote = 0

                        Dim NKStartDate As Date
                        Dim NKKbn As Integer
                        Dim NKLoginKbnYmd As Date

                        Dim Cnt As Integer
                        Dim lsTime As Date
                        Dim lTime As Date

                        Dim lKTONo As Integer


                        ' Reads the newest registration (highest KTO_No) for this user whose start
                        ' date is today or earlier and whose KTO_Cnt is positive. Dates are
                        ' compared as yyyy/MM/dd strings.
                        SQL = ""
                        SQL = SQL & " SELECT        TOP (1) KTO_NKTYmd, KTO_Kbn, KTO_No, KTO_LoginYmd"
                        SQL = SQL & " FROM          [登録ﾃﾞｰﾀ]"
                        SQL = SQL & " WHERE         KTO_Sid = '" & Replace(gSId, "'", "''") & "'"
                        SQL = SQL & "               AND KTO_Id = '" & Replace(gUId, "'", "''") & "'"
                        SQL = SQL & "               AND KTO_NKTYmd <= '" & Format(Now(), "yyyy/MM/dd") & "'"
                        SQL = SQL & "               AND KTO_Cnt > 0"
                        SQL = SQL & " ORDER BY      KTO_No DESC"
                        Dim SQL_reader As OleDb.OleDbDataReader = mSQL.SQLExecRs(SQL)
                        ' Fields are read only when mSQL.InvalidFlg is False; otherwise NKKbn
                        ' keeps its default of 0 and NKStartDate its default date, so the login
                        ' falls into the Case 0 rules below.
                        If mSQL.InvalidFlg = True Then
                        Else

                            NKStartDate = SQL_reader("KTO_NKTYmd")
                            NKKbn = SQL_reader("KTO_Kbn")
                            ' A registration with no login date yet records its number in lKTONo
                            ' with today's date, so SetLoginYmd is called only on the first login
                            ' under that registration; once a date is stored, lKTONo is 0.
                            If IsDBNull(SQL_reader("KTO_LoginYmd")) Then
                                lKTONo = SQL_reader("KTO_No")
                                ' Formatting to yyyy/MM/dd and converting back to Date drops the
                                ' time of day, leaving midnight of the date.
                                NKLoginKbnYmd = Format(Now(), "yyyy/MM/dd")
                            Else
                                lKTONo = 0
                                NKLoginKbnYmd = Format(CDate(SQL_reader("KTO_LoginYmd")), "yyyy/MM/dd")
                            End If
                        End If
                        SQL_reader.Close()
                        r1.Close()

                        ' When gKFlg is 1 no login count limit applies: the user is either resumed
                        ' into the last session or given a new log entry.
                        If gKFlg = 1 Then
                            SQL = ""
                            SQL = SQL & " SELECT        COUNT(*) AS Cnt, MAX(E_Stime) AS E_Stime, MAX(E_Time) AS E_Time"
                            SQL = SQL & " FROM          V_Log集計"
                            SQL = SQL & " WHERE         E_Sid = '" & Replace(gSId, "'", "''") & "'"
                            SQL = SQL & "               AND E_Uid = '" & Replace(gUId, "'", "''") & "'"
                            ' yyyy/MM/01 formats the first day of the current month, so only this
                            ' month's log rows are counted.
                            SQL = SQL & "               AND E_Ymd >= '" & Format(Now(), "yyyy/MM/01") & "'"
                            Dim SQL_reader1 As OleDb.OleDbDataReader = mSQL.SQLExecRs(SQL)
                            If mSQL.InvalidFlg = True Then

                            Else
                                Cnt = SQL_reader1("Cnt")
                                ' Both times start one day in the past so that, when no log
                                ' exists, the 30-minute test below fails and a new log is written.
                                lsTime = DateAdd("d", -1, Now())
                                lTime = DateAdd("d", -1, Now())
                                If Not IsDBNull(SQL_reader1("E_Stime")) Then
                                    lsTime = SQL_reader1("E_Stime")
                                End If

                                If Not IsDBNull(SQL_reader1("E_Time")) Then
                                    lTime = SQL_reader1("E_Time")
                                End If

                            End If
                            SQL_reader1.Close()


                            ' A login within 30 minutes (1800 seconds) of the latest E_Time
                            ' continues that session: gGLogSTime is moved back to its start and no
                            ' new log row is inserted.
                            If DateDiff("s", lTime, gGLogSTime) < 30 * 60 Then
                                gGLogSTime = lsTime
                                fそろばんメニュー.Show()
                                Me.Close()
                            Else
                                ' Only a new session writes a log entry, and therefore only new
                                ' sessions add to the counts checked in the other branches.
                                Call Log_Insert()
                                If lKTONo > 0 Then

                                    Call SetLoginYmd(lKTONo, NKLoginKbnYmd)

                                End If
                                fそろばんメニュー.Show()
                                Me.Close()

                            End If
                        Else


                            ' NKKbn from the registration selects the rule: 0 limits logins
                            ' counted since the registration start date, 1 limits logins counted
                            ' since the first of this month, and 2 and 3 refuse the login with
                            ' their own messages.
                            Select Case NKKbn
                                Case 0
                                    SQL = ""
                                    SQL = SQL & " SELECT        COUNT(*) AS Cnt, MAX(E_Stime) AS E_Stime, MAX(E_Time) AS E_Time"
                                    SQL = SQL & " FROM          V_Log集計"
                                    SQL = SQL & " WHERE         E_Sid = '" & Replace(gSId, "'", "''") & "'"
                                    SQL = SQL & "               AND E_Uid = '" & Replace(gUId, "'", "''") & "'"
                                    SQL = SQL & "               AND E_Ymd >= '" & Format(NKStartDate, "yyyy/MM/dd") & "'"
                                    Dim SQL_reader1 As OleDb.OleDbDataReader = mSQL.SQLExecRs(SQL)
                                    If mSQL.InvalidFlg = True Then

                                    Else
                                        Cnt = SQL_reader1("Cnt")
                                        lsTime = DateAdd("d", -1, Now())
                                        lTime = DateAdd("d", -1, Now())
                                        If Not IsDBNull(SQL_reader1("E_Stime")) Then
                                            lsTime = SQL_reader1("E_Stime")
                                        End If

                                        If Not IsDBNull(SQL_reader1("E_Time")) Then
                                            lTime = SQL_reader1("E_Time")
                                        End If

                                    End If
                                    SQL_reader1.Close()


                                    If DateDiff("s", lTime, gGLogSTime) < 30 * 60 Then
                                        gGLogSTime = lsTime
                                        fそろばんメニュー.Show()

                                        Me.Close()
                                    Else
                                        ' Cnt counts the log rows already present before this
                                        ' login, so a fourth session since the start date is
                                        ' refused (Cnt 3 > 2); a session resumed within 30 minutes
                                        ' is never refused.
                                        If Cnt > 2 Then
                                            Lerror.Text = "ログインかいすう　オーバーしています"
                                            imTPass.Select()
                                        Else
                                            Call Log_Insert()
                                            If lKTONo > 0 Then
                                                Call SetLoginYmd(lKTONo, NKLoginKbnYmd)
                                            End If
                                            fそろばんメニュー.Show()
                                            Me.Close()
                                        End If
                                    End If

                                Case 1
                                    SQL = ""
                                    SQL = SQL & " SELECT        COUNT(*) AS Cnt, MAX(E_Stime) AS E_Stime, MAX(E_Time) AS E_Time"
                                    SQL = SQL & " FROM          V_Log集計"
                                    SQL = SQL & " WHERE         E_Sid = '" & Replace(gSId, "'", "''") & "'"
                                    SQL = SQL & "               AND E_Uid = '" & Replace(gUId, "'", "''") & "'"
                                    SQL = SQL & "               AND E_Ymd >= '" & Format(Now(), "yyyy/MM/01") & "'"
                                    Dim SQL_reader1 As OleDb.OleDbDataReader = mSQL.SQLExecRs(SQL)
                                    If mSQL.InvalidFlg = True Then

                                    Else
                                        Cnt = SQL_reader1("Cnt")
                                        lsTime = DateAdd("d", -1, Now())
                                        lTime = DateAdd("d", -1, Now())
                                        If Not IsDBNull(SQL_reader1("E_Stime")) Then
                                            lsTime = SQL_reader1("E_Stime")
                                        End If

                                        If Not IsDBNull(SQL_reader1("E_Time")) Then
                                            lTime = SQL_reader1("E_Time")
                                        End If

                                    End If
                                    SQL_reader1.Close()
                                    If DateDiff("s", lTime, gGLogSTime) < 30 * 60 Then
                                        gGLogSTime = lsTime
                                        fそろばんメニュー.Show()
                                        Me.Close()
                                    Else
                                        ' The same rule with a monthly window: the seventeenth new
                                        ' session in a month is refused (Cnt 16 > 15).
                                        If Cnt > 15 Then
                                            Lerror.Text = "ログインかいすう　オーバーしています"
                                            imTPass.Select()
                                        Else
                                            Call Log_Insert()
                                            If lKTONo > 0 Then
                                                Call SetLoginYmd(lKTONo, NKLoginKbnYmd)
                                            End If
                                            fそろばんメニュー.Show()
                                            Me.Close()
                                        End If
                                    End If

                                ' No log row is written and the form stays open, with focus back
                                ' in the password box.
                                Case 2
                                    Lerror.Text = "きゅうかいちゅうのため　ログインできません"
                                    imTPass.Select()

                                Case 3
                                    Lerror.Text = "たいかいずみのため　ログインできません"
                                    imTPass.Select()

                            End Select
                        End If

                    Else
                        Lerror.Text = "にゅうりょくされたじょうほうがまちがっています"
                        imTPass.Select()
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

        Call Close_Data()

    End Sub

    Private Sub GcButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcButtonEnd.Click

        ' A player of its own: under Mono, PlaySync after Play on one player plays both at once on one device and can hang.
        Call StopSound()
        ' PlaySync blocks until the sound ends, so Application.Exit does not cut it off.
        player = New System.Media.SoundPlayer(My.Resources.sousa)
        player.PlaySync()
        Application.Exit()
    End Sub

    Private Sub Lerror_Click(sender As Object, e As EventArgs) Handles Lerror.Click

    End Sub

    'ログインバージョンチェック
    Public Sub VersionCheck()

        Dim Version As String
        Dim E_Versio As String
        Dim Maintenance As String


        Dim asm As System.Reflection.Assembly
        ' The running assembly's four-part version is compared as a string with the version stored
        ' in the database.
        asm = System.Reflection.Assembly.GetExecutingAssembly()   'アセンブリをロードする
        Dim ver As System.Version = asm.GetName().Version         'バージョンの取得
        Version = ver.Major & "." & ver.Minor & "." & ver.Build & "." & ver.Revision

        GcLabelVersion.Text = "Version " & ver.Major & "." & ver.Minor & "." & ver.Build & "." & ver.Revision
        If gPrereleaseFlg Then
            GcLabelVersion.ForeColor = Color.Red
        Else

            GcLabelVersion.ForeColor = Color.Black
        End If
        ' Forces the version label to paint before the blocking database query below.
        Me.Refresh()

        Call Connect_Data()


        '最新バージョン取得
        E_Versio = "0.0.0.0"
        Maintenance = ""
        Dim SQL As String = ""

        SQL = SQL & " SELECT        KAN_Version1 AS E_Versio, KAN_Maintenance"
        SQL = SQL & " FROM          [管理ﾌｧｲﾙ]"
        SQL = SQL & " WHERE         KAN_No = 1"
        Dim cmd1 As New OleDb.OleDbCommand(SQL, DbConnection)
        Try
            Dim r1 As OleDb.OleDbDataReader = cmd1.ExecuteReader()

            Do While (r1.Read())
                E_Versio = r1("E_Versio")
                Maintenance = r1("KAN_Maintenance")
            Loop

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Call Close_Data()

        ' Any non-empty maintenance text from the database is shown as a notice and the
        ' application ends without a version check.
        If Not Maintenance.Length = 0 Then
            MsgBox(Maintenance)
            Application.Exit()
        Else

            ' Any difference counts, older or newer; prerelease builds skip the update. The
            ' updater is started with the argument 1 and the application exits even when starting
            ' it fails.
            If Version <> E_Versio And gPrereleaseFlg = False Then
                Try
                    Process.Start("更新処理.exe", "1")
                Catch
                    Dim asm2 As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
                    ' ErrorToString returns the message of the error currently held in the VB Err
                    ' object, shown under the assembly name.
                    MsgBox(ErrorToString, MsgBoxStyle.Exclamation, asm2.GetName().Name)
                End Try
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub GcButtonModel_Click(sender As Object, e As EventArgs) Handles GcButtonModel.Click
        Call コンバート処理()

    End Sub
    ''' <summary>
    ''' Rebuilds t演習進捗 from D演習進捗ﾃﾞｰﾀ: for each user it finds the furthest exercise reached and
    ''' inserts one row per content of every exercise up to that point.
    ''' </summary>
    Private Sub コンバート処理()
        Dim SQL As String

        Call Connect_Data()
 
        SQL = ""
        SQL = SQL & " SELECT                  ENS_Cd, MAX(ENS_Contentscd) AS E_Max"
        SQL = SQL & " FROM                     演習ﾏｽﾀｰ"
        SQL = SQL & " GROUP BY          ENS_Cd"
        SQL = SQL & " ORDER BY           ENS_Cd, MAX(ENS_Contentscd)"
        Dim F_Count As Integer
        ' Indexed directly by ENS_Cd, so exercise codes must lie in 0 to 15; each element holds
        ' the highest content code of that exercise, and codes with no rows stay 0.
        Dim lEnsu(15) As Integer
        Dim i As Integer
        Dim dtEns As DataTable = mSQL.SQLExecDt(SQL)
        If dtEns.Rows.Count = 0 Then
        Else
            F_Count = dtEns.Rows.Count - 1

            For i = 0 To F_Count
                Dim drEns As DataRow = dtEns.Rows(i)
                lEnsu(drEns("ENS_Cd")) = drEns("E_Max")
            Next
        End If

        dtEns.Dispose()
        Dim US(1, 5) As String

        SQL = ""
        SQL = ""
        SQL = SQL & " SELECT                  END_Hid, END_Sid, END_Uid"
        SQL = SQL & " FROM                    [D演習進捗ﾃﾞｰﾀ]"
        SQL = SQL & " GROUP BY          END_Hid, END_Sid, END_Uid"
        dtEns = mSQL.SQLExecDt(SQL)
        If dtEns.Rows.Count = 0 Then
        Else
            ' One row per distinct user; columns 0 to 2 hold the keys and columns 3 to 5 are
            ' filled by the next loop with the furthest exercise code, content code and Okbn.
            ReDim US(dtEns.Rows.Count - 1, 5)
            F_Count = dtEns.Rows.Count - 1

            For i = 0 To F_Count
                Dim drEns As DataRow = dtEns.Rows(i)
                US(i, 0) = drEns("END_Hid")
                US(i, 1) = drEns("END_Sid")
                US(i, 2) = drEns("END_Uid")
            Next
        End If

        dtEns.Dispose()
        For i = 0 To US.GetLength(0) - 1
            SQL = ""
            SQL = ""
            SQL = SQL & " SELECT                  TOP (1) END_Hid, END_Sid, END_Uid, END_Ecd, END_Contentscd, END_Mkbn, END_Okbn, END_Mcnt"
            SQL = SQL & " FROM                     D演習進捗ﾃﾞｰﾀ"
            SQL = SQL & " WHERE                   END_Hid = '" & Replace(US(i, 0), "'", "''") & "'"
            SQL = SQL & "                         And END_Sid = '" & Replace(US(i, 1), "'", "''") & "'"
            SQL = SQL & "                         And END_Uid = '" & Replace(US(i, 2), "'", "''") & "'"
            ' Sorting by exercise code and then content code, both descending, makes the single
            ' row the furthest point the user has reached.
            SQL = SQL & " ORDER BY           END_Ecd DESC, END_Contentscd DESC"
            Dim SQL_reader As OleDb.OleDbDataReader = mSQL.SQLExecRs(SQL)
            If mSQL.InvalidFlg = False Then

                Dim Ecd As Integer
                Dim Ccd As Integer


                Dim Okbn As Integer
                Ecd = SQL_reader("END_Ecd")
                Ccd = SQL_reader("END_Contentscd")
                Okbn = SQL_reader("END_Okbn")

                ' Content codes from exercises 6, 7 and 8 are shifted to the numbering used in
                ' t演習進捗: for example, exercise 6 content 12 becomes 22, exercise 7 content 12
                ' becomes 15 and exercise 8 content 8 becomes 12; lower codes are unchanged.
                Select Case Ecd
                    Case 6
                        If Ccd < 12 Then
                        Else
                            Ccd = Ccd + 10
                        End If

                    Case 7
                        If Ccd < 12 Then
                        Else
                            Ccd = Ccd + 3
                        End If

                    Case 8
                        If Ccd < 8 Then
                        Else
                            Ccd = Ccd + 4
                        End If

                End Select

                US(i, 3) = Ecd
                US(i, 4) = Ccd
                US(i, 5) = Okbn

            End If
            SQL_reader.Close()
        Next


        For i = 0 To US.GetLength(0) - 1

            Dim e As Integer = 1
            Dim Okbn As Integer

            Do
                ' Exercises before the one reached get Okbn 1, the reached exercise gets the
                ' stored Okbn, and the loop ends at the first exercise past it.
                If US(i, 3) > e Then
                    Okbn = 1
                Else
                    If US(i, 3) = e Then
                        Okbn = US(i, 5)
                    Else
                        Exit Do
                    End If
                End If

                ' Example: with the furthest point at exercise 2 content 5 and lEnsu(1) = 10, rows
                ' 1-1 to 1-10 are written with Okbn 1, then 2-1 to 2-5 with the stored Okbn, and
                ' the loop ends at exercise 3.
                For c = 1 To lEnsu(e)
                    Dim INE(,) As Object = New Object(7, 1) {}

                    INE(0, 0) = "END_Hid"
                    INE(0, 1) = US(i, 0)

                    INE(1, 0) = "END_Sid"
                    INE(1, 1) = US(i, 1)

                    INE(2, 0) = "END_Uid"
                    INE(2, 1) = US(i, 2)

                    INE(3, 0) = "END_Ecd"
                    INE(3, 1) = e

                    INE(4, 0) = "END_Contentscd"
                    INE(4, 1) = c

                    INE(5, 0) = "END_Mkbn"
                    INE(5, 1) = 1


                    INE(6, 0) = "END_Okbn"
                    INE(6, 1) = Okbn


                    INE(7, 0) = "END_Mcnt"
                    INE(7, 1) = 0

                    SQL = ""
                    SQL = SQL & " INSERT INTO [t演習進捗]"
                    SQL = SQL & "            ([END_Hid]"
                    SQL = SQL & "            ,[END_Sid]"
                    SQL = SQL & "            ,[END_Uid]"
                    SQL = SQL & "            ,[END_Ecd]"
                    SQL = SQL & "            ,[END_Contentscd]"
                    SQL = SQL & "            ,[END_Mkbn]"
                    SQL = SQL & "            ,[END_Okbn]"
                    SQL = SQL & "            ,[END_Mcnt])"
                    SQL = SQL & "      VALUES ("
                    SQL = SQL & "            '" & Replace(US(i, 0), "'", "''") & "'"
                    SQL = SQL & "            ,'" & Replace(US(i, 1), "'", "''") & "'"
                    SQL = SQL & "            ,'" & Replace(US(i, 2), "'", "''") & "'"
                    SQL = SQL & "            ,'" & e & "'"
                    SQL = SQL & "            ,'" & c & "'"
                    SQL = SQL & "            ,'" & 1 & "'"
                    SQL = SQL & "            ,'" & Okbn & "'"
                    SQL = SQL & "            ,'" & 0 & "')"
                    mSQL.SQLExec(SQL)

                    ' Stops after the content actually reached, so later contents of that exercise
                    ' are not inserted.
                    If US(i, 3) = e And US(i, 4) = c Then
                        Exit For
                    End If

                Next
                ' At most exercises 1 to 15 are processed, matching the upper bound of lEnsu.
                e = e + 1
            Loop While e <= 15

        Next

        Call Close_Data()

    End Sub

    Private Sub GcShapeButton1_Click_1(sender As Object, e As EventArgs) Handles GcShapeButton1.Click

        ' Opens the per-user roaming and local configuration only to print its file path to the
        ' console before showing fそろばんデータ作成.
        Dim conf As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)

        Console.WriteLine(conf.FilePath)

        fそろばんデータ作成.Show()
    End Sub

    ' 保存するクラス（設定ファイルでは表現出来ない型の場合）
    Public Class SettingClass
        ''' <summary>
        ''' SID is the only value saved to settingdata.xml; XmlSerializer writes it as an element
        ''' and leaves it Nothing when the element is absent, which Get_Setting turns into an empty
        ''' string.
        ''' </summary>
        Public SID As String
    End Class
End Class
