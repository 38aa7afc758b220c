' Declares the controls and state of a Windows Forms form as one part of a partial class. It holds
' GrapeCity labels named in top, left and answer series, shape buttons, a timing label, a standard
' Label and four private fields. The controls are declared WithEvents, so methods of this class
' can handle their events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f演習すうトレ百ます
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LeftLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' Answer labels run from 11 to 19 with no 10, and top labels run from 1 to 9, so code that
    ''' picks controls by number must keep these ranges.
    ''' </summary>
    Friend WithEvents AnswerLabel14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents LeftLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As Label
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonRecord As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonPlayback As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' Dim at class level makes these fields Private, and this array has no size, so it stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' Both integer counters start at 0.
    ''' </summary>
    Dim inCnt As Int32
    Dim _currentQuestion As Int32

    ''' <summary>
    ''' Starts as Nothing and holds untyped Object items, so reads need a cast.
    ''' </summary>
    Dim alData As ArrayList

End Class
