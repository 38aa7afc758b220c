' Declares the form's controls and records a baseline layout for later resizing. iniResize calls
' GetAllControls to flatten the control tree, then stores the form's size and each control's
' position, size, font, visibility and tag in alData, in the same order as All, with inCnt
' counting the controls. Entries are matched to controls by position, so iniResize must run after
' the controls exist and before any layout change that the baseline should exclude.
Imports GrapeCity.Win.Editors
Imports System.Threading
Imports System.Runtime.InteropServices


Partial Public Class f演習
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that their events can be bound with Handles clauses on this partial
    ''' class.
    ''' </summary>
    Friend WithEvents GcLabelTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents PicCharacter As System.Windows.Forms.PictureBox
    Friend WithEvents GcButtonneNext As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents NumberInput As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PicSorobanB As System.Windows.Forms.PictureBox
    Friend WithEvents GcButtonCalculator As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorPoint As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator0 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorMminus As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents LabelMsg1 As System.Windows.Forms.Label
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CircleMarkPicture As System.Windows.Forms.PictureBox
    Friend WithEvents GcLabelMsg2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelDebug As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcButtonneAniNext As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LabelMsg2 As System.Windows.Forms.Label
    Friend WithEvents LabelMsg3 As System.Windows.Forms.Label
    Friend WithEvents LabelMsg4 As System.Windows.Forms.Label
    Friend WithEvents PictureMon As System.Windows.Forms.PictureBox
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton

    Private Sub iniResize()
        ' All, alData and inCnt are shared fields rebuilt on every call, so calling again replaces
        ' the previous baseline.
        All = GetAllControls(Me)
        alData = New ArrayList()
        inCnt = 0
        Dim tmp1 As New ControlLayout()
        tmp1.inSizet = New System.Drawing.Size(Me.Size.Width, Me.Size.Height)
        ' Entry 0 holds the form's own size, so control entries start at index 1 and All(i) pairs
        ' with alData(i + 1).
        alData.Add(tmp1)
        '表示されているすべてのコントロールとサイズ・位置・フォントを記録する
        For Each c As Control In All
            Console.WriteLine(c.Name & c.Location.X)
            ' After the loop inCnt equals All's length, for example 3 for a form holding a panel
            ' that contains one button, plus one label.
            inCnt = inCnt + 1
            tmp1.inPoint = New System.Drawing.Point(c.Location.X, c.Location.Y)
            tmp1.inSizet = New System.Drawing.Size(c.Size.Width, c.Size.Height)
            ' The font's name, size and style are recorded.
            tmp1.inFont = New Font(c.Font.Name, c.Font.Size, c.Font.Style)
            ' Visible reads False for a control whose parent is not shown, so the recorded value
            ' depends on when this runs.
            tmp1.inVisible = c.Visible
            tmp1.inTag = c.Tag
            alData.Add(tmp1)
        Next
        tmp1 = alData(0)
    End Sub
    ''' <summary>
    ''' Walks the tree depth-first and places each control before its descendants: Panel(Button)
    ''' plus Label gives Panel, Button, Label. A control with no children yields an empty array.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim al As ArrayList = New ArrayList()

        For Each c As Control In top.Controls
            '再帰的に子コントロールを取得する
            al.Add(c)
            al.AddRange(GetAllControls(c))
        Next

        ' Passing GetType(Control) makes ToArray return a typed Control() rather than Object().
        Return CType(al.ToArray(GetType(Control)), Control())
    End Function

End Class
