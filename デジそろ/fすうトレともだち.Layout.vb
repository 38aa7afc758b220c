' Scales a form laid out at a fixed design size to fill the screen, then prepares a ten-question
' practice screen. On load, iniResize walks every nested control and records its position, size,
' font and visibility into alData, with entry 0 holding the form size, and then hides the control.
' The form is then maximized, and Set_Resize rescales each control from those records and restores
' its visibility. Load then gathers the numbered labels into arrays, sets the title and operand
' from gMkbn, and タイム表示 loads the time labels from the database.
Partial Class fすうトレともだち
    Inherits System.Windows.Forms.Form

    Public WithEvents NumberInput As GrapeCity.Win.Editors.GcNumber
    ''' <summary>
    ''' Must run before Set_Resize, which reads alData by position: entry k+1 must match the k-th
    ''' control of all.
    ''' </summary>
    Private Sub iniResize()
        Dim con As Control
        all = GetAllControls(Me)

        alData = New ArrayList

        inCnt = 0
        Dim c As New ControlLayout
        c.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(c)
        For Each con In all
            Console.WriteLine(con.Name + CType(con.Location.X, String))
            inCnt = inCnt + 1
            c.inPoint = New Point(con.Location.X, con.Location.Y)
            c.inSizet = New Size(con.Size.Width, con.Size.Height)
            c.inFont = New Font(con.Font.Name, con.Font.Size, con.Font.Style, con.Font.Unit)
            c.inVisible = con.Visible

            ' Kept hidden until Set_Resize restores the saved visibility, so controls are not seen
            ' at their unscaled positions.
            con.Visible = False

            alData.Add(c)

        Next
        c = alData(0)
    End Sub
    ''' <summary>
    ''' Collects descendants depth first, with each child followed by all of its own descendants;
    ''' the top control itself is not included.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        'フォーム上の全てのコントロールを取得する
        Dim al As New ArrayList()
        Dim c As Control
        For Each c In top.Controls
            al.Add(c)
            al.AddRange(GetAllControls(c))
        Next

        Return CType(al.ToArray(GetType(Control)), Control())
    End Function
    Private Sub Set_Resize()
        Dim Cont As Control
        Dim resizeX As Double
        Dim resizeY As Double
        Dim restSize As Double
        Dim xLoca As Double
        Dim yLoca As Double
        Dim c As New ControlLayout

        inCnt = 0
        c = alData.Item(inCnt)

        ' Scales against a 960 by 540 design size and takes the smaller ratio so nothing
        ' overflows; the leftover space on the other axis is split evenly as a margin. For a 1920
        ' by 1200 form, resizeX is 2 and resizeY about 2.22, so restSize is 2. With a stored form
        ' height of 540, yLoca is (1200 - 1080) / 2 = 60.
        resizeX = Me.Size.Width / 960
        resizeY = Me.Size.Height / 540
        xLoca = 0
        yLoca = 0
        If resizeX > resizeY Then
            restSize = resizeY
            xLoca = (Me.Size.Width - (c.inSizet.Width * restSize)) / 2
        Else
            restSize = resizeX
            yLoca = (Me.Size.Height - (c.inSizet.Height * restSize)) / 2
        End If
        For Each Cont In all
            inCnt = inCnt + 1
            c = alData.Item(inCnt)
            Cont.Location = New Point(c.inPoint.X * restSize + xLoca, c.inPoint.Y * restSize + yLoca)
            Cont.Size = New Size(c.inSizet.Width * restSize, c.inSizet.Height * restSize)
            ' Font size is scaled by the same factor, keeping the saved name, style and unit.
            Cont.Font = New Font(c.inFont.Name(), c.inFont.Size() * restSize, c.inFont.Style(), c.inFont.Unit())
            Cont.Visible = c.inVisible
        Next
    End Sub
    Private Sub fすうトレともだち_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        iniResize()
        ' Maximized before Set_Resize so that Me.Size is the maximized size when the ratios are
        ' computed.
        Me.WindowState = FormWindowState.Maximized
        Set_Resize()
        Refresh()

        ' Arrays are filled from index 1, so the loops below run 1 to 10.
        _labelTexts(1) = MonLabel1
        _labelTexts(2) = MonLabel2
        _labelTexts(3) = MonLabel3
        _labelTexts(4) = MonLabel4
        _labelTexts(5) = MonLabel5
        _labelTexts(6) = MonLabel6
        _labelTexts(7) = MonLabel7
        _labelTexts(8) = MonLabel8
        _labelTexts(9) = MonLabel9
        _labelTexts(10) = MonLabel10

        LAnswer(1) = GcLAnswer1
        LAnswer(2) = GcLAnswer2
        LAnswer(3) = GcLAnswer3
        LAnswer(4) = GcLAnswer4
        LAnswer(5) = GcLAnswer5
        LAnswer(6) = GcLAnswer6
        LAnswer(7) = GcLAnswer7
        LAnswer(8) = GcLAnswer8
        LAnswer(9) = GcLAnswer9
        LAnswer(10) = GcLAnswer10

        _labelList(1) = OperandLabel1
        _labelList(2) = OperandLabel2
        _labelList(3) = OperandLabel3
        _labelList(4) = OperandLabel4
        _labelList(5) = OperandLabel5
        _labelList(6) = OperandLabel6
        _labelList(7) = OperandLabel7
        _labelList(8) = OperandLabel8
        _labelList(9) = OperandLabel9
        _labelList(10) = OperandLabel10

        _guessLabels(1) = GcLG1
        _guessLabels(2) = GcLG2
        _guessLabels(3) = GcLG3
        _guessLabels(4) = GcLG4
        _guessLabels(5) = GcLG5
        _guessLabels(6) = GcLG6
        _guessLabels(7) = GcLG7
        _guessLabels(8) = GcLG8
        _guessLabels(9) = GcLG9
        _guessLabels(10) = GcLG10

        ' Values 3 and 5 set every operand to 5, and 4 and 9 set it to 10; any other gMkbn leaves
        ' the title and operands unchanged.
        Select Case gMkbn
            Case 3
                Lname.Text = "かたてのともだち　１０もん"
                For i = 1 To 10

                    _labelList(i).Text = "5"
                Next
            Case 4
                Lname.Text = "りょうてのともだち　１０もん"
                For i = 1 To 10

                    _labelList(i).Text = "10"
                Next
            Case 5
                Lname.Text = "かたてのともだち　１００もん"
                For i = 1 To 10

                    _labelList(i).Text = "5"
                Next
            Case 9
                Lname.Text = "りょうてのともだち　１００もん"
                For i = 1 To 10

                    _labelList(i).Text = "10"
                Next
        End Select


        タイム表示()
        GcButtonStartB.Select()

    End Sub
    Private Sub タイム表示()
        Dim Rtime() As Integer
        ReDim Rtime(4)
        Call Connect_Data()

        Dim strSQL As String

        strSQL = ""
        strSQL = strSQL & " SELECT        SUT_Time1, SUT_Time2, SUT_Time3,"
        strSQL = strSQL & " 		        ISNULL((SELECT    	SUD_Time"
        strSQL = strSQL & "                       FROM        [すうﾄﾚ進捗ﾃﾞｰﾀ]"
        strSQL = strSQL & "                       WHERE       SUD_Kbn = SUT_Kbn"
        ' OleDb binds the ? placeholders by position, so the AddWithValue calls below must stay in
        ' Hid, Sid, Uid order.
        strSQL = strSQL & " 					                AND SUD_Hid = ?"
        strSQL = strSQL & " 					                AND SUD_Sid = ?"
        strSQL = strSQL & " 			                        AND SUD_Uid = ?"
        ' ISNULL makes the best time 0 when no progress row exists for this user.
        strSQL = strSQL & "                       ), 0) AS E_BTime"
        strSQL = strSQL & " FROM          [すうﾄﾚﾏｽﾀｰ]"
        strSQL = strSQL & " WHERE         SUT_Kbn = " & gMkbn


        Dim Cmd = New OleDb.OleDbCommand(strSQL, DbConnection)
        ' Concatenating with an empty string passes each id as a string.
        Cmd.Parameters.AddWithValue("@Hid", "" & gHId)
        Cmd.Parameters.AddWithValue("@Sid", "" & gSId)
        Cmd.Parameters.AddWithValue("@Uid", "" & gUId)
        Dim rc As OleDb.OleDbDataReader

        Try
            rc = Cmd.ExecuteReader()
            If rc.Read = True Then

                ' Tag keeps the raw value, while Text adds the 秒 suffix for display.
                GcLTime1.Tag = rc("SUT_Time1")
                GcLTime2.Tag = rc("SUT_Time2")
                GcLTime3.Tag = rc("SUT_Time3")
                GcLBTime.Tag = rc("E_BTime")

                GcLTime1.Text = rc("SUT_Time1") & "秒"
                GcLTime2.Text = rc("SUT_Time2") & "秒"
                GcLTime3.Text = rc("SUT_Time3") & "秒"
                GcLBTime.Text = rc("E_BTime") & "秒"

            Else
                ' With no master row for gMkbn, all four times fall back to 0.
                GcLTime1.Tag = 0
                GcLTime2.Tag = 0
                GcLTime3.Tag = 0
                GcLBTime.Tag = 0

                GcLTime1.Text = "0.00秒"
                GcLTime2.Text = "0.00秒"
                GcLTime3.Text = "0.00秒"
                GcLBTime.Text = "0.00秒"
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Runs after the Try block, so Close_Data is called even when the query fails.
        Call Close_Data()

        Call ベストチェック()

        Refresh()
    End Sub

End Class
