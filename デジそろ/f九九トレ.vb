' Declares a form's controls (three picture boxes and several GrapeCity labels) and the drill
' state its methods share: counters, a stopwatch, answer arrays and a list.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f九九トレ
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureOutput3 As PictureBox
    Friend WithEvents PictureOutput2 As PictureBox
    Friend WithEvents PictureOutput1 As PictureBox
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MarkLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MarkLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents WrongMarkLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline4 As GrapeCity.Win.Buttons.GcLabel

    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until an array is assigned.
    ''' </summary>
    Dim all() As Control
    Private inCnt As Integer
    ''' <summary>
    ''' VB bounds are inclusive, giving a 10 by 10 grid indexed 0 to 9.
    ''' </summary>
    Private LAnswer(9, 9) As Object
    ''' <summary>
    ''' Holds 11 integers, indices 0 through 10.
    ''' </summary>
    Private _choices(10) As Integer
    ''' <summary>
    ''' This times a round.
    ''' </summary>
    Private sw As New Stopwatch
    Private Mcnt As Integer        ' 問題数
    Private OKcnt As Integer       ' 正解
    Private wAnswer As Integer     ' 正解値
    Private wIflg As Boolean ' 0=未回答
    Private wDan As Integer        ' 九九の段数

    Private wRetu As Integer       ' 列
    ''' <summary>
    ''' The elements are Strings. Numeric use needs a conversion.
    ''' </summary>
    Private wKuku(99, 4) As String
    ''' <summary>
    ''' Never created with New here, so it is Nothing until assigned.
    ''' </summary>
    Private alData As ArrayList

End Class
