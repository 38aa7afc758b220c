''' <summary>
''' Lays out a twelve-level multiplication-drill menu that scales to the screen and launches the
''' drill. On load, iniResize records the form size as entry 0 and each control's location, size,
''' font and visibility as the following entries, then hides every control. The form is then
''' maximized, and Set_Resize rescales every control uniformly from a 960x540 base and centres the
''' layout. Entry i+1 must match control i of all, so both methods walk the same array. Level
''' buttons store their Tag in shared globals and open f九九トレ; the back button reopens fすうトレコンテンツ.
''' </summary>
Public Class f九九トレコンテンツ
    Dim OBBt(16)
    Dim OBPic(16)
    Dim Ekbn(16) As Integer
    ''' <summary>
    ''' Flattened control tree in parent-before-child order.
    ''' </summary>
    Dim all() As Control
    Dim inCnt As Integer
    Dim wMpg As Integer
    Dim wPg As Integer

    Dim wFont As Font
    ''' <summary>
    ''' Entry 0 is the form size; entry n is the control visited nth.
    ''' </summary>
    Dim alData As ArrayList

    Private Structure CellState
        Public inPoint As Point
        Public inSizet As Size
        Public inFont As Font
        Public inVisible As Boolean
    End Structure

    Private Sub iniResize()
        all = GetAllControls(Me)
        'Me.Controlsには親属性のコントロールのみ、
        'すべてのコントロール(子コントロールも含む)を列挙する
        Dim inKey As New CellState
        alData = New ArrayList()
        inCnt = 0
        inKey.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(inKey)
        For Each ctrl As Control In all
            Console.WriteLine(ctrl.Name & ctrl.Location.X)
            inCnt += 1
            inKey.inPoint = New Point(ctrl.Location.X, ctrl.Location.Y)
            inKey.inSizet = New Size(ctrl.Size.Width, ctrl.Size.Height)
            inKey.inFont = New Font(ctrl.Font.Name, ctrl.Font.Size, ctrl.Font.Style)
            inKey.inVisible = ctrl.Visible
            ' Controls stay hidden until Set_Resize restores the saved visibility at the new size.
            ctrl.Visible = False
            alData.Add(inKey)
        Next
        inKey = alData(0)
    End Sub
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim ctrls As System.Collections.ArrayList = New ArrayList()
        '再帰的に呼び出す
        For Each c As Control In top.Controls
            ctrls.Add(c)
            ' Children follow their parent, so nested controls are stored after their container.
            ctrls.AddRange(GetAllControls(c))
        Next
        Return ctrls.ToArray(GetType(Control))
    End Function
    Private Sub Set_Resize()
        inCnt = 0
        Dim inKey As New CellState
        ' Example: a maximized 1920x1200 form gives W_Sx=2 and H_Sy≈2.22, so S=2. With a stored
        ' height of 540, Y=(1200-1080)/2=60.
        Dim W_Sx As Double = Me.Size.Width / 960
        Dim H_Sy As Double = Me.Size.Height / 540
        Dim S As Double
        Dim X As Double = 0
        Dim Y As Double = 0
        inKey = alData(inCnt)
        ' The smaller factor keeps the layout inside the form, and the offset centres it along the
        ' other axis.
        If W_Sx > H_Sy Then
            S = H_Sy
            X = (Me.Size.Width - inKey.inSizet.Width * S) / 2
        Else
            S = W_Sx
            Y = (Me.Size.Height - inKey.inSizet.Height * S) / 2
        End If

        For Each ctrl As Control In all
            inCnt += 1
            inKey = alData(inCnt)
            ctrl.Location = New Point(inKey.inPoint.X * S + X, inKey.inPoint.Y * S + Y)
            ctrl.Size = New Size(inKey.inSizet.Width * S, inKey.inSizet.Height * S)
            ctrl.Font = New Font(inKey.inFont.Name, inKey.inFont.Size * S, inKey.inFont.Style, System.Drawing.GraphicsUnit.Pixel)
            ctrl.Visible = inKey.inVisible
            If ctrl.Name = "Level1Button" Then
                ' Keeps the scaled font of Level1Button in wFont.
                wFont = New Font(inKey.inFont.Name, inKey.inFont.Size * S, inKey.inFont.Style, System.Drawing.GraphicsUnit.Pixel)
            End If
        Next
    End Sub
    Private Sub f九九トレコンテンツ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniResize()
        Me.WindowState = FormWindowState.Maximized
        Me.Lname.Text = "九九トレ"
        ' iniResize must run before maximizing so it captures the unscaled layout; Set_Resize then
        ' reads the maximized size.
        Set_Resize()
        Me.Refresh()
    End Sub

    Private Sub GcButtonBack_Click(sender As Object, e As EventArgs) Handles GcButtonBack.Click
        PlaySound(My.Resources.sousa)
        fすうトレコンテンツ.Show()
        Me.Close()
    End Sub

    Private Sub BLv_Click(sender As Object, e As EventArgs) Handles Level12Button.Click, Level11Button.Click, Level10Button.Click, Level9Button.Click, Level8Button.Click, Level7Button.Click, Level6Button.Click, Level5Button.Click, Level4Button.Click, Level3Button.Click, Level2Button.Click, Level1Button.Click
        PlaySound(My.Resources.sousa)
        gLOG_Data = ""
        gMkbn = CType(sender, Button).Tag
        gLOG_Sccd = gMkbn
        ' Tags 21 to 32 each open the drill; any other Tag opens nothing, but the form still
        ' closes.
        Select Case CType(sender, Button).Tag
            Case 21
                f九九トレ.Show()
            Case 22
                f九九トレ.Show()
            Case 23
                f九九トレ.Show()
            Case 24
                f九九トレ.Show()
            Case 25
                f九九トレ.Show()
            Case 26
                f九九トレ.Show()
            Case 27
                f九九トレ.Show()
            Case 28
                f九九トレ.Show()
            Case 29
                f九九トレ.Show()
            Case 30
                f九九トレ.Show()
            Case 31
                f九九トレ.Show()
            Case 32
                f九九トレ.Show()
        End Select

        Me.Close()
    End Sub

End Class
