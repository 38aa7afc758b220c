' Declares the designer-managed fields of the fすうトレ百ます form: calculator-style shape buttons for
' digits, a point and an Mminus key, home, record and playback buttons, a shortcut component and a
' label, plus a control array, two counters and an ArrayList.
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fすうトレ百ます
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these buttons receive their events.
    ''' </summary>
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
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLM4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonPlayback As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonRecord As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' Dim at class level makes these fields Private; the array and the ArrayList stay Nothing and
    ''' the counters 0 until code assigns them.
    ''' </summary>
    Dim all As Control()
    Dim inCnt As Integer
    Dim CurrentCount As Integer

    ''' <summary>
    ''' ArrayList stores items as Object, so reads need a cast.
    ''' </summary>
    Dim alData As ArrayList
End Class
