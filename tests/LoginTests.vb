Imports System.IO

' Application.Exit (quit, maintenance, other version) leaves a quit message queued under Mono that ends the next
' modal dialog at once; pumping once (Wait) takes it off, so the tests that end the program pump before going on.
Public Class LoginTests
    Private ReadOnly Setting As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "settingdata.xml")

    <Fact>
    Public Sub ProgramStartsAtTheLoginScreenAfterTheSpeechProbe()
        SetClassroom("S001")
        デジそろ.My.MyProject.Forms.m_DTttscheck = Nothing
        Dim login = StartLogin()
        Assert.True(デジそろ.My.MyProject.Forms.m_DTttscheck.IsDisposed) ' the probe was shown and closed itself
        Assert.True(login.Visible)
        Assert.Equal("アカウント", login.Label1.Text)
        Assert.Equal("テスト教室", login.GcLabelSname.Text)
        Assert.Equal("Version " & GetType(デジそろ.fログイン).Assembly.GetName().Version.ToString(), login.GcLabelVersion.Text)
        Assert.Empty(Messages)
        CloseAll()
    End Sub

    <Fact>
    Public Sub ClassroomIsSetWithItsIdAndPassword()
        Dim saved = File.ReadAllText(Setting)
        Try
            SetClassroom("")
            Dim login = StartLogin()
            Assert.Equal("教室ID", login.Label1.Text)
            Enter(login, "S999", "spass")
            Assert.Equal("教室IDが間違っています。", login.Lerror.Text)
            Enter(login, "S001", "wrong")
            Assert.Equal("にゅうりょくされたじょうほうがまちがっています", login.Lerror.Text)
            Assert.DoesNotContain("S001", File.ReadAllText(Setting))
            Enter(login, "S001", "spass")
            Assert.Contains("<SID>S001</SID>", File.ReadAllText(Setting))
            Assert.Equal("アカウント", login.Label1.Text)
            Assert.Equal("はじめる", login.GcButtonStart.Text)
            Assert.Equal("", login.Lerror.Text)
        Finally
            File.WriteAllText(Setting, saved)
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub StudentLogsInAndReachesTheMenu()
        Sql("DELETE FROM [登録ﾃﾞｰﾀ] WHERE KTO_Id = 'u001'")
        Sql("INSERT INTO [登録ﾃﾞｰﾀ] (KTO_Sid, KTO_Id, KTO_NKTYmd, KTO_Kbn) VALUES ('S001', 'u001', ?, 0)", Today.AddDays(-10))
        Try
            SetClassroom("S001")
            Sql("DELETE FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001'")
            Dim login = StartLogin()
            Enter(login, "u001", "wrong")
            Assert.Equal("にゅうりょくされたじょうほうがまちがっています", login.Lerror.Text)
            Enter(login, "u001", "upass")
            Assert.NotNull(WaitFor(Of デジそろ.fそろばんメニュー)())
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Kbn = 0 AND LOG_Guid = ?", デジそろ.mデジそろ.gLOG_Guid)))
            Assert.Equal(Today, CDate(Sql("SELECT KTO_LoginYmd FROM [登録ﾃﾞｰﾀ] WHERE KTO_Id = 'u001'")))
        Finally
            Sql("DELETE FROM [登録ﾃﾞｰﾀ] WHERE KTO_Id = 'u001'")
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub StudentLogsOutFromTheMenuOnlyWhenConfirming()
        Dim menu = LogIn()
        MsgboxYes = False
        menu.GcButtonBack.PerformClick()
        Assert.Equal("ログアウト　しますが", デジそろ.My.MyProject.Forms.m_fMsgbox.GcLabel1.Text)
        Assert.True(menu.Visible)
        MsgboxYes = True
        menu.GcButtonBack.PerformClick()
        Assert.Equal("アカウント", WaitFor(Of デジそろ.fログイン)().Label1.Text)
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001' AND LOG_Kbn = 9999")))
        CloseAll()
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        Dim login = StartLogin()
        Dim other As New Form()
        other.Show()
        login.GcButtonEnd.PerformClick()
        Assert.True(login.IsDisposed)
        Assert.True(other.IsDisposed)
        Wait(100)
        CloseAll()
    End Sub

    ''' <summary>VersionCheck at start: maintenance text first, then a version other than the program's starts the
    ''' updater; both end the program. A copy of touch stands in for 更新処理.exe: started with "1" it leaves a file 1.</summary>
    <Theory>
    <InlineData("メンテナンス中です", False)>
    <InlineData("", True)>
    <InlineData("メンテナンス中です", True)>
    Public Sub VersionCheckEndsForMaintenanceOrAnotherVersion(maintenance As String, otherVersion As Boolean)
        Dim version = CStr(Sql("SELECT KAN_Version1 FROM [管理ﾌｧｲﾙ] WHERE KAN_No = 1"))
        Dim folder = Path.Combine(Path.GetTempPath(), "login-" & Guid.NewGuid().ToString())
        Dim current = Environment.CurrentDirectory
        Directory.CreateDirectory(folder)
        File.Copy("/usr/bin/touch", Path.Combine(folder, "更新処理.exe"))
        Sql("UPDATE [管理ﾌｧｲﾙ] SET KAN_Maintenance = ?, KAN_Version1 = ? WHERE KAN_No = 1", maintenance, If(otherVersion, "0.0.0.1", version))
        Try
            Environment.CurrentDirectory = folder
            SetClassroom("S001")
            Dim login = StartLogin()
            Assert.True(login.IsDisposed)
            Wait(300)
            Assert.Equal(If(maintenance = "", New String() {}, {maintenance}), Messages.ToArray())
            Assert.Equal(maintenance = "", File.Exists(Path.Combine(folder, "1")))
        Finally
            Environment.CurrentDirectory = current
            Sql("UPDATE [管理ﾌｧｲﾙ] SET KAN_Maintenance = '', KAN_Version1 = ? WHERE KAN_No = 1", version)
            Directory.Delete(folder, True)
            CloseAll()
        End Try
    End Sub

    ''' <summary>Login limits for a student with USE_KFlg 0 by [登録ﾃﾞｰﾀ] KTO_Kbn (0: 3 sessions since KTO_NKTYmd,
    ''' 1: 16 a month, 2 休会, 3 退会); USE_KFlg 1 has none. Past sessions all ended an hour ago.</summary>
    <Theory>
    <InlineData(0, 0, 2, "")>
    <InlineData(0, 0, 3, "ログインかいすう　オーバーしています")>
    <InlineData(0, 1, 15, "")>
    <InlineData(0, 1, 16, "ログインかいすう　オーバーしています")>
    <InlineData(0, 2, 0, "きゅうかいちゅうのため　ログインできません")>
    <InlineData(0, 3, 0, "たいかいずみのため　ログインできません")>
    <InlineData(1, 2, 16, "")>
    Public Sub LoginCountIsLimitedByRegistration(kFlg As Integer, kbn As Integer, sessions As Integer, message As String)
        Dim login = LogInStudent(kFlg, kbn, sessions, 60)
        Assert.Equal(message, login.Lerror.Text)
        Assert.Equal(message = "", Open(Of デジそろ.fそろばんメニュー)() IsNot Nothing)
        Assert.Equal(sessions + If(message = "", 1, 0), CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u901'")))
        CloseAll()
    End Sub

    ''' <summary>A session whose last log is under 30 minutes old is resumed (no new log row, its start time kept),
    ''' also past the login limit; an older one starts a new session.</summary>
    <Theory>
    <InlineData(1, 0, 1, 20, True)>
    <InlineData(1, 0, 1, 40, False)>
    <InlineData(0, 0, 3, 20, True)>
    <InlineData(0, 1, 16, 20, True)>
    Public Sub RecentSessionIsResumed(kFlg As Integer, kbn As Integer, sessions As Integer, minutes As Integer, resumed As Boolean)
        LogInStudent(kFlg, kbn, sessions, minutes)
        Assert.NotNull(Open(Of デジそろ.fそろばんメニュー)())
        Assert.Equal(sessions + If(resumed, 0, 1), CInt(Sql("SELECT COUNT(*) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u901'")))
        Dim lastStart = CDate(Sql("SELECT MAX(LOG_Stime) FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u901' AND LOG_Guid = 'old'"))
        Assert.Equal(resumed, デジそろ.mデジそろ.gGLogSTime = lastStart)
        CloseAll()
    End Sub

    ''' <summary>Makes student u901 of S001 with a registration of the given kind and past sessions (today, the
    ''' latest ending the given minutes ago), logs in as u901 and returns the login screen.</summary>
    Private Function LogInStudent(kFlg As Integer, kbn As Integer, sessions As Integer, minutes As Integer) As デジそろ.fログイン
        Sql("DELETE FROM [ﾕｰｻﾞｰﾏｽﾀｰ] WHERE USE_Id = 'u901'")
        Sql("INSERT INTO [ﾕｰｻﾞｰﾏｽﾀｰ] VALUES ('H001', 'S001', 'u901', 'p901', N'テスト', '2015/05/10', 0, ?)", kFlg)
        Sql("DELETE FROM [登録ﾃﾞｰﾀ] WHERE KTO_Id = 'u901'")
        Sql("INSERT INTO [登録ﾃﾞｰﾀ] (KTO_Sid, KTO_Id, KTO_NKTYmd, KTO_Kbn) VALUES ('S001', 'u901', ?, ?)", Today, kbn)
        Sql("DELETE FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u901'")
        For i = 0 To sessions - 1
            Dim t = Now.AddMinutes(-minutes - i)
            Sql("INSERT INTO [Log明細ﾃﾞｰﾀ] (LOG_Sid, LOG_Uid, LOG_Ymd, LOG_Stime, LOG_Time, LOG_Guid, LOG_No) VALUES ('S001', 'u901', ?, ?, ?, 'old', ?)",
                Today, t.AddMinutes(-5), t, i)
        Next
        SetClassroom("S001")
        Dim login = StartLogin()
        Enter(login, "u901", "p901")
        Wait(200)
        Return login
    End Function
End Class
