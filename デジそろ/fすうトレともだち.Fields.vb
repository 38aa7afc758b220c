' Declares the fields of a Windows Forms form built from GrapeCity controls: a keypad of shape
' buttons for the digits 0 to 9, a point, a minus, and delete and decide keys, plus left, right
' and home buttons, eleven labels and a shortcut component. Each control is declared Friend
' WithEvents, so other parts of this partial class can bind handlers with Handles clauses. The
' private fields below keep state between events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fすうトレともだち
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Friend WithEvents GcLW As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' Because the field is WithEvents, any Handles clause naming it is attached again whenever the
    ''' field is assigned a new control.
    ''' </summary>
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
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
    Friend WithEvents LeftButton As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents RightButton As GrapeCity.Win.Buttons.GcShapeButton
    ''' <summary>
    ''' The ten numbered labels are separate fields, not an array, so indexing them means mapping
    ''' each number to its field.
    ''' </summary>
    Friend WithEvents GcLG10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLG1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents LabelM4 As GrapeCity.Win.Buttons.GcLabel

    ''' <summary>
    ''' No size is given, so this stays Nothing until code allocates it.
    ''' </summary>
    Dim all() As Control    '全てのコントロールを保持する配列　全部の部品の名前
    Dim inCnt As Integer        '◆全てのコントロールを取得するためのカウンター

    Dim Mcnt As Integer

    ''' <summary>
    ''' These start as False, 0 and Nothing, so alData needs a New ArrayList before items can be
    ''' added.
    ''' </summary>
    Dim wStartFlg As Boolean
    Dim wPage As Integer
    Dim alData As ArrayList

End Class
