' Runs SQL text on the shared Database.DbConnection and returns a reader, scalar count, table or
' Boolean. SQLExecRs and SQLExecDt set InvalidFlg to True when no row came back, so check the flag
' right after the call.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class clSQL
    Private _Invalid As Boolean
    ''' <summary>
    ''' 無効フラグ
    ''' </summary>
    Public Property InvalidFlg() As Boolean
        Get
            Return _Invalid
        End Get
        Set(value As Boolean)
            _Invalid = value
        End Set
    End Property

    Public Function SQLExecRs(ByVal wStr As String) As OleDbDataReader

        Dim wCmd As OleDbCommand = Database.DbConnection.CreateCommand
        wCmd.CommandText = wStr

        Dim dr As OleDbDataReader = Nothing

        Try
            dr = wCmd.ExecuteReader
            ' Read moves to the first row, so the caller starts on it; after an exception the flag
            ' keeps its old value and dr can be Nothing.
            If dr.Read() Then
                _Invalid = False
            Else
                _Invalid = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        wCmd.Dispose()

        Return dr

    End Function
    Public Function SQLExecCnt(ByVal wStr As String) As Integer
        Dim wCmd As OleDbCommand = Database.DbConnection.CreateCommand
        wCmd.CommandText = wStr

        Dim r As Integer = 0

        Try
            r = CInt(wCmd.ExecuteScalar())
        Catch ex As Exception
            MsgBox(ex.Message)
            ' -1 marks failure, apart from a real count of zero.
            r = -1
        End Try

        wCmd.Dispose()

        Return r

    End Function

    Public Function SQLExecDt(ByVal wStr As String) As DataTable
        Dim sAdapter As New OleDb.OleDbDataAdapter(wStr, Database.DbConnection)
        Dim dt As New DataTable
        sAdapter.Fill(dt)
        If dt.Rows.Count = 0 Then
            _Invalid = True
        Else
            _Invalid = False
        End If
        Return dt
    End Function
    Public Function SQLExec(ByVal wStr As String) As Boolean
        Dim wCmd As OleDbCommand = Database.DbConnection.CreateCommand
        wCmd.CommandText = wStr

        ' Nonzero affected rows converts to True, zero to False.
        Dim r As Boolean = wCmd.ExecuteNonQuery()

        wCmd.Dispose()

        Return r
    End Function


    Public Function SQLExec(ByVal wStr As String, ByRef Cmd As SqlCommand) As Boolean

        Cmd.CommandText = wStr
        ' Uses the caller's command, so its connection and any transaction stay as the caller set
        ' them.
        Dim err As Boolean = Cmd.ExecuteNonQuery()

        Return err

    End Function

End Class
