' Records every control's design-time position, size, font and visibility, then rescales the whole
' form uniformly to its current size, centring the layout along the axis that has spare room.
' iniResize must run before Set_Resize: Set_Resize walks the same control array held in `all` and
' reads alData in the same order. Index 0 of alData holds the form's own size, and index i holds
' the i-th control. Load captures the layout, maximizes and rescales the form, fills the 1-based
' label arrays, sets text for the current mode and focuses the start button.
Partial Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form


    Private Sub iniResize()
        ' The depth-first order from GetAllControls must stay the same between capture and replay,
        ' because alData is matched to controls only by position.
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0

        Dim w As ControlState
        w.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        ' Entry 0 is the form's starting size, so control entries begin at index 1, matching the
        ' way Set_Resize increments inCnt before reading.
        alData.Add(w)

        For Each al As Control In all
            Console.WriteLine(al.Name & al.Location.X)

            inCnt += 1
            w.inPoint = New Point(al.Location.X, al.Location.Y)
            w.inSizet = New Size(al.Size.Width, al.Size.Height)
            w.inFont = New Font(al.Font.Name, al.Font.Size, al.Font.Style, al.Font.Unit)
            w.inVisible = al.Visible
            ' Each control stays hidden until Set_Resize places it and restores the visibility
            ' saved just above.
            al.Visible = False
            alData.Add(w)
        Next
        w = CType(alData.Item(0), ControlState)
    End Sub

    ''' <summary>
    ''' Recursive pre-order walk: each parent comes before its children. For example, a panel
    ''' holding two buttons yields the panel, then button 1, then button 2.
    ''' </summary>
    Public Function GetAllControls(top As Control) As Control()
        Dim ctrls As ArrayList = New ArrayList()
        For Each child As Control In top.Controls
            ctrls.Add(child)
            ctrls.AddRange(GetAllControls(child))
        Next

        Return CType(ctrls.ToArray(GetType(Control)), Control())
    End Function

    Private Sub Set_Resize()

        inCnt = 0
        Dim w As ControlState
        w = CType(alData.Item(inCnt), ControlState)
        Dim X_rato As Double
        Dim Y_rato As Double
        ' The smaller of the two ratios scales both axes, which keeps the aspect ratio. Example: a
        ' 1920x900 form gives X=2 and Y≈1.667, so Y is used; with a starting width of 960, WR_rato
        ' = (1920 − 1600) / 2 = 160 px of left margin.
        X_rato = Size.Width / 960
        Y_rato = Size.Height / 540
        Dim WR_rato As Double = 0
        Dim HR_rato As Double = 0
        If X_rato > Y_rato Then
            WR_rato = (Size.Width - (w.inSizet.Width * Y_rato)) / 2
            For Each al As Control In all
                inCnt += 1
                w = CType(alData.Item(inCnt), ControlState)
                al.Location = New Point(CInt(w.inPoint.X * Y_rato + WR_rato), CInt(w.inPoint.Y * Y_rato))
                al.Size = New Size(CInt(w.inSizet.Width * Y_rato), CInt(w.inSizet.Height * Y_rato))
                ' Font size scales by the same ratio, so text keeps its proportion to its control.
                al.Font = New Font(w.inFont.Name, CSng(w.inFont.Size * Y_rato), w.inFont.Style, w.inFont.Unit)
                al.Visible = w.inVisible
            Next
        Else
            ' Equal ratios also land here; the vertical margin is then 0 whenever the starting
            ' height times X_rato equals the form height.
            HR_rato = (Size.Height - (w.inSizet.Height * X_rato)) / 2
            For Each al As Control In all
                inCnt += 1
                w = CType(alData.Item(inCnt), ControlState)
                al.Location = New Point(CInt(w.inPoint.X * X_rato), CInt(w.inPoint.Y * X_rato + HR_rato))
                al.Size = New Size(CInt(w.inSizet.Width * X_rato), CInt(w.inSizet.Height * X_rato))
                al.Font = New Font(w.inFont.Name, CSng(w.inFont.Size * X_rato), w.inFont.Style, w.inFont.Unit)
                al.Visible = w.inVisible
            Next
        End If

    End Sub    'リサイズによるコントロールの再配置を行う  呼び出し値　なし

    Private Sub f演習すうトレともだち_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim w As ContentsData
        ' The entry for CurrentRow is read up front; its ENS_Mcnt supplies the target time shown
        ' at the end.
        w = CType(arContentsData(CurrentRow), ContentsData)

        'リサイズさせるコントロールの全体的な数や配置をチェックする 
        iniResize()

        '大きさを最大に
        WindowState = FormWindowState.Maximized
        '再配置処理　基本の大きさから現状の大きさに対して比率を計算し、
        '比率によって配置し直す
        Set_Resize() 'リサイズによるコントロールの再配置を行う  呼び出し値　なし
        Me.Refresh() '一旦再描画

        ' These arrays are filled from index 1 to 10; index 0 is left unassigned.
        _labelTexts(1) = CoinLabel1
        _labelTexts(2) = CoinLabel2
        _labelTexts(3) = CoinLabel3
        _labelTexts(4) = CoinLabel4
        _labelTexts(5) = CoinLabel5
        _labelTexts(6) = CoinLabel6
        _labelTexts(7) = CoinLabel7
        _labelTexts(8) = CoinLabel8
        _labelTexts(9) = CoinLabel9
        _labelTexts(10) = GcLMon10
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

        _labelList(1) = ProblemLabel1
        _labelList(2) = ProblemLabel2
        _labelList(3) = ProblemLabel3
        _labelList(4) = ProblemLabel4
        _labelList(5) = ProblemLabel5
        _labelList(6) = ProblemLabel6
        _labelList(7) = ProblemLabel7
        _labelList(8) = ProblemLabel8
        _labelList(9) = GcL9
        _labelList(10) = GcL10

        _gradeLabels(1) = GcLG1
        _gradeLabels(2) = GcLG2
        _gradeLabels(3) = GcLG3
        _gradeLabels(4) = GcLG4
        _gradeLabels(5) = GcLG5
        _gradeLabels(6) = GcLG6
        _gradeLabels(7) = GcLG7
        _gradeLabels(8) = GcLG8
        _gradeLabels(9) = GcLG9
        _gradeLabels(10) = GcLG10

        Dim i As Integer
        ' Modes 3 and 5 put "5" in the problem labels, and modes 4 and 9 put "10". Any other value
        ' leaves Lname and the labels unchanged.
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
        ' StrConv Wide turns the level digits into full-width ones, so 3 becomes "３" to match the
        ' surrounding Japanese text.
        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(CStr(gMonLv), VbStrConv.Wide) & "＞"

        GcLabel.Text = "もくひょうタイム" & w.ENS_Mcnt & "秒"

        GcButtonStartB.Select()
    End Sub

End Class
