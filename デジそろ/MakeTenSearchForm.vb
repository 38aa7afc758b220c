' Holds the control and state fields of a Windows Forms form that uses GrapeCity labels and shape
' buttons, picture boxes and a timer. The controls are declared WithEvents, so event handlers in
' other parts of this partial class can bind to them with Handles clauses. The remaining fields
' carry working state that is shared across those handlers.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MakeTenSearchForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TopLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents CorrectLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CorrectLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CorrectLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MarkLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ResultPicture3 As PictureBox
    Friend WithEvents ResultPicture2 As PictureBox
    Friend WithEvents ResultPicture1 As PictureBox
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MarkLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents MarkLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents WinLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents LeftLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TopLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' This array has no size here, so it stays Nothing until an array is assigned to it, and it
    ''' must be assigned before it is indexed.
    ''' </summary>
    Dim all() As Control
    ''' <summary>
    ''' This counter starts at 0 with each new instance of the form.
    ''' </summary>
    Dim inCnt As Integer
    ''' <summary>
    ''' In VB the 9 is the upper bound rather than the length, so this array has ten elements with
    ''' indexes 0 through 9, and each one starts at 0.
    ''' </summary>
    Dim _numbers(9) As Integer

    ''' <summary>
    ''' It measures elapsed time by itself, apart from how often Timer1 raises Tick.
    ''' </summary>
    Private _stopwatch As New Stopwatch

    ''' <summary>
    ''' Without New this list is Nothing until it is assigned, and its items are untyped Objects
    ''' that must be cast when read.
    ''' </summary>
    Private alData As ArrayList

End Class
