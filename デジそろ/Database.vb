' Opens and closes two OLE DB connections to the same server and keeps module-wide state for slip
' delivery details. It also provides helpers that insert or update one row through a data adapter,
' drop a table if it exists, escape quotes and show the current error. Connect_Data must run
' before anything that uses DbConnection, and Connect_Data2 before anything that uses
' SecondaryConnection. Both connect routines write the shared ConnectionString. The insert and
' update helpers take a two-column object array of column names and values.
Imports System.Data.OleDb
Imports System.IO
Imports System.Text

Module Database
    ''売掛伝票
    Public gTrainingFlg As Boolean                           ''学習フラグ
    ''' <summary>
    ''' Both connect routines assign the same string here, so it holds whatever the last one to run
    ''' assigned.
    ''' </summary>
    Public ConnectionString As String                        ''DB接続文字列
    ''' <summary>
    ''' Created and opened only by Connect_Data. Close_Data and Drop_TB use it directly.
    ''' </summary>
    Public DbConnection As OleDbConnection                   ''デジそる
    Public SecondaryConnection As OleDbConnection            ''デジイチ
    Public Const TAN_HENKAN As Decimal = 0.001008D

    Public gKAN_Name As String                       ''伝票納品先　納品先
    Public gKAN_Yubin As String                      ''伝票納品先　郵便番号
    Public SummaryAddress1 As String                 ''伝票納品先　住所１
    Public SummaryAddress2 As String                 ''伝票納品先　住所２
    Public SummaryPhone As String                    ''伝票納品先　電話番号
    Public SummaryFax As String                      ''伝票納品先　ＦＡＸ番号
    Public TaxRate As Integer                                ''伝票納品先　税率(%)
    Public SummaryDate As Date                       ''伝票納品先　作成年月日
    Public NewTaxRate As Integer                             ''伝票納品先　内税率(%)ーー＞計算用
    Public gKAN_ZHasu As Integer                             ''伝票納品先　税計算(0,1)0:四捨五入,1:切り捨て
    Public gKAN_TName As String                      ''伝票納品先　納品先
    Public gKAN_TYubin As String                     ''伝票納品先　納品先
    Public TargetAddress1 As String                  ''伝票納品先　住所1
    Public TargetAddress2 As String                  ''伝票納品先　住所2
    Public TargetPhone As String                     ''伝票納品先　電話
    Public TargetFax As String                       ''伝票納品先　FAX
    Public TargetAmount As Decimal                           ''伝票納品先　金額
    Public gKAN_KName As String                       ''伝票納品先　納品先ＣＤ
    Public gKAN_KYubin As String                      ''伝票納品先　納品先ＣＤ
    Public CounterpartyAddress1 As String             ''伝票納品先　住所1
    Public CounterpartyAddress2 As String             ''伝票納品先　住所2
    Public CounterpartyPhone As String                ''伝票納品先　電話
    Public CounterpartyFax As String                  ''伝票納品先　FAX
    Public CounterpartyAmount As Decimal                      ''伝票納品先　金額

    ''' <summary>
    ''' A failed Open is caught and only reported with a message box. DbConnection then exists but
    ''' is closed, and the caller gets no exception.
    ''' </summary>
    Public Sub Connect_Data()
        '起動パス取得

        Dim FullPath As String = AppDomain.CurrentDomain.BaseDirectory
        Dim DBPath As String = FullPath & "db.mdb"

        '接続文字列を設定

        ConnectionString = "Provider=SQLOLEDB; Data Source=sqlserver.example; User ID=DigiSoro; Password=<password>; DSN=DigiSoro"

        DbConnection = New OleDbConnection
        DbConnection.ConnectionString = ConnectionString
        Try
            DbConnection.Open()
        Catch ex As Exception
            MessageBox.Show("サーバーに接続出来ませんでした。", "通知")
        End Try


    End Sub

    Public Sub Close_Data()
        ' DbConnection is created only in Connect_Data, so that routine must have run before this
        ' one.
        DbConnection.Close()
    End Sub


    Public Sub Connect_Data2()
        '起動パス取得

        Dim FullPath As String = AppDomain.CurrentDomain.BaseDirectory
        Dim DBPath As String = FullPath & "db.mdb"

        '接続文字列を設定

        ConnectionString = "Provider=SQLOLEDB; Data Source=sqlserver.example; User ID=DigiSoro; Password=<password>; DSN=DigiSoro"

        SecondaryConnection = New OleDbConnection
        SecondaryConnection.ConnectionString = ConnectionString
        Try
            SecondaryConnection.Open()
        Catch ex As Exception
            MessageBox.Show("サーバーに接続出来ませんでした。", "通知")
        End Try


    End Sub

    Public Sub Close_Data2()
        SecondaryConnection.Close()
    End Sub


    Public Sub RuntimeErrDsp()
        Dim s As String

        ' Str puts a leading space before a non-negative number. Err.Source follows the number
        ' with no separator.
        s = "ｴﾗｰ番号 " & Str(Err.Number) & Err.Source & " でｴﾗｰが発生しました。"
        s = s & vbCr & Err.Description
        MessageBox.Show(s)
    End Sub


    Public Function Get_CNSTR(ByRef strFileName As String) As String
        ' Reads the whole file at once, decoded with the system's default ANSI code page.
        Using sr As New StreamReader(strFileName, Encoding.Default)
            Return sr.ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' Fills a DataSet with every row of Tb, which supplies the column schema for one new row. Each
    ''' row i of Arritem holds a column name at (i,0) and a value at (i,1). A row with an empty name
    ''' or a Nothing value is skipped, and that column keeps its default. For example,
    ''' {{"ID",1},{"",5},{"NAME",Nothing}} sets only ID.
    ''' </summary>
    Public Sub TB_Insert(ByRef scn As OleDbConnection, ByVal Tb As String, ByRef Arritem As Object(,), ByRef Tran As OleDbTransaction)
        Dim dRow As DataRow
        Dim i As Integer

        Dim DS = New DataSet(Tb)

        Dim cmd = New OleDbCommand("SELECT * FROM " & Tb, scn)
        ' The select runs inside the caller's transaction, so it can see and lock rows that
        ' transaction has written.
        cmd.Transaction = Tran
        Dim da = New OleDbDataAdapter(cmd)
        da.Fill(DS, "t_" & Tb)

        dRow = DS.Tables("t_" & Tb).NewRow

        With DS.Tables("t_" & Tb)
            ' UBound with no dimension argument gives the upper bound of the first dimension, so
            ' every name/value pair is visited.
            For i = 0 To UBound(Arritem)
                If Len(Arritem(i, 0)) > 0 Then
                    If IsNothing(Arritem(i, 1)) = False Then
                        dRow.Item(Arritem(i, 0)) = Arritem(i, 1)
                    End If
                End If
            Next
            .Rows.Add(dRow)
        End With

        ' The builder derives the INSERT command from the SELECT on Tb. It must exist before
        ' Update runs, or the adapter has no InsertCommand for the added row.
        Dim cb As New OleDbCommandBuilder(da)
        da.Update(DS, "t_" & Tb)
    End Sub


    ''' <summary>
    ''' Same steps as the transactional overload, with no transaction. Any error only shows its
    ''' description, and the caller receives no exception.
    ''' </summary>
    Public Sub TB_Insert(ByRef scn As OleDbConnection, ByVal Tb As String, ByRef Arritem As Object(,))
        On Error GoTo TB_Insert_ERR
        Dim dRow As DataRow
        Dim i As Integer

        Dim DS = New DataSet(Tb)

        Dim cmd = New OleDbCommand("SELECT * FROM " & Tb, scn)
        Dim da = New OleDbDataAdapter(cmd)
        da.Fill(DS, "t_" & Tb)

        dRow = DS.Tables("t_" & Tb).NewRow

        With DS.Tables("t_" & Tb)
            For i = 0 To UBound(Arritem)
                If Len(Arritem(i, 0)) > 0 Then
                    If IsNothing(Arritem(i, 1)) = False Then
                        dRow.Item(Arritem(i, 0)) = Arritem(i, 1)
                    End If
                End If
            Next
            .Rows.Add(dRow)
        End With

        Dim cb As New OleDbCommandBuilder(da)
        da.Update(DS, "t_" & Tb)
        Exit Sub

TB_Insert_ERR:
        MessageBox.Show(Err.Description)
    End Sub

    Public Sub TB_Update(ByRef scn As OleDbConnection, ByVal Tb As String, ByVal SQL As String, ByRef Arritem As Object(,), ByRef Tran As OleDbTransaction)
        On Error GoTo TB_Update_ERR
        Dim i As Integer
        Dim DS = New DataSet(Tb)

        ' SQL must select the row to change, with its key columns. Only the first returned row is
        ' updated. A failure, an empty result included, shows its message and is raised again, so
        ' that the caller can roll its transaction back.
        Dim cmd = New OleDbCommand(SQL, scn)
        cmd.Transaction = Tran
        Dim da = New OleDbDataAdapter(cmd)
        da.Fill(DS, "t_" & Tb)

        ' Uses the same skipping rules as TB_Insert. Each assignment marks Rows(0) as modified, so
        ' Update sends a single UPDATE for that row.
        For i = 0 To UBound(Arritem)
            If Len(Arritem(i, 0)) > 0 Then
                If IsNothing(Arritem(i, 1)) = False Then
                    DS.Tables("t_" & Tb).Rows(0).Item(Arritem(i, 0)) = Arritem(i, 1)
                End If
            End If
        Next

        Dim cb As New OleDbCommandBuilder(da)
        da.Update(DS, "t_" & Tb)
        Exit Sub

TB_Update_ERR:
        MessageBox.Show(Err.Description)
        ' Raises again with the original number, source and description, so the caller's handler
        ' sees the same error it would have seen unhandled.
        Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub


    ''' <summary>
    ''' The table name is bound as a parameter, and object_id resolves it. Only a user table is
    ''' dropped, and a name that matches nothing does nothing.
    ''' </summary>
    Public Sub Drop_TB(ByVal TNM As String)
        Dim SQLString As String

        SQLString = "declare @t nvarchar(776); set @t = ?;"
        SQLString = SQLString & " if exists (select * from dbo.sysobjects where id = object_id(@t) and OBJECTPROPERTY(id, N'IsUserTable') = 1)"
        SQLString = SQLString & " exec (N'drop table ' + @t)"

        With DbConnection.CreateCommand

            .Connection = DbConnection
            .CommandText = SQLString
            ' OLE DB binds parameters by position to the single ? placeholder, so the name given
            ' here does not affect binding.
            .Parameters.AddWithValue("@t", TNM)
            .ExecuteNonQuery()

        End With
    End Sub

    Public Function SQLEscape(ByVal strSQL As String) As String

        ' Doubles each single quote so the text can sit inside a '...' SQL literal, for example
        ' O'Brien becomes O''Brien.
        strSQL = strSQL.Replace("'", "''")
        SQLEscape = strSQL

    End Function
End Module
