' Declares the form's GrapeCity labels and shape buttons as WithEvents fields, so Handles clauses
' elsewhere in the partial class can bind to their events, plus private fields shared by that
' code.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f九九ます計算
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Friend WithEvents AnswerLabel13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents LeftOperandLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopOperandLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopOperandLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopOperandLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopOperandLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' Class-level Dim is Private, and the array stays Nothing until assigned, so it must be filled
    ''' before indexing.
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' Integer fields start at 0 when the form is created.
    ''' </summary>
    Dim inCnt As Integer    'かね算　入力カウント
    Dim ProblemIndex As Integer   'かね算　 スクリーンの問題No.
    ''' <summary>
    ''' ArrayList is untyped, so items come back as Object and need casting when read.
    ''' </summary>
    Dim alData As ArrayList    'かね算　時間、問題No、正答・自答　記録
End Class
