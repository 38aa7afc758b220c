Option Strict Off
Imports GrapeCity.Win.Buttons

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習九九トレ
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Mark2Label As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Mark1Label As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents WinLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel

    ''' <summary>
    ''' Nothing until assigned. For Each or Length on it before then throws NullReferenceException.
    ''' </summary>
    Dim all() As System.Windows.Forms.Control
    ''' <summary>
    ''' Dim at class level makes these fields Private to this form. Each new form instance starts
    ''' the Integer fields at 0.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' A two-dimensional Object array. Option Strict is Off in this file, so reads from it are
    ''' late-bound and a wrong element type only fails at run time.
    ''' </summary>
    Dim LAnswer(9, 9) As Object
    Dim _numbers(9) As Integer
    ''' <summary>
    ''' Elapsed keeps adding across Stop and Start, so a new session must Reset or Restart it, or
    ''' the earlier time is carried over.
    ''' </summary>
    Dim _stopwatch As New System.Diagnostics.Stopwatch
    ''' <summary>
    ''' Starts at 0 when the form is created. Nothing in the declaration clears it between sessions
    ''' on the same instance.
    ''' </summary>
    Dim _missCount As Integer
    Dim _correctCount As Integer
    Dim wAnswer As Integer
    ''' <summary>
    ''' Starts False on each new form instance.
    ''' </summary>
    Dim wIflg As Boolean
    Dim _tableRow As Integer
    Dim wRetu As Integer
    Dim _kukuProblems(99, 4) As String
    ''' <summary>
    ''' ArrayList stores every element as Object, so value types are boxed and each read needs a
    ''' cast. Under Option Strict Off a wrong cast surfaces only at run time.
    ''' </summary>
    Dim alData As System.Collections.ArrayList
End Class
