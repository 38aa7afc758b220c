' Saves the form's size as entry 0 of alData, then one entry per control from GetAllControls,
' holding its location, size, font and visibility, and hides each control after saving it.
Option Explicit On
Option Strict On


Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    Private Sub iniResize()
        all = GetAllControls(Me) 'すべてのオブジェクトを取得

        alData = New ArrayList
        ' After the loop, inCnt equals the number of controls, which is one less than
        ' alData.Count.
        inCnt = 0

        '最初にフォームの大きさを
        Dim key As ControlLayout
        key.inSizet = New Size(Me.Size.Width, Me.Size.Height)
        alData.Add(key)

        For Each c As Control In all

            System.Console.WriteLine(c.Name + CStr(c.Location.X))

            '中身を移し変える
            inCnt = inCnt + 1
            key.inPoint = New Point(c.Location.X, c.Location.Y)
            key.inSizet = New Size(c.Size.Width, c.Size.Height)
            ' The font name, size, style and unit are recorded.
            key.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style, c.Font.Unit)
            key.inVisible = c.Visible
            ' The control's original visibility is already saved in inVisible before it is hidden
            ' here.
            c.Visible = False
            alData.Add(key)
        Next

        key = CType(alData(0), ControlLayout)
    End Sub
End Class
