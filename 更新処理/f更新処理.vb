Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Collections

Public Class f更新処理

    '初期サイズ
    Private Structure key
        Dim inPoint As Point
        Dim inSizet As Size
        Dim inFont As System.Drawing.Font
        Dim inVisible As Boolean
    End Structure

    Private all As Control()
    ''' <summary>
    ''' Must run before Set_Resize. It fills all and alData so that index 0 holds the form's design
    ''' size and index n holds the saved state of all(n-1). It also hides every control until
    ''' Set_Resize shows them again with their saved visibility.
    ''' </summary>
    Private Sub iniResize()
        Dim susumu As key

        all = GetAllControls(Me)
        alData = New ArrayList

        '初期サイズを記録
        inCnt = 0
        Dim i As New key
        i.inSizet = New Size(Me.Size.Width, Me.Size.Height)

        alData.Add(i)

        For Each cont As Control In all  'この順番で取得できた
            Console.WriteLine(cont.Name & cont.Location.X)
            inCnt += 1
            i.inPoint = New Point(cont.Location.X, cont.Location.Y)
            i.inSizet = New Size(cont.Size.Width, cont.Size.Height)
            i.inFont = New System.Drawing.Font(cont.Font.Name, cont.Font.Size)
            i.inVisible = cont.Visible
            cont.Visible = False
            ' key is a structure, so Add stores a copy, and reusing i for the next control leaves
            ' earlier entries unchanged.
            alData.Add(i)
        Next
        susumu = CType(alData(0), key)

    End Sub

    Dim alData As ArrayList
    Dim inCnt As Integer                         '格納地点
    ''' <summary>
    ''' Collects controls depth first, placing each child before its descendants. The order stays
    ''' the same between iniResize and Set_Resize only while no controls are added or removed.
    ''' </summary>
    Function GetAllControls(ByVal top As Control) As Control()
        Dim ctrls As New ArrayList
        For Each c As Control In top.Controls
            ctrls.Add(c)
            ctrls.AddRange(GetAllControls(c))
        Next
        Return CType(ctrls.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Scales every control by one ratio to keep the design's aspect, then centres it on the other
    ''' axis. Example: a design of 800×600 shown at 1600×900 gives RatioX 2 and RatioY 1.5. Ratio is
    ''' then 1.5 and SpaceX is (1600−1200)/2 = 200, so a control at (100, 50) moves to (350, 75).
    ''' </summary>
    Private Sub Set_Resize()
        Dim inSiz As key
        Dim RatioX As Double        'Xの比率
        Dim RatioY As Double        'Yの比率
        Dim Ratio As Double         '最終的に採用する比率
        Dim SpaceX As Double        '横の空き長さ
        Dim SpaceY As Double        '縦の空き長さ

        inCnt = 0
        inSiz = CType(alData(inCnt), key)
        RatioX = Me.Size.Width / inSiz.inSizet.Width       'Xの比率
        RatioY = Me.Size.Height / inSiz.inSizet.Height     'Yの比率

        If RatioX > RatioY Then
            Ratio = RatioY
            SpaceX = (Me.Size.Width - inSiz.inSizet.Width * Ratio) / 2
            SpaceY = 0
        Else
            Ratio = RatioX
            SpaceX = 0
            SpaceY = (Me.Size.Height - inSiz.inSizet.Height * Ratio) / 2
        End If

        '幅の取得
        For Each cont As Control In all
            inCnt += 1

            inSiz = CType(alData(inCnt), key)

            cont.Location = New Point(inSiz.inPoint.X * Ratio + SpaceX, _
                                        inSiz.inPoint.Y * Ratio + SpaceY)
            cont.Size = New System.Drawing.Size(inSiz.inSizet.Width * Ratio, _
                                        inSiz.inSizet.Height * Ratio)
            cont.Font = New System.Drawing.Font(inSiz.inFont.Name, _
                                         CType(inSiz.inFont.Size * Ratio, Single), _
                                          inSiz.inFont.Style, _
                                          System.Drawing.GraphicsUnit.Pixel)


            cont.Visible = inSiz.inVisible


        Next
    End Sub
    Private Kbn As Integer
    Private FNexe As String
    Private Fversion As String
    Private AppURL As String
    ''' <summary>
    ''' Only the first command-line argument is read, implicitly converted into Kbn. The values 1, 2
    ''' and 3 choose the program to update. Any other value, or no argument (Kbn stays 0), ends the
    ''' program at Case Else.
    ''' </summary>
    Private Sub fメニュー_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim cnt As Integer = 0
        For Each s As String In My.Application.CommandLineArgs
            If cnt = 0 Then
                Kbn = s
            End If
            cnt += 1
        Next

        iniResize()
        ' Cases 1 and 3 maximise before Set_Resize so the layout is scaled to the maximised
        ' window; case 2 keeps the designed size.
        Select Case Kbn
            Case 1
                'デジそろｗｅｂ　最大化
                Me.WindowState = FormWindowState.Maximized
            Case 2
            Case 3
                'デジそろ　管理　最大化
                Me.WindowState = FormWindowState.Maximized
        End Select
        Set_Resize()
        Select Case Kbn
            Case 1
                'デジそろ
                FNexe = Path.Combine(Directory.GetCurrentDirectory(), "デジそろ.exe")
                Timer1.Enabled = True
            Case 2
                'デジそろマネージャー
                FNexe = Directory.GetCurrentDirectory() + "\デジそろマネージャー.exe"
                Timer1.Enabled = True
            Case 3
                'デジそろスクールマネージャー
                FNexe = Directory.GetCurrentDirectory() + "\デジそろスクールマネージャー.exe"
                Timer1.Enabled = True
            Case Else
                End
        End Select

    End Sub
    Private Sub version取得()
        Database.Connect_Data()
        Fversion = "0.0.0.0"
        Dim sSql As String = ""
        sSql = sSql & " SELECT        KAN_Version" & Kbn & " AS E_Version, KAN_AppURL" & Kbn & " AS E_AppURL"
        sSql = sSql & " FROM          [管理ﾌｧｲﾙ]"
        sSql = sSql & " WHERE         KAN_No = 1"

        Dim cmd As New OleDbCommand(sSql, Database.DbConnection)
        Try
            Dim reader As OleDbDataReader = cmd.ExecuteReader
            Do While reader.Read
                AppURL = reader("E_AppURL")
                Fversion = reader("E_Version")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Database.Close_Data()
    End Sub

    Private Sub Bend_Click(sender As Object, e As EventArgs)
        End
    End Sub
    ''' <summary>
    ''' Runs once, because it disables the timer first. Up to four times, it compares the local
    ''' file's version with Fversion and downloads AppURL over FNexe when they differ or the file is
    ''' missing. A match clears fl and stops the loop. The target is started only if fl is clear,
    ''' and End then closes the updater.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Dim i As Integer
        Dim cnt As Integer
        cnt += 1 : SetLoading(cnt)
        version取得()
        Dim fvi As System.Diagnostics.FileVersionInfo
        Dim p As Process
        Dim fl As Boolean = True
        For i = 0 To 3
            cnt += 1 : SetLoading(cnt)
            If File.Exists(FNexe) Then
                Dim t As String
                '実行ファイルのプロパティから、バージョン取得
                fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(FNexe)
                t = fvi.FileMajorPart & "." & fvi.FileMinorPart & "." & fvi.FileBuildPart & "." & fvi.FilePrivatePart

                If t = Fversion Then
                    cnt += 1 : SetLoading(cnt)
                    fl = False
                    Exit For
                End If
                cnt += 1 : SetLoading(cnt)
                ダウンロード主処理処理(AppURL, FNexe)
            Else
                cnt += 1 : SetLoading(cnt)
                ダウンロード主処理処理(AppURL, FNexe)
            End If
        Next
        ' The download made on the fourth pass is never checked inside the loop. Re-reading the
        ' version here lets that last download still count.
        If fl AndAlso File.Exists(FNexe) Then
            fvi = System.Diagnostics.FileVersionInfo.GetVersionInfo(FNexe)
            fl = (fvi.FileMajorPart & "." & fvi.FileMinorPart & "." & fvi.FileBuildPart & "." & fvi.FilePrivatePart) <> Fversion
        End If
        SetLoading(0)
        If fl Then
            MsgBox("サーバーとの接続ができませんでした。しばらくしてから実行して下さい。")
        Else
            p = System.Diagnostics.Process.Start(FNexe)
        End If
        End
    End Sub

    ''' <summary>
    ''' Cycles dots by j Mod 5, so 7 gives "Loading ..", while multiples of 5, including the final
    ''' 0, clear the label. Refresh repaints at once because the caller keeps working without
    ''' returning.
    ''' </summary>
    Private Sub SetLoading(ByVal j As Integer)
        Dim lodi As String
        Select Case j Mod 5
            Case 0
                lodi = ""
            Case 1
                lodi = "Loading ."
            Case 2
                lodi = "Loading .."
            Case 3
                lodi = "Loading ..."
            Case 4
                lodi = "Loading ...."
        End Select
        TLabel.Text = lodi
        TLabel.Refresh()
    End Sub

    Private Sub Label_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TLabel_Click(sender As Object, e As EventArgs) Handles TLabel.Click

    End Sub
End Class
