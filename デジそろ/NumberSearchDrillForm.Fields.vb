' Declares the controls of a Windows Forms form, all from the GrapeCity button and label library,
' along with three private working fields that the rest of the class shares. Every control field
' is declared WithEvents, so methods of the class can handle its events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NumberSearchDrillForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Answer labels are named in rows by their leading digit: row 7 has three, and rows 8 and 9
    ''' have nine each. Each row also has one HintLabel carrying the same digit.
    ''' </summary>
    Friend WithEvents AnswerLabel73 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel72 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel71 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HintLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel89 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel88 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel87 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel86 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel85 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel84 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel83 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel82 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel81 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HintLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel99 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel98 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel97 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel96 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel95 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel94 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel93 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel92 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents HintLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel91 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' These two buttons are GcShapeButton, while every other control here is a GcLabel.
    ''' </summary>
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents MessageLabel As GrapeCity.Win.Buttons.GcLabel

    ''' <summary>
    ''' A class-level Dim is a private field, and this array stays Nothing until it is assigned.
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' Starts at 0 as an Integer field.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' An ArrayList holds its items as Object, so values read back need a cast, and it is Nothing
    ''' until created.
    ''' </summary>
    Dim alData As ArrayList
End Class
