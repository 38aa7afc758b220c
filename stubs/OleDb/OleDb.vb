' Stands in for System.Data.OleDb, which Mono does not implement (its constructors throw).
' Hands the work on to MySqlConnector against the MariaDB stand-in of the SQL Server: each
' connection runs in sql_mode 'MSSQL', and only what MariaDB lacks is rewritten (TOP (n), ISNULL).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Con As New MySqlConnection()
        Private Cs As String

        Public Sub New()
            AddHandler Con.StateChange, AddressOf OnStateChange
        End Sub

        ' Keeps User ID, Password and DSN (the database); the server is OLEDB_DATA_SOURCE (host:port) where set.
        Public Property ConnectionString As String
            Get
                Return Cs
            End Get
            Set(value As String)
                Cs = value
                Dim o As New DbConnectionStringBuilder() With {.ConnectionString = value}
                Dim src = Environment.GetEnvironmentVariable("OLEDB_DATA_SOURCE")
                If String.IsNullOrEmpty(src) Then src = CStr(o("Data Source"))
                Dim hp = src.Split(":"c)
                Dim b As New MySqlConnectionStringBuilder() With {
                    .Server = hp(0), .UserID = CStr(o("User ID")), .Password = CStr(o("Password")),
                    .Database = CStr(o("DSN")), .CharacterSet = "utf8mb4", .SslMode = MySqlSslMode.None,
                    .ConvertZeroDateTime = True}
                If hp.Length > 1 Then b.Port = CUInt(hp(1))
                Con.ConnectionString = b.ConnectionString
            End Set
        End Property

        ' Also runs when a DataAdapter opens the connection itself.
        Private Sub OnStateChange(sender As Object, e As StateChangeEventArgs)
            If e.CurrentState = ConnectionState.Open Then
                Using c As New MySqlCommand("SET sql_mode = 'MSSQL'", Con)
                    c.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Open()
            Con.Open()
        End Sub

        Public Sub Close()
            Con.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Con.BeginTransaction())
        End Function
    End Class

    Public Class OleDbTransaction
        Friend ReadOnly Tx As MySqlTransaction

        Friend Sub New(tx As MySqlTransaction)
            Me.Tx = tx
        End Sub

        Public Sub Commit()
            Tx.Commit()
        End Sub

        Public Sub Rollback()
            Tx.Rollback()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Cmd As New MySqlCommand()
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(sql As String, con As OleDbConnection)
            CommandText = sql
            Connection = con
        End Sub

        ' AddWithValue parameters bind by position to the ? marks, whatever their names.
        Public ReadOnly Property Parameters As MySqlParameterCollection
            Get
                Return Cmd.Parameters
            End Get
        End Property

        Friend Function Prepared() As MySqlCommand
            Cmd.Connection = Connection.Con
            Cmd.Transaction = If(Transaction Is Nothing, Nothing, Transaction.Tx)
            Cmd.CommandText = ToMariaDb(CommandText)
            Return Cmd
        End Function

        ' The rows are read at once, so the connection is free for other commands while the reader is in use.
        Public Function ExecuteReader() As OleDbDataReader
            Using r = Prepared().ExecuteReader()
                Return New OleDbDataReader(r)
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Sub Dispose()
            Cmd.Dispose()
        End Sub

        ' SELECT TOP (n) ... becomes SELECT ... LIMIT n, the LIMIT going before the closing parenthesis
        ' of a sub-query; ISNULL(a, b) becomes IFNULL(a, b).
        Friend Shared Function ToMariaDb(sql As String) As String
            Dim top As New Regex("(?<=\bSELECT\s+)TOP\s*\(\s*(\d+)\s*\)", RegexOptions.IgnoreCase)
            Dim m = top.Match(sql)
            Do While m.Success
                Dim e = CloseOf(sql, m.Index + m.Length, False)
                sql = sql.Substring(0, e) & " LIMIT " & m.Groups(1).Value & sql.Substring(e)
                sql = sql.Remove(m.Index, m.Length)
                m = top.Match(sql)
            Loop
            Return Regex.Replace(sql, "\bISNULL(?=\s*\()", Function(x) If(HasComma(sql, x.Index), "IFNULL", x.Value), RegexOptions.IgnoreCase)
        End Function

        Private Shared Function HasComma(sql As String, i As Integer) As Boolean
            Dim comma As Boolean
            CloseOf(sql, sql.IndexOf("("c, i) + 1, comma)
            Return comma
        End Function

        ' Index of the first ")" from i that closes an outer parenthesis (or the end), skipping
        ' quoted text; comma tells whether a comma stands at that level.
        Private Shared Function CloseOf(sql As String, i As Integer, ByRef comma As Boolean) As Integer
            Dim depth = 0, quoted = False
            For i = i To sql.Length - 1
                Dim c = sql(i)
                If c = "'"c Then
                    quoted = Not quoted
                ElseIf quoted Then
                ElseIf c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    If depth = 0 Then Return i
                    depth -= 1
                ElseIf c = ","c AndAlso depth = 0 Then
                    comma = True
                End If
            Next
            Return sql.Length
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Names As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly Rows As New List(Of Object())
        Private Pos As Integer = -1

        Friend Sub New(r As MySqlDataReader)
            For i = 0 To r.FieldCount - 1
                If Not Names.ContainsKey(r.GetName(i)) Then Names.Add(r.GetName(i), i)
            Next
            Do While r.Read()
                Dim v(r.FieldCount - 1) As Object
                r.GetValues(v)
                Rows.Add(v)
            Loop
        End Sub

        Public Function Read() As Boolean
            Pos = Math.Min(Pos + 1, Rows.Count)
            Return Pos < Rows.Count
        End Function

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return Rows(Pos)(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Rows(Pos)(Names(name))
            End Get
        End Property

        Public Sub Close()
            Rows.Clear()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Ad As New MySqlDataAdapter()
        Private ReadOnly Cmd As OleDbCommand

        Public Sub New(cmd As OleDbCommand)
            Me.Cmd = cmd
            Ad.SelectCommand = cmd.Prepared()
        End Sub

        Public Sub New(sql As String, con As OleDbConnection)
            Me.New(New OleDbCommand(sql, con))
        End Sub

        Public Function Fill(ds As DataSet, table As String) As Integer
            Cmd.Prepared()
            Return Ad.Fill(ds, table)
        End Function

        Public Function Fill(dt As DataTable) As Integer
            Cmd.Prepared()
            Return Ad.Fill(dt)
        End Function

        Public Function Update(ds As DataSet, table As String) As Integer
            Return Ad.Update(ds, table)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Builder As MySqlCommandBuilder

        ' Gives the adapter the INSERT / UPDATE / DELETE that its Update needs.
        Public Sub New(da As OleDbDataAdapter)
            Builder = New MySqlCommandBuilder(da.Ad)
        End Sub
    End Class

End Namespace
