Imports System
Imports System.IO
Imports System.Net
Imports System.Windows.Forms

Module UpDown

    Public UDKbn As Integer
    Public DownList As ArrayList
    Public UpList As ArrayList

    Public Structure DownKey
        Dim url As String
        Dim fileName As String
    End Structure
    Public Structure UpKey
        Dim upFile As String
        Dim url As String
    End Structure

    ''' <summary>
    ''' Streams the HTTP response body into fileName, and FileMode.Create replaces any existing
    ''' file. Every exception is caught and dropped, so the call itself reports nothing. Timer1_Tick
    ''' judges success by checking the file's version afterwards.
    ''' </summary>
    Public Sub ダウンロード主処理処理(ByVal url As String, ByVal fileName As String)

        Try
            'Webリクエストの作成
            Dim myRequest As HttpWebRequest =
                CType(WebRequest.Create(url), HttpWebRequest)
            '応答の取得
            Using myResponse As HttpWebResponse =
                CType(myRequest.GetResponse(), HttpWebResponse)
            'レスポンスデータを取得するためのStreamを取得
            Using rs As Stream = myResponse.GetResponseStream()
            'ファイルに書き込むためのFileStreamを開く
            Using fs As New FileStream(
                fileName,
                FileMode.Create,
                FileAccess.Write)
            'バッファ
            Dim buffer As Byte() = New Byte(1023) {}
            Dim readSize As Integer
            ' Copies chunks of up to 1024 bytes until Read returns 0, which marks the end of the
            ' response stream. Only readSize bytes are written, so a short final chunk adds no
            ' leftover buffer bytes.
            Do
                'Webサーバーからデータを読み込む
                readSize = rs.Read(buffer, 0, buffer.Length)
                '0なら終了
                If readSize = 0 Then
                    Exit Do
                End If
                'ファイルに書き込む
                fs.Write(buffer, 0, readSize)
            Loop
            '閉じる
            fs.Close()
            rs.Close()
            End Using
            End Using
            End Using
        Catch ex As Exception
            '例外が発生した時の処理
        End Try

    End Sub

    '■アップロード
    Public Sub アップロード主処処理(ByVal upFile As String, ByVal wurl As String)
        ' wurl is appended unchanged to a fixed FTP directory, so it may include subfolders but
        ' must already be a usable relative path.
        Dim url As New Uri("ftp://203.0.113.10//web/wing/" & wurl)

        Dim file As String = upFile

        ' There is no Try here, unlike the download routine. Connection, login and file-open
        ' errors propagate to the caller.
        Dim req As System.Net.FtpWebRequest = _
            CType(System.Net.WebRequest.Create(url), _
                  System.Net.FtpWebRequest)
        ' ユーザー名とパスワードを設定
        req.Credentials = New System.Net.NetworkCredential("<ftp-user>", "<ftp-password>")
        ' MethodプロパティにSTORを設定
        req.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        ' KeepAliveをFalseにする
        req.KeepAlive = False
        req.UseBinary = True
        req.UsePassive = False   'これじゃないとうまく動作しない

        ' FTP要求オブジェクトからストリームを取得
        Dim reqStream As System.IO.Stream = req.GetRequestStream()
        ' アップロードするファイルを開く
        Dim fileStream As New System.IO.FileStream(file, _
            System.IO.FileMode.Open, System.IO.FileAccess.Read)

        ' ファイルが途中で途切れないように、8kずつ読み込んでアップロード
        Dim buf(8191) As Byte
        ' Reads up to 8192 bytes per pass, and the loop stops when Read returns 0 at end of file.
        Dim readSize As Integer = fileStream.Read(buf, 0, buf.Length)
        While readSize > 0
            ' ファイルをサーバーにアップロード
            reqStream.Write(buf, 0, readSize)
            ' 続きを読み込む
            readSize = fileStream.Read(buf, 0, buf.Length)
        End While

        ' 閉じる
        fileStream.Close()
        fileStream = Nothing
        ' Closing the request stream ends the upload data. It must come before GetResponse, which
        ' waits for the server's final reply to the transfer.
        reqStream.Close()
        reqStream = Nothing

        'FTPサーバーからの応答を受信する
        Dim res As System.Net.FtpWebResponse = _
            CType(req.GetResponse(), System.Net.FtpWebResponse)
        ' The status is only written to the console and is neither checked nor returned.
        Console.WriteLine("{0}: {1}", res.StatusCode, res.StatusDescription)
        res.Close()
    End Sub

End Module
