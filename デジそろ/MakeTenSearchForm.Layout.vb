' Scales the form's whole control tree from its design-time layout to the current window size, and
' on load wires the puzzle's labels into indexed arrays. iniResize records the form size and each
' control's position, size, font and visibility into alData, then hides every control. Set_Resize
' replays that record scaled by one factor. Both walk the same GetAllControls array, so alData
' entry i+1 belongs to control i of all, and the control tree must not change between the two
' calls.
Option Strict Off

Partial Public Class MakeTenSearchForm
    Inherits System.Windows.Forms.Form

    Private Sub iniResize()
        all = GetAllControls(Me)
        alData = New ArrayList
        inCnt = 0

        Dim data1 As ControlState
        ' Entry 0 holds only the form's own design size, which Set_Resize reads back to center the
        ' scaled layout.
        data1.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(data1)
        For Each ctl As Control In all
            Console.WriteLine(ctl.Name + ctl.Location.X.ToString)
            inCnt = inCnt + 1
            data1.inPoint = New Point(ctl.Location.X, ctl.Location.Y)
            data1.inSizet = New Size(ctl.Size.Width, ctl.Size.Height)
            ' A new Font is built from the control's values so the stored size stays the design
            ' size, and each rescale starts from it rather than compounding.
            data1.inFont = New Font(ctl.Font.Name, ctl.Font.Size, ctl.Font.Style, ctl.Font.Unit)
            data1.inVisible = ctl.Visible
            ' Controls stay hidden until Set_Resize restores the saved visibility, so they are not
            ' drawn at unscaled positions in the meantime.
            ctl.Visible = False
            alData.Add(data1)
        Next
        data1 = alData(0)

    End Sub

    '配列listされているリストを全てかえす'
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim resultAL As New ArrayList
        ' Pre-order walk: each child is added before its own descendants, giving the stable order
        ' that alData indexes rely on.
        For Each ctrl As Control In top.Controls
            resultAL.Add(ctrl)
            resultAL.AddRange(GetAllControls(ctrl))
        Next
        Return DirectCast(resultAL.ToArray(GetType(Control)), Control())
    End Function

    'リサイズ'
    Private Sub Set_Resize()
        'リサイズ
        inCnt = 0
        Dim data1 As ControlState
        data1 = alData(inCnt)
        Dim rate1, rate As Double
        Dim stx, sty As Double
        ' The base layout is 960x540. The smaller of the two ratios is used so the layout fits on
        ' both axes, and the spare space on the other axis is split evenly as a margin.
        rate1 = Size.Width / 960.0
        rate = Size.Height / 540.0
        stx = 0
        sty = 0
        If rate1 > rate Then
            rate = rate
            ' Example: a 2000x1080 window with a stored form width of 960 gives rate1≈2.083 and
            ' rate 2, so stx=(2000-1920)/2=40 and every control shifts 40 pixels right.
            stx = (Size.Width - data1.inSizet.Width * rate) / 2
        Else
            rate = rate1
            sty = (Size.Height - data1.inSizet.Height * rate) / 2
        End If

        For Each ctl As Control In all
            inCnt = inCnt + 1
            data1 = alData(inCnt)
            ' With Option Strict Off, the scaled Double values convert implicitly to Integer,
            ' rounding each coordinate and size.
            ctl.Location = New Point(data1.inPoint.X * rate + stx, data1.inPoint.Y * rate + sty)
            ctl.Size = New Size(data1.inSizet.Width * rate, data1.inSizet.Height * rate)
            ' Font size scales by the same factor from the stored design size, so text grows with
            ' its control.
            ctl.Font = New Font(data1.inFont.Name, (data1.inFont.Size * rate), data1.inFont.Style, data1.inFont.Unit)
            ctl.Visible = data1.inVisible
        Next
    End Sub
    '***********************************************************************
    '関数名：OnFormLoad
    '機能　：フォームロードイベント処理
    '返値　：
    '引数　： ByVal sender As System.Object
    '       ： ByVal e As System.EventArgs
    '機能説明：
    '***********************************************************************
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cD As ContentsData = arContentsData(CurrentRow)

        ' The layout must be recorded before maximizing so it captures the design-time sizes;
        ' Set_Resize then scales them to the maximized window.
        Call iniResize()

        Me.WindowState = FormWindowState.Maximized

        Lname.Text = "１０さがし"     'フォームの名前

        Call Set_Resize()
        Me.Refresh()

        ' Slot 0 of _tiles and _choices is not filled here; slots 1 to 9 map to the nine labels in
        ' order.
        _tiles(1) = TopLabel1
        _tiles(2) = TopLabel2
        _tiles(3) = TopLabel3
        _tiles(4) = TopLabel4
        _tiles(5) = TopLabel5
        _tiles(6) = TopLabel6
        _tiles(7) = TopLabel7
        _tiles(8) = TopLabel8
        _tiles(9) = PlainLabelT9
        _choices(1) = LeftLabel1
        _choices(2) = PlainLabel2
        _choices(3) = PlainLabel3
        _choices(4) = PlainLabel4
        _choices(5) = PlainLabel5
        _choices(6) = GcLL6
        _choices(7) = GcLL7
        _choices(8) = GcLL8
        _choices(9) = GcLL9

        ' LAnswer(row, column) holds a 9x9 grid of answer labels, with both indices running from 1
        ' to 9.
        LAnswer(1, 1) = AnswerCell11
        LAnswer(1, 2) = AnswerCell12
        LAnswer(1, 3) = AnswerCell13
        LAnswer(1, 4) = AnswerCell14
        LAnswer(1, 5) = AnswerLabel15
        LAnswer(1, 6) = AnswerLabel16
        LAnswer(1, 7) = AnswerLabel17
        LAnswer(1, 8) = AnswerLabel18
        LAnswer(1, 9) = AnswerLabel19

        LAnswer(2, 1) = AnswerLabel21
        LAnswer(2, 2) = AnswerLabel22
        LAnswer(2, 3) = AnswerLabel23
        LAnswer(2, 4) = AnswerLabel24
        LAnswer(2, 5) = AnswerLabel25
        LAnswer(2, 6) = AnswerLabel26
        LAnswer(2, 7) = AnswerLabel27
        LAnswer(2, 8) = AnswerLabel28
        LAnswer(2, 9) = AnswerLabel29

        LAnswer(3, 1) = AnswerLabel31
        LAnswer(3, 2) = AnswerLabel32
        LAnswer(3, 3) = AnswerLabel33
        LAnswer(3, 4) = AnswerLabel34
        LAnswer(3, 5) = AnswerLabel35
        LAnswer(3, 6) = AnswerLabel36
        LAnswer(3, 7) = AnswerLabel37
        LAnswer(3, 8) = AnswerLabel38
        LAnswer(3, 9) = AnswerLabel39

        LAnswer(4, 1) = AnswerLabel41
        LAnswer(4, 2) = AnswerLabel42
        LAnswer(4, 3) = AnswerLabel43
        LAnswer(4, 4) = AnswerLabel44
        LAnswer(4, 5) = AnswerLabel45
        LAnswer(4, 6) = AnswerLabel46
        LAnswer(4, 7) = AnswerLabel47
        LAnswer(4, 8) = AnswerLabel48
        LAnswer(4, 9) = AnswerLabel49

        LAnswer(5, 1) = AnswerLabel51
        LAnswer(5, 2) = AnswerLabel52
        LAnswer(5, 3) = AnswerLabel53
        LAnswer(5, 4) = AnswerLabel54
        LAnswer(5, 5) = AnswerLabel55
        LAnswer(5, 6) = AnswerLabel56
        LAnswer(5, 7) = AnswerLabel57
        LAnswer(5, 8) = AnswerLabel58
        LAnswer(5, 9) = GcL59

        LAnswer(6, 1) = GcL61
        LAnswer(6, 2) = GcL62
        LAnswer(6, 3) = GcL63
        LAnswer(6, 4) = GcL64
        LAnswer(6, 5) = GcL65
        LAnswer(6, 6) = GcL66
        LAnswer(6, 7) = GcL67
        LAnswer(6, 8) = GcL68
        LAnswer(6, 9) = GcL69

        LAnswer(7, 1) = GcL71
        LAnswer(7, 2) = GcL72
        LAnswer(7, 3) = GcL73
        LAnswer(7, 4) = GcL74
        LAnswer(7, 5) = GcL75
        LAnswer(7, 6) = GcL76
        LAnswer(7, 7) = GcL77
        LAnswer(7, 8) = GcL78
        LAnswer(7, 9) = GcL79

        LAnswer(8, 1) = GcL81
        LAnswer(8, 2) = GcL82
        LAnswer(8, 3) = GcL83
        LAnswer(8, 4) = GcL84
        LAnswer(8, 5) = GcL85
        LAnswer(8, 6) = GcL86
        LAnswer(8, 7) = GcL87
        LAnswer(8, 8) = GcL88
        LAnswer(8, 9) = GcL89

        LAnswer(9, 1) = GcL91
        LAnswer(9, 2) = GcL92
        LAnswer(9, 3) = GcL93
        LAnswer(9, 4) = GcL94
        LAnswer(9, 5) = GcL95
        LAnswer(9, 6) = GcL96
        LAnswer(9, 7) = GcL97
        LAnswer(9, 8) = GcL98
        LAnswer(9, 9) = GcL99

        Call タイム表示()

        ' StrConv with vbWide turns the level into full-width characters to match the surrounding
        ' full-width text.
        GcLabelLv.Text = "＜" & gTitle & "　レベル" & StrConv(gMonLv, vbWide) & "＞"
        ' The target time in seconds comes from the ContentsData row selected by CurrentRow.
        GcLabel.Text = "もくひょうタイム" & cD.ENS_Mcnt & "秒　たして１０になるマスをクリック"

        ' Gives the start button focus once loading ends.
        GcButtonStartB.Select()

    End Sub

End Class
