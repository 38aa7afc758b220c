Imports System.Reflection
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The stand-in database the test command started, reached as the program reaches it.</summary>
Public Module Db
    Public ReadOnly ConnectionString As String = "Server=" & Environ("OLEDB_DATA_SOURCE").Split(":"c)(0) &
        ";Port=" & Environ("OLEDB_DATA_SOURCE").Split(":"c)(1) & ";User ID=DigiSoro;Password=<password>;Database=DigiSoro;SslMode=None;CharSet=utf8mb4"

    ''' <summary>Runs SQL (MSSQL mode, ? parameters by position) and returns the first value, or Nothing.</summary>
    Public Function Sql(text As String, ParamArray values As Object()) As Object
        Using c As New MySqlConnection(ConnectionString)
            c.Open()
            Using mode As New MySqlCommand("SET sql_mode='MSSQL'", c)
                mode.ExecuteNonQuery()
            End Using
            Using cmd As New MySqlCommand(text, c)
                For Each v In values
                    cmd.Parameters.AddWithValue("", v)
                Next
                Dim r = cmd.ExecuteScalar()
                Return If(TypeOf r Is DBNull, Nothing, r)
            End Using
        End Using
    End Function

    ''' <summary>Empties the tables a test fills.</summary>
    Public Sub Clear(ParamArray tables As String())
        For Each t In tables
            Sql("DELETE FROM " & t)
        Next
    End Sub
End Module

''' <summary>Drives the program's forms on the test's thread, answering its dialogs.</summary>
Public Module Ui
    ''' <summary>The texts of the message boxes the program showed, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to fMsgbox: True presses はい, False いいえ.</summary>
    Public MsgboxYes As Boolean = True
    Private WithEvents DialogTimer As Timer
    Private timerThread As Integer

    ''' <summary>Pumps the thread's messages until done() holds; fails after the given seconds.</summary>
    Public Sub Pump(done As Func(Of Boolean), Optional seconds As Integer = 20)
        If DialogTimer Is Nothing OrElse timerThread <> Threading.Thread.CurrentThread.ManagedThreadId Then
            DialogTimer = New Timer With {.Interval = 50}
            timerThread = Threading.Thread.CurrentThread.ManagedThreadId
            DialogTimer.Start()
        End If
        Dim till = Now.AddSeconds(seconds)
        While Not done()
            If Now > till Then Throw New TimeoutException("Messages: " & String.Join(" | ", Messages))
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Pumps for a while with no condition.</summary>
    Public Sub Wait(ms As Integer)
        Dim till = Now.AddMilliseconds(ms)
        Pump(Function() Now > till)
    End Sub

    ''' <summary>The open form of type T, or Nothing.</summary>
    Public Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Waits until a form of type T is open and returns it.</summary>
    Public Function WaitFor(Of T As Form)(Optional seconds As Integer = 20) As T
        Pump(Function() Open(Of T)() IsNot Nothing, seconds)
        Return Open(Of T)()
    End Function

    ''' <summary>A member of a form by its name (a WithEvents control is a property, other fields are fields).</summary>
    Public Function Field(Of T)(owner As Object, name As String) As T
        Const Any = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
        Dim p = owner.GetType().GetProperty(name, Any)
        Return CType(If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, Any).GetValue(owner)), T)
    End Function

    ''' <summary>Closes every open form, so that the next test starts from none.</summary>
    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Messages.Clear()
        MsgboxYes = True
    End Sub

    Private Sub DialogTimer_Tick(sender As Object, e As EventArgs) Handles DialogTimer.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf TypeOf f Is デジそろ.fMsgbox AndAlso f.Visible Then
                Field(Of Button)(f, If(MsgboxYes, "GcShapeButton1", "GcShapeButton2")).PerformClick()
            End If
        Next
    End Sub
End Module

''' <summary>Starts the program's login screen and logs in, as a user does.</summary>
Public Module Session
    ''' <summary>Writes settingdata.xml with the classroom ID, as the classroom step leaves it.</summary>
    Public Sub SetClassroom(sid As String)
        IO.File.WriteAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "settingdata.xml"),
            "<?xml version=""1.0"" encoding=""utf-8""?><SettingClass><SID>" & sid & "</SID></SettingClass>")
    End Sub

    ''' <summary>Opens fログイン and waits until its start checks have run.</summary>
    Public Function StartLogin() As デジそろ.fログイン
        CloseAll()
        Dim login As New デジそろ.fログイン()
        login.Show()
        Pump(Function() Not Field(Of Timer)(login, "Timer1").Enabled)
        Return login
    End Function

    ''' <summary>Types the account and password and presses はじめる.</summary>
    Public Sub Enter(login As デジそろ.fログイン, account As String, password As String)
        Field(Of Control)(login, "AccountIdBox").Text = account
        Field(Of Control)(login, "imTPass").Text = password
        Field(Of Button)(login, "GcButtonStart").PerformClick()
    End Sub

    ''' <summary>Logs student u001 of classroom S001 in (both made by stubs/db/start.sh) and returns the menu.</summary>
    Public Function LogIn() As デジそろ.fそろばんメニュー
        SetClassroom("S001")
        Sql("DELETE FROM [Log明細ﾃﾞｰﾀ] WHERE LOG_Uid = 'u001'")
        Enter(StartLogin(), "u001", "upass")
        Return WaitFor(Of デジそろ.fそろばんメニュー)()
    End Function
End Module
